''' <summary>快捷設定 : 開盤通知、收盤通知、交易時段提醒 (My.Settings.ShortCut_*，WelviTix.10.vb 讀取)</summary>
Public Class CTShortCut

    Private Sub CTShortCut_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each switch shows its stored setting when the form loads.
        Switch_OpenTime.Checked = My.Settings.ShortCut_OpenTime
        Switch_CloseTime.Checked = My.Settings.ShortCut_CloseTime
        Switch_TradTimeNotice.Checked = My.Settings.ShortCut_TradTimeNotice
    End Sub

    ''' <summary>
    ''' One handler serves all three switches and writes all three values before saving, so the
    ''' stored settings always match the switches whichever one was clicked.
    ''' </summary>
    Private Sub Switch_OpenTime_Click(sender As Object, e As EventArgs) Handles Switch_OpenTime.Click, Switch_CloseTime.Click, Switch_TradTimeNotice.Click
        My.Settings.ShortCut_OpenTime = Switch_OpenTime.Checked
        My.Settings.ShortCut_CloseTime = Switch_CloseTime.Checked
        My.Settings.ShortCut_TradTimeNotice = Switch_TradTimeNotice.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>關閉按鈕或點選視窗外 : 隱藏面板與背景黑幕</summary>
    Private Sub CTShortCut_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate, ImgBtn_Close.Click
        ' Deactivate and the close button can both reach here, so the Visible check makes a
        ' repeated call do nothing.
        If Not Visible Then Exit Sub
        Hide()
        CTOpacityScreen.Hide()                      ' 隱藏背景黑幕
        WelviTix.SetBringToFront()
    End Sub
End Class
