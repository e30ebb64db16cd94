''' <summary>
''' 群組績效報告 (群組卡片「績效報告」，WelviTix.SetShowProfit)：Report/‹群組› 的每日績效 (dt_MyReport 格式，
''' 舊版 Report\‹群組›.txt 由 GetOldReportData 轉換)，加上 dt_Profit 中今日尚未寫入報告 (換日時 SetSaveReport 才寫) 的績效。
''' </summary>
Public Class CTReport

    ''' <summary>
    ''' Created on the first SetScrollBarReset and reused after that.
    ''' </summary>
    Dim vScrollHelper_Report As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper

    ''' <summary>載入 GroupName 的績效報告，最新的日期在最上方，並計算合計</summary>
    Public Sub SetProfitData2(GroupName As String)
        Try
            ' Clone copies only the schema, so dt starts empty with the report columns.
            Dim dt As DataTable = WelviTix.GetMyreport().Clone()
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/Report/" & GroupName) Then
                dt.ReadXml(Application.StartupPath & "/Report/" & GroupName)
            Else
                ' Without a new-format file, the older report is converted into the same empty
                ' schema.
                dt = WelviTix.GetOldReportData(dt, GroupName)
            End If

            ' 今日績效，欄位對應同 SetStreamWriter2
            Dim DR_Profit As DataRow = WelviTix.dt_Profit.Rows.Find(GroupName)
            If DR_Profit IsNot Nothing Then
                Dim nDR As DataRow = dt.NewRow
                ' 序 continues after the saved days. For example, 12 saved rows give today 序 13,
                ' which the 序 DESC sort then puts on top.
                nDR("序") = dt.Rows.Count + 1
                nDR("日期") = DR_Profit("日期")
                nDR("群組") = GroupName
                ' A DBNull profit is stored as 0, so today's row shows a number in every column.
                nDR("原績效") = If(IsDBNull(DR_Profit("原績效")), 0, DR_Profit("原績效"))
                ' The profit table's 新績效 is shown in the report as 上架績效.
                nDR("上架績效") = If(IsDBNull(DR_Profit("新績效")), 0, DR_Profit("新績效"))
                nDR("名次績效") = If(IsDBNull(DR_Profit("名次績效")), 0, DR_Profit("名次績效"))
                dt.Rows.Add(nDR)
            End If

            dt.DefaultView.Sort = "序 DESC"
            DataGridView_Report.DataSource = dt
            Lab_Days.Text = "天數 : " & dt.Rows.Count
            ' On an empty table Compute returns DBNull, whose ToString is "", so Val shows 0.
            Lab_Sum_PF.Text = "原績效合計 : " & Val(dt.Compute("Sum(原績效)", "").ToString)
            Lab_Sum_OnTable.Text = "上架績效合計 : " & Val(dt.Compute("Sum(上架績效)", "").ToString)
            Lab_Sum_Ranking.Text = "名次績效合計 : " & Val(dt.Compute("Sum(名次績效)", "").ToString)
        Catch ex As Exception
            WelviTix.Log_Add("異常", "績效報告顯示程序，" & ex.Message, True, False)
        End Try
    End Sub

    ''' <summary>清單捲回最上方，Guna 捲軸跟著清單 (同 WelviTix.SetScrollBar)</summary>
    Public Sub SetScrollBarReset()
        If vScrollHelper_Report Is Nothing Then vScrollHelper_Report = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Report, Guna2VScrollBar_Report)
        ' Only scrolls when there is a row 0 to scroll to.
        If DataGridView_Report.Rows.Count > 0 Then DataGridView_Report.FirstDisplayedScrollingRowIndex = 0
        vScrollHelper_Report.UpdateScrollBar()
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
    End Sub

End Class
