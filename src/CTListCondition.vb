''' <summary>
''' 策略參數設定 : 選取策略的停用、反向與權重 (WelviTix.SetCondition 開啟)，經由【策略編輯】確認後
''' 由 WelviTix.SetListCondition 套用 : 停用開 = 停用0、關 = 使用1；反向開 = -1；權重開 = 權重值，關 = 1。
''' </summary>
Public Class CTListCondition

    ''' <summary>開啟時置中，並帶入第一筆選取策略目前的參數</summary>
    Private Sub CTListCondition_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
        ' Values come from the first selected strategy only; with none selected, the switches keep
        ' their previous values.
        Dim dr As DataRow() = WelviTix.GetDt().Select("選取='1'")
        If dr.Count = 0 Then Exit Sub
        ' 停用 0 means stopped, so the switch turns on for 0.
        Switch_StopUse.Checked = dr(0)("停用") = 0
        Switch_Reverse.Checked = dr(0)("反向") = -1
        ' The weight switch turns on for any weight other than 1, e.g. 1.5.
        Switch_Weights.Checked = dr(0)("權重") <> 1
        TB_Weights.Text = dr(0)("權重")
    End Sub

    ''' <summary>"停用,反向,權重,權重值" 交給 CTActionCenter2，隱藏視窗(保留背景黑幕)後開啟【策略編輯】確認</summary>
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Booleans join as text, e.g. "True,False,True,1.5"; a non-numeric weight becomes 0
        ' through Val.
        CTActionCenter2.SetListCondition(Switch_StopUse.Checked & "," & Switch_Reverse.Checked & "," & Switch_Weights.Checked & "," & Val(TB_Weights.Text))
        CloseFrom(False)
        CTActionCenter2.SetActionCenter("策略編輯", "", "")
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click, ImgBtn_Close.Click
        CloseFrom(True)
    End Sub

    Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch Then CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
        ' The main window is brought forward only once no backdrop remains.
        If Not CTOpacityScreen.Visible Then WelviTix.SetBringToFront()
    End Sub

End Class
