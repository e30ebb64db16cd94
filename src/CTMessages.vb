''' <summary>
''' Binds a notice DataTable to the grid and keeps a reference to it. Clearing empties that same
''' table, after which the main form recounts the notices and resends the counts to clients.
''' </summary>
Public Class CTMessages
    Dim dt_Msg As DataTable

    ''' <summary> 群組通知清單 (日期, 時間, 訊息, DateCode) </summary>
    Public Sub SetNoticeDB(dt As DataTable)
        dt_Msg = dt
        DataGridView_Msg.DataSource = dt_Msg
        WelviTix.SetNoticeCount()
    End Sub

    Private Sub Btn_Clear_Click(sender As Object, e As EventArgs) Handles Btn_Clear.Click
        dt_Msg.Clear()
        WelviTix.SetNoticeCount()
        WelviTix.ReturnNoticeCount()
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        Hide()
    End Sub
End Class
