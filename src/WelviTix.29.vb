Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary> 設定頁：設定備份 (備份清單、還原) / 設定推播帳號 / 設定報價監控 </summary>
    Private Sub Btn_Setup_Backup_Click(sender As Object, e As EventArgs) Handles Btn_Setup_Backup.Click, Btn_Setup_Notify.Click, Btn_Setup_Price.Click
        ' Btn_Setup_Backup opens CTBackup, Btn_Setup_Price opens CTQuoteError, and any other
        ' sender (here Btn_Setup_Notify) opens CTNotify.
        Dim F As Form = If(sender Is Btn_Setup_Backup, CType(CTBackup, Form), If(sender Is Btn_Setup_Price, CType(CTQuoteError, Form), CTNotify))
        ' The backup list is refilled before the dialog is shown, so it reflects the backups at
        ' the moment of each click.
        If sender Is Btn_Setup_Backup Then CTBackup.SetBackupList()
        SetOpacityScreen()
        ' Centres the dialog over this form. For example, a form width of 1000 and a dialog width
        ' of 400 place the dialog 300 pixels in from this form's left edge.
        F.Left = Left + (Width - F.Width) / 2
        F.Top = Top + (Height - F.Height) / 2
        F.Opacity = 1
        F.TopMost = True
        F.Show()
    End Sub

    ''' <summary> 群組通知 / 異常通知清單，顯示於按鈕下方，再按一次關閉 </summary>
    Private Sub Btn_Msg_Click(sender As Object, e As EventArgs) Handles Btn_Msg.Click, Btn_Notice.Click
        Dim Btn As Control = CType(sender, Control)
        Dim F As Form = If(Btn Is Btn_Msg, CType(CTMessages, Form), CTMessagesNotice)
        ' A second click on the same button hides the open list instead of showing it again.
        If F.Visible Then F.Hide() : Exit Sub
        ' This is the button's bottom-right corner in screen coordinates. The list's right edge is
        ' lined up with it, and the list's top sits 5 pixels below it.
        Dim P As Point = Btn.PointToScreen(New Point(Btn.Width, Btn.Height))
        F.Left = P.X - F.Width
        F.Top = P.Y + 5
        F.TopMost = True
        F.Show()
    End Sub
End Class
