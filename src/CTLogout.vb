''' <summary>
''' 系統面板 (WelviTix.SetExit 開啟) : 監控開關、使用期限、關閉系統。
''' SetStart 開始/停止監控，SetStart2 編輯前後暫停/恢復監控。
''' </summary>
Public Class CTLogout
    ''' <summary>
    ''' Timer1_Tick grows Height by 5 per tick up to this value. Starting from PanelHeight_Min
    ''' (195), that takes 8 ticks: 200, 205, … 235.
    ''' </summary>
    Const PanelHeight As Integer = 235              ' 監控中 : 展開顯示監控狀態
    Const PanelHeight_Min As Integer = 195

    ''' <summary>開始監控 (建立Host、啟動掃描) 或停止監控。Msg 為日誌內容，空白時記錄 開啟監控 / 關閉監控</summary>
    Public Sub SetStart(Switch As Boolean, Msg As String)
        If Switch Then WelviTix.CreateHost()              ' Host 只建立一次 (HostStatus)
        ' CreateHost runs before SetStart2 starts Timer_Runing, so scanning begins only after it
        ' has returned. Turning off skips the host step and only goes through SetStart2.
        SetStart2(Switch, If(Msg = "", If(Switch, "開啟監控", "關閉監控"), Msg))
    End Sub

    ''' <summary>暫停 / 恢復監控 : 只切換掃描計時器與各開關狀態，並記錄日誌</summary>
    Public Sub SetStart2(Switch As Boolean, Msg As String)
        With WelviTix
            If Switch Then .Timer_Runing.Start() Else .Timer_Runing.Stop()
            ' Both main-form buttons and this panel's switch are set to the same value. They stay
            ' in step no matter which of them started the change.
            .Btn_Start.Checked = Switch
            .Btn_Close.Checked = Switch
            Switch_Start.Checked = Switch
            ' Turning off stops any expansion in progress and snaps the panel back to its short
            ' height. Turning on leaves Height and Timer1 as they are.
            If Not Switch Then Timer1.Stop() : Height = PanelHeight_Min
            .Log_Add("系統", Msg, False, False)
        End With
    End Sub

    ''' <summary>面板上的監控開關 : 與 Btn_Start 相同，開啟前檢查群組上限並確認 (開始監控)</summary>
    Private Sub Switch_Start_Click(sender As Object, e As EventArgs) Handles Switch_Start.Click
        ' Unchecking stops monitoring at once. Checking starts nothing here: the panel closes,
        ' GetLicenceCountByAddGroup(True) must pass, and only then is 開始監控 handed to the action
        ' center.
        If Not Switch_Start.Checked Then SetStart(False, "") : Exit Sub
        SetClose(Nothing, Nothing)
        If Not WelviTix.GetLicenceCountByAddGroup(True) Then Exit Sub
        CTActionCenter2.SetActionCenter("開始監控", "", "")
    End Sub

    ''' <summary>監控中 : 面板向下展開顯示監控狀態 (SetExit 以 10 ms 啟動)</summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Height = Math.Min(Height + 5, PanelHeight)
        If Height >= PanelHeight Then Timer1.Stop()
    End Sub

    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        ' The panel is closed before the 關閉系統 request goes to the action center.
        SetClose(Nothing, Nothing)
        CTActionCenter2.SetActionCenter("關閉系統", "", "")
    End Sub

    ''' <summary>關閉按鈕或點選面板外 : 隱藏面板與背景黑幕</summary>
    Private Sub SetClose(sender As Object, e As EventArgs) Handles Me.Deactivate, ImgBtn_Close.Click
        ' Deactivate and the close button can both reach here, so the Visible check makes a
        ' repeated call do nothing.
        If Not Visible Then Exit Sub
        Timer1.Stop()
        Hide()
        ' Resetting to the short height means the next opening expands from PanelHeight_Min again.
        Height = PanelHeight_Min
        CTOpacityScreen.Hide()                      ' 隱藏背景黑幕
        WelviTix.SetBringToFront()
    End Sub
End Class
