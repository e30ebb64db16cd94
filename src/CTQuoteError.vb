''' <summary>
''' 報價異常監控：清單列出 dt_Group 的群組；開啟 監控報價 的群組在監控中且交易時段內，報價超過 監控分鐘 未變動時，
''' 以「異常」記錄提醒與推播 (每次停滯只提醒一次，報價變動後重新計算)。
''' 開關與分鐘經 WelviTix.SetEditQuoteSwitch / SetEditQuoteMinute 寫回 dt_Group，再由 SetQuoteDataTable 載入。
''' 欄位：0 群組、1 商品、2 報價 (上次的報價)、3 更新時間 (報價上次變動的時間)、4 監控報價、5 監控分鐘、6 狀態。
''' </summary>
Public Class CTQuoteError

    ''' <summary>
    ''' Reference to the group table. SetQuoteCheck finds rows in it by the group name in cell 0, so
    ''' its primary key is 群組.
    ''' </summary>
    Dim dt_Quote As DataTable

    ''' <summary>載入群組表 (啟動時及開關、分鐘變更後)，並開始計時檢查</summary>
    Public Sub SetQuoteDataTable(dt As DataTable)
        dt_Quote = dt
        ' Existing grid rows keep their 報價, 更新時間 and 狀態 on reload; only the switch and minutes are
        ' refreshed, so a running stall clock is not reset. Groups not yet listed are appended in
        ' 序號 order.
        For Each DR As DataRow In dt.Select("", "序號 ASC")
            Dim row As DataGridViewRow = GetQuoteRow(DR("群組"))
            ' A new row starts as 未監控. The first check therefore records the current quote and
            ' time before any stall can be counted.
            If row Is Nothing Then row = DataGridView_Quote.Rows(DataGridView_Quote.Rows.Add(DR("群組"), DR("商品"), DR("報價").ToString, Now, False, 0, "未監控"))
            ' Compared as text, so DBNull or any value other than "True" reads as off.
            row.Cells(4).Value = DR("監控報價").ToString = "True"
            ' Val turns empty or non-numeric text into 0, and 0 minutes keeps the group unwatched.
            row.Cells(5).Value = Val(DR("監控分鐘").ToString)
        Next
        Timer_Quote.Start()
    End Sub

    ''' <summary>群組刪除時移出清單</summary>
    Public Sub SetDelGroup(gName As String)
        Dim row As DataGridViewRow = GetQuoteRow(gName)
        If row IsNot Nothing Then DataGridView_Quote.Rows.Remove(row)
    End Sub

    Function GetQuoteRow(gName As String) As DataGridViewRow
        ' "" & Value turns an empty cell into "", so rows without a name compare without error.
        Return DataGridView_Quote.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) "" & r.Cells(0).Value = gName)
    End Function

    Private Sub Timer_Quote_Tick(sender As Object, e As EventArgs) Handles Timer_Quote.Tick
        SetQuoteCheck()
    End Sub

    ''' <summary>
    ''' 報價變動或未監控時記下報價與時間；監控中 (監控報價開啟、分鐘 > 0、開始監控、交易時段內) 報價停在同一價超過
    ''' 監控分鐘，狀態改為 報價異常 並記錄一次「異常」(提醒與推播，不平倉)。
    ''' </summary>
    Public Sub SetQuoteCheck()
        Try
            For Each row As DataGridViewRow In DataGridView_Quote.Rows
                ' Listed groups no longer found in dt_Quote are skipped but stay in the grid.
                Dim DR As DataRow = dt_Quote.Rows.Find(row.Cells(0).Value)
                If DR Is Nothing Then Continue For
                Dim Watch As Boolean = row.Cells(4).Value AndAlso row.Cells(5).Value > 0 AndAlso CTLogout.Switch_Start.Checked AndAlso DR("交易時段狀態").ToString = "True"
                ' The stall clock restarts when the group is not watched, has just become watched
                ' (was 未監控), or its quote differs from the stored one. Example with 5 minutes:
                ' quote 100 stored at T, still 100 at T+5, so the status becomes 報價異常. While it
                ' stays 報價異常 neither branch fires, until a new quote resets it to 監控中.
                If Not Watch OrElse row.Cells(6).Value = "未監控" OrElse DR("報價").ToString <> row.Cells(2).Value Then
                    row.Cells(2).Value = DR("報價").ToString
                    row.Cells(3).Value = Now
                    row.Cells(6).Value = If(Watch, "監控中", "未監控")
                ElseIf row.Cells(6).Value = "監控中" AndAlso Now >= CDate(row.Cells(3).Value).AddMinutes(row.Cells(5).Value) Then
                    row.Cells(6).Value = "報價異常"
                    WelviTix.Log_Add("異常", "【" & DR("群組") & "】報價" & DR("報價") & "已超過" & row.Cells(5).Value & "分鐘未更新，請確認報價來源", True, False)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>開啟時重新載入，列出之後新建的群組</summary>
    Private Sub CTQuoteError_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Reloading on show also refreshes the switch and minute cells of groups already listed.
        If Visible AndAlso dt_Quote IsNot Nothing Then SetQuoteDataTable(dt_Quote)
    End Sub

    ''' <summary>監控報價 欄切換開關</summary>
    Private Sub DataGridView_Quote_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Quote.CellContentClick
        Try
            ' The opposite of the cell's stored Value is sent as the new state of the 監控報價 switch.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = 4 Then WelviTix.SetEditQuoteSwitch(DataGridView_Quote.Rows(e.RowIndex).Cells(0).Value, Not DataGridView_Quote.Rows(e.RowIndex).Cells(4).Value)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>監控分鐘 欄輸入後寫回</summary>
    Private Sub DataGridView_Quote_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Quote.CellEndEdit
        Try
            ' Val of the typed text is written back, so non-numeric input becomes 0 and turns
            ' watching off for that group.
            If e.ColumnIndex = 5 Then WelviTix.SetEditQuoteMinute(DataGridView_Quote.Rows(e.RowIndex).Cells(0).Value, Val(DataGridView_Quote.Rows(e.RowIndex).Cells(5).Value))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
    End Sub

End Class
