Partial Public Class WelviTix

#Region "訂閱清單操作"
    '//點選第0欄切換選取
    Private Sub DataGridView_Client_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Client.CellContentClick
        ' Only content clicks in column 0 act. Header clicks give a RowIndex of -1 and are
        ' ignored.
        If e.ColumnIndex <> 0 Or e.RowIndex < 0 Then Exit Sub
        ' Column58 holds the key that dt_Client.Rows.Find looks up, so the table needs a primary
        ' key on that value. A grid row with no matching table row changes nothing.
        Dim DateCode As String = DataGridView_Client.Rows(e.RowIndex).Cells("Column58").Value.ToString
        Dim DR As DataRow = dt_Client.Rows.Find(DateCode)
        If DR Is Nothing Then Exit Sub
        ' A 選取 value of 0 means unselected, so the click selects the row. Any other value cancels
        ' the selection.
        SetCRUD_Client(If(DR("選取") = 0, "選取", "取消"), DateCode)
        SetSelectField_Client()
    End Sub

    '//有選取時全部取消，否則選取畫面上的全部項目
    Private Sub Btn_Client_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_Client_SelectAll.Click
        ' The action is chosen once, before the loop. If anything is selected, every row in the
        ' grid is cancelled; otherwise every row is selected. Only rows present in the grid are
        ' touched, and the selection field is refreshed once, after the loop.
        Dim Action As String = If(GetSelectCount_Client() > 0, "取消", "選取")
        For Each row As DataGridViewRow In DataGridView_Client.Rows
            SetCRUD_Client(Action, row.Cells("Column58").Value.ToString)
        Next
        SetSelectField_Client()
    End Sub

    '//有選取時刪除訂閱，未選取時開關排序面板
    Private Sub Btn_Client_Filter_Click(sender As Object, e As EventArgs) Handles Btn_Client_Filter.Click
        If GetSelectCount_Client() = 0 Then pnClientSort.Visible = Not pnClientSort.Visible : Exit Sub
        ' Sends the current Btn_Close.Checked state and a status text first. The action centre
        ' then receives only the task name, with empty extra arguments.
        SetCloseStartStatus(Btn_Close.Checked, "執行訂閱刪除程序")
        CTActionCenter2.SetActionCenter("訂閱刪除", "", "")
    End Sub

    '//依連線與會期狀態篩選訂閱清單
    Private Sub Btn_Client_ALL_Click(sender As Object, e As EventArgs) Handles Btn_Client_ALL.Click, Btn_Client_Online.Click, Btn_Client_Offline.Click, Btn_Client_ComingSoon.Click, Btn_Client_TimeIN.Click, Btn_Client_TimeOut.Click
        ' Cases are matched by control Name, so a renamed button falls to Case Else and clears the
        ' filter. Btn_Client_ALL relies on that Case Else, and the cast expects every sender to be
        ' a Guna2Button.
        Select Case CType(sender, Guna.UI2.WinForms.Guna2Button).Name
            Case "Btn_Client_Online" : BindingSource_Client.Filter = "連線狀態 = True"
            Case "Btn_Client_Offline" : BindingSource_Client.Filter = "連線狀態 = False"
            Case "Btn_Client_ComingSoon" : BindingSource_Client.Filter = "即將到期 = True"
            Case "Btn_Client_TimeIN" : BindingSource_Client.Filter = "會期狀態 = True"
            Case "Btn_Client_TimeOut" : BindingSource_Client.Filter = "會期狀態 = False"
            Case Else : BindingSource_Client.Filter = ""
        End Select
    End Sub
#End Region

End Class
