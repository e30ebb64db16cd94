' Confirmation dialog whose tab control holds many prompt pages; each OK or Cancel click is routed
' by the button's Name to an action on other forms (WelviTix, CTLogout, CTLogin, CTAddGroupRule,
' CTAddStrategy), and the dialog then closes through CloseFrom, which also hides CTOpacityScreen
' and brings WelviTix forward. The add, delete and cancel strategy actions take longer. Their
' click shows a progress display through SetshowProgress and queues the work with BeginInvoke, and
' the matching Completed method must be called when the work ends to hide it and close the dialog.
' Problem reporting takes two steps: a log upload button sets UploadStatus and switches to the
' report page, and the report OK button sends the text. Fields such as DR_table, ProtID,
' aGroupName, aMsg and the strategy weights are read only at click time, so they carry whatever
' was last assigned.
Partial Public Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hidden and reshown through Guna2Transition1 around page switches inside this dialog, so each
    ''' change of prompt is animated.
    ''' </summary>
    Friend WithEvents pnActionHome As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Pages are selected by their name strings ("問題回報", "績效刪除", "策略解除"), so renaming a TabPage
    ''' breaks SelectTab silently.
    ''' </summary>
    Friend WithEvents TabControlExt_ActionCenter As HZH_Controls.Controls.TabControlExt
    Friend WithEvents Btn_Del_Strategy_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Strategy_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox7 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Btn_Edit_Strategy_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Group_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Group_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Create_Group_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Group_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 策略解除 As TabPage
    Friend WithEvents Btn_Cancel_Strategy_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Cancel_Strategy_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Strategy_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Strategy_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox20 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Btn_Start_Monitor_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Start_Monitor_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Exit_System_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_ReBackup_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_EditModule_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Update_Group_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Upload_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Upload_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 問題回報 As TabPage
    Friend WithEvents Btn_Log_ProblemUpload_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents TB_ProblemMsg As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_OnlineUpdate_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Deadline_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Deadline_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Device_Del_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_TradSwitch_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 績效刪除 As TabPage
    Friend WithEvents Bnt_Del_Report_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Bnt_Del_Report_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Del_Report As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Device_Exit_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_GPview_SetStop_OK As Guna.UI2.WinForms.Guna2Button

    ''' <summary>
    ''' Shared OK handler: the Case strings must equal each control's Name property, and a button
    ''' listed in Handles with no matching Case does nothing but close the dialog. Every path ends
    ''' in CloseFrom(True).
    ''' </summary>
    Private Sub Btn_Start_Monitor_OK_Click(sender As Object, e As EventArgs) Handles Btn_Del_Client_OK.Click, Btn_Edit_Strategy_OK.Click, Btn_Create_Group_OK.Click, Btn_Add_Group_OK.Click, Bnt_Del_Report_OK.Click, Btn_EditModule_OK.Click, Btn_Start_Monitor_OK.Click, Btn_Exit_System_OK.Click, Btn_ReBackup_OK.Click, Btn_Update_Group_OK.Click, Btn_Log_ProblemUpload_OK.Click, Btn_OnlineUpdate_OK.Click, Btn_Deadline_OK.Click, Btn_Device_Del_OK.Click, Btn_TradSwitch_OK.Click, Btn_Device_Exit_OK.Click
        Dim ActiveBTN = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case ActiveBTN.Name
            ' Passes OnOff, Reverse, Weights and WValue as they stand when the button is clicked.
            Case "Btn_Edit_Strategy_OK" : WelviTix.SetListCondition(OnOff, Reverse, Weights, WValue)
            Case "Btn_Create_Group_OK", "Btn_Add_Group_OK"
                With WelviTix
                    ' Switches the main form to the group views before the delete selection is
                    ' set, so SetDelSelect acts on the group page.
                    .Tab_Group.SelectTab(1)                                         ' 2023-11-25 增加
                    .Tab_Home.SelectTab(3)                                          ' 2023-11-25 增加
                    .SetDelSelect()
                    .Btn_ST_Group.Checked = True
                    ' The two queued calls run after the tab switches are processed: +1 then -1
                    ' leaves the grid at its original height but makes it go through a resize.
                    BeginInvoke(Sub() .DataGridView_Group.Height = .DataGridView_Group.Height + 1)
                    BeginInvoke(Sub() .DataGridView_Group.Height = .DataGridView_Group.Height - 1)
                End With
            ' True here and False in the cancel handler choose the deletion mode, while both
            ' report the same status text.
            Case "Bnt_Del_Report_OK" : WelviTix.SetDelete_Group(True) : WelviTix.SetOpenStartStatus("完成群組刪除程序")
            Case "Btn_EditModule_OK" : CTAddGroupRule.SetSaveEdit()
            Case "Btn_Start_Monitor_OK" : CTLogout.SetStart(True, "")
            Case "Btn_Exit_System_OK" : WelviTix.Log_Add("系統", "關閉系統設定備份", False, False) : WelviTix.Close()
            ' SetBackupCloseMode runs before Close so the main form closes in backup mode. The log
            ' line is written before either.
            Case "Btn_ReBackup_OK" : WelviTix.Log_Add("系統", "還原備份系統登出", False, False) : WelviTix.SetBackupCloseMode() : WelviTix.Close()
            Case "Btn_Update_Group_OK"
                With WelviTix
                    ' Order matters: local group data is updated first, then sent to all
                    ' subscribers, then the group signal is returned.
                    .UpdateGroupData(True)
                    .SendReturnSubDataForEveryOne()
                    .ReturnGroupSignal()
                End With
            Case "Btn_Log_ProblemUpload_OK"                ' 問題回報
                ' UploadStatus is True only when this page was reached through Btn_Log_Upload_OK.
                ' It is cleared after use, so the next report does not start the timer unless that
                ' button is pressed again.
                CTLogin.SetProblemUpload(SetProblemMsg())
                If UploadStatus Then Invoke(Sub() CTNotify.Timer_CT_TG.Start())
                UploadStatus = False
            Case "Btn_OnlineUpdate_OK" : WelviTix.UpdatetOnline()
            ' Opens the plans page through the shell, then logs out and returns to the login form.
            ' The Deadline cancel button does the same logout without opening the page.
            Case "Btn_Deadline_OK" : Shell("explorer https://www.vendor-site.example/pricelist.html")               ' 切換方案
                SetDeadlineExit()
            ' DR_table is passed as it stands at click time; the same table drives device deletion
            ' and the trading switch below.
            Case "Btn_Device_Del_OK" : WelviTix.SetDevice_Del(DR_table)
            Case "Btn_TradSwitch_OK" : WelviTix.SetAccStart(DR_table)
            ' ProtID identifies the target of the leave message and is read at click time.
            Case "Btn_Device_Exit_OK" : WelviTix.SendReturnMsg(ProtID, "離開下單機")
            Case "Btn_Del_Client_OK" : WelviTix.SetDelete_Client()
        End Select
        ' Runs for every routed button, including names with no Case.
        CloseFrom(True)                       ' 關閉所有開啟視窗
    End Sub

    ''' <summary>
    ''' Shared dismiss handler: besides the Cancel buttons it also takes Btn_NotConnect_OK,
    ''' Btn_DeviceUsing_OK and Lab_Device_LimitQty_OK, which only need to close the dialog. Names
    ''' without a Case just close it.
    ''' </summary>
    Private Sub Btn_Start_Monitor_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Del_Client_Cancel.Click, Btn_Start_Monitor_Cancel.Click, Btn_Deadline_Cancel.Click, Bnt_Del_Report_Cancel.Click, Btn_Del_Group_Cancel.Click, Btn_Add_Strategy_Cancel.Click, Btn_Del_Strategy_Cancel.Click, Btn_Edit_Strategy_Cancel.Click, Btn_Cancel_Strategy_Cancel.Click, Btn_Create_Group_Cancel.Click, Btn_Add_Group_Cancel.Click, Btn_Exit_System_Cancel.Click, Btn_ReBackup_Cancel.Click, Btn_EditModule_Cancel.Click, Btn_Update_Group_Cancel.Click, Btn_Log_ProblemUpload_Cancel.Click, Btn_OnlineUpdate_Cancel.Click, Btn_Device_Del_Cancel.Click, Btn_TradSwitch_Cancel.Click, Btn_Device_Exit_Cancel.Click, Btn_GPview_SetStop_Cancel.Click, Btn_NotConnect_OK.Click, Btn_DeviceUsing_OK.Click, Lab_Device_LimitQty_OK.Click
        Dim ActiveBTN = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case ActiveBTN.Name
            Case "Btn_Start_Monitor_Cancel"                        ' 取消啟動設定動作
                ' Unchecks the logout form's switch so it does not show monitoring as started.
                CTLogout.Switch_Start.Checked = False
            Case "Btn_Deadline_Cancel"                        ' 取消重新登入
                SetDeadlineExit()
            Case "Bnt_Del_Report_Cancel"
                With WelviTix
                    .SetDelete_Group(False)
                    .SetOpenStartStatus("完成群組刪除程序")
                End With
            Case "Btn_Del_Group_Cancel"
                WelviTix.SetOpenStartStatus("離開群組刪除程序")
            Case "Btn_Del_Client_Cancel"
                WelviTix.SetOpenStartStatus("取消訂閱刪除程序")
        End Select
        CloseFrom(True)                       ' 關閉所有開啟視窗
    End Sub

    ''' <summary>
    ''' Stops the session first with SetStart(False), then hides the main form by setting Opacity to
    ''' 0 and calling Hide, and shows CTLogin at full opacity.
    ''' </summary>
    Sub SetDeadlineExit()
        CTLogout.SetStart(False, "系統登出")                 '  重新登入，並應用新方案
        With WelviTix                ' 隱藏主畫面
            .Opacity = 0
            .Hide()
        End With
        With CTLogin
            .Opacity = 1
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, these buttons keep the dialog open and move it to a follow-up
    ''' page.
    ''' </summary>
    Private Sub Btn_Log_Upload_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Log_Upload_Cancel.Click, Btn_Log_Upload_OK.Click, Btn_Del_Group_OK.Click, Btn_GPview_SetStop_OK.Click
        Dim ActiveBTN = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case ActiveBTN.Name
            Case "Btn_Log_Upload_Cancel"
                UploadStatus = False
                TabControlExt_ActionCenter.SelectTab("問題回報")           ' 顯示問題回報輸入視窗
            Case "Btn_Log_Upload_OK"
                UploadStatus = True
                TabControlExt_ActionCenter.SelectTab("問題回報")           ' 顯示問題回報輸入視窗
            Case "Btn_Del_Group_OK"
                ' HideSync/ShowSync wrap the tab change so the panel animates out, switches page
                ' and animates back in.
                Guna2Transition1.HideSync(pnActionHome)
                TabControlExt_ActionCenter.SelectTab("績效刪除")           ' 顯示刪除視窗
                ' Guna2HtmlLabel renders the <p> tags as line breaks under the main form's
                ' selected-count text.
                Lab_Del_Report.Text = WelviTix.Lab_Group_SelectQty.Text + "<p>連同績效報告資料一併刪除<p>確定刪除?"
                Guna2Transition1.ShowSync(pnActionHome)
            Case "Btn_GPview_SetStop_OK"
                ' Monitoring is stopped before the release page is shown, so the strategy can be
                ' released while nothing is running.
                CTLogout.SetStart(False, "策略解除關閉監控")                   ' 調整訂閱狀態
                Guna2Transition1.HideSync(pnActionHome)
                TabControlExt_ActionCenter.SelectTab("策略解除")           ' 顯示解除視窗
                Guna2Transition1.ShowSync(pnActionHome)
        End Select
    End Sub

    ''' <summary>
    ''' With OpacitySwitch False the overlay stays visible, and then WelviTix is not brought to the
    ''' front, because the last line only runs once the overlay is hidden.
    ''' </summary>
    Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch Then CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0                         ' 隱藏此視窗
        Hide()
        ' Reset on every close so the next prompt starts with the checkbox unchecked.
        CheckBox_DelTXT.Checked = False
        If Not CTOpacityScreen.Visible Then WelviTix.SetBringToFront()
    End Sub

    ''' <summary>
    ''' Builds the single-line report text from the textbox. Only lines exactly equal to "" are
    ''' skipped, so lines holding only spaces are kept.
    ''' </summary>
    Function SetProblemMsg() As String
        Dim NewMsg As String = ""
        Dim aSplit As String
        For i = 0 To TB_ProblemMsg.Lines.Length - 1
            If TB_ProblemMsg.Lines(i) = "" Then Continue For
            ' The separator depends on whether text was already added, not on the line index.
            ' Lines {"", "a", "b"} give "a|b", lines {"a", "", "b"} give "a|b", and an empty box
            ' gives "".
            aSplit = If(NewMsg <> "", "|", "")
            NewMsg += aSplit + TB_ProblemMsg.Lines(i)
        Next
        Return NewMsg
    End Function

    ''' <summary>
    ''' The progress display is shown first. BeginInvoke posts the save to run after this handler
    ''' returns, so the progress controls can be drawn before the save starts. CTAddStrategy must
    ''' then call AddStrategyCompleted.
    ''' </summary>
    Private Sub Btn_Add_Strategy_OK_Click(sender As Object, e As EventArgs) Handles Btn_Add_Strategy_OK.Click
        Dim activeBTN = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        SetshowProgress(activeBTN.Name, True)                ' 顯示Progress
        BeginInvoke(Sub() CTAddStrategy.SetSaveList())
    End Sub

    ''' <summary>
    ''' Without this call the progress stays visible, both add-strategy buttons stay disabled and
    ''' the dialog stays open.
    ''' </summary>
    Sub AddStrategyCompleted()                                 ' Progress結束; 關閉所有開啟視窗
        SetshowProgress("Btn_Add_Strategy_OK", False)     ' 隱藏Progress
        CloseFrom(True)
    End Sub

    Private Sub Btn_Del_Strategy_OK_Click(sender As Object, e As EventArgs) Handles Btn_Del_Strategy_OK.Click
        Dim activeBTN = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        SetshowProgress(activeBTN.Name, True)                ' 顯示Progress
        ' The main form must call DelStrategyCompleted when deletion finishes to undo the progress
        ' state.
        BeginInvoke(Sub() WelviTix.SetDelStrategy())
    End Sub

    Sub DelStrategyCompleted()                                 ' Progress結束; 關閉所有開啟視窗
        SetshowProgress("Btn_Del_Strategy_OK", False)     ' 隱藏Progress
        CloseFrom(True)
    End Sub

    Private Sub Btn_Cancel_Strategy_OK_Click(sender As Object, e As EventArgs) Handles Btn_Cancel_Strategy_OK.Click
        Dim activeBTN = DirectCast(sender, Guna.UI2.WinForms.Guna2Button)
        SetshowProgress(activeBTN.Name, True)                ' 顯示Progress
        ' aGroupName and aMsg are read when the queued call runs, not when the button is clicked.
        BeginInvoke(Sub() WelviTix.SetCancelStrategy(aGroupName, aMsg))
    End Sub

    Sub CancelStrategyCompleted()                              ' Progress結束; 關閉所有開啟視窗
        SetshowProgress("Btn_Cancel_Strategy_OK", False)     ' 隱藏Progress
        CloseFrom(True)
    End Sub

    ''' <summary>
    ''' Switch True shows the page's progress picture and percent label and disables both its
    ''' buttons; False hides them and re-enables the buttons. The picture is placed over the page's
    ''' circle picture box (the delete and cancel pages both use Guna2CirclePictureBox7), and the
    ''' label goes to a fixed point 158,97 with its text reset to "0%".
    ''' </summary>
    Sub SetshowProgress(activeName As String, Switch As Boolean)
        Select Case activeName
            Case "Btn_Add_Strategy_OK"          ' 新增策略
                With picProgress_AddStrategy
                    .Top = Guna2CirclePictureBox20.Top
                    .Left = Guna2CirclePictureBox20.Left
                    .BringToFront()
                    .Visible = Switch
                End With
                With LabProgress_AddStrategy
                    .Left = 158
                    .Top = 97
                    .Text = "0%"
                    .Visible = Switch
                    .BringToFront()
                End With
                Btn_Add_Strategy_OK.Enabled = If(Switch, False, True)
                Btn_Add_Strategy_Cancel.Enabled = If(Switch, False, True)
            Case "Btn_Del_Strategy_OK"
                With picProgress_DelStrategy
                    .Top = Guna2CirclePictureBox7.Top
                    .Left = Guna2CirclePictureBox7.Left
                    .BringToFront()
                    .Visible = Switch
                End With
                With LabProgress_DelStrategy
                    .Left = 158
                    .Top = 97
                    .Text = "0%"
                    .Visible = Switch
                    .BringToFront()
                End With
                Btn_Del_Strategy_OK.Enabled = If(Switch, False, True)
                Btn_Del_Strategy_Cancel.Enabled = If(Switch, False, True)
            Case "Btn_Cancel_Strategy_OK"
                With picProgress_CancelStrategy
                    .Top = Guna2CirclePictureBox7.Top
                    .Left = Guna2CirclePictureBox7.Left
                    .BringToFront()
                    .Visible = Switch
                End With
                With LabProgress_CancelStrategy
                    .Left = 158
                    .Top = 97
                    .Text = "0%"
                    .Visible = Switch
                    .BringToFront()
                End With
                Btn_Cancel_Strategy_OK.Enabled = If(Switch, False, True)
                Btn_Cancel_Strategy_Cancel.Enabled = If(Switch, False, True)
        End Select
        ' The shared ProgressBar is reset for any name, including one that matches no Case.
        With ProgressBar
            .Visible = Switch
            .Value = 0
        End With
    End Sub

    ''' <summary>
    ''' Hover enter and leave both bring the tile and then its circle button to the front, so the
    ''' circle is always drawn above the tile.
    ''' </summary>
    Private Sub Btn_Futures_MouseEnter(sender As Object, e As EventArgs) Handles Btn_Futures.MouseEnter, Btn_Crypto.MouseEnter
        Dim ActiveBTN = CType(sender, Guna.UI2.WinForms.Guna2TileButton)
        If ActiveBTN.Name = "Btn_Futures" Then
            SetFuturesButton()
        End If
        If ActiveBTN.Name = "Btn_Crypto" Then
            SetCryptoButton()
        End If
    End Sub

    Private Sub Btn_Futures_MouseLeave(sender As Object, e As EventArgs) Handles Btn_Futures.MouseLeave, Btn_Crypto.MouseLeave
        Dim ActiveBTN = CType(sender, Guna.UI2.WinForms.Guna2TileButton)
        If ActiveBTN.Name = "Btn_Futures" Then
            SetFuturesButton()
        End If
        If ActiveBTN.Name = "Btn_Crypto" Then
            SetCryptoButton()
        End If
    End Sub

    ''' <summary>
    ''' Restores both tiles and unchecks them before closing, so the next opening shows neither
    ''' selected. Btn_Futures picks the first name string and any other tile picks the Crypto
    ''' string.
    ''' </summary>
    Private Sub Btn_Futures_Click(sender As Object, e As EventArgs) Handles Btn_Futures.Click, Btn_Crypto.Click
        Dim activeBTN = CType(sender, Guna.UI2.WinForms.Guna2TileButton)
        SetFuturesButton()
        SetCryptoButton()
        Btn_Futures.Checked = False
        Btn_Crypto.Checked = False
        CloseFrom(True)               ' 關閉所有開啟視窗
        WelviTix.SetAddAccDevice(If(activeBTN.Name = "Btn_Futures", "CT策略交易平台", "CT策略交易平台Crypto"))
    End Sub
    Public Sub SetFuturesButton()
        Btn_Futures.BringToFront()
        CircleBtn_Futures.BringToFront()
    End Sub
    Public Sub SetCryptoButton()
        Btn_Crypto.BringToFront()
        CircleBtn_Crypto.BringToFront()
    End Sub

    Private Sub ImgBtn_Exit_Click(sender As Object, e As EventArgs) Handles ImgBtn_Exit.Click
        CloseFrom(True)
    End Sub

    ''' <summary>
    ''' A mouse press on either of these panels raises the main form.
    ''' </summary>
    Private Sub Panel_Log_Upload_MouseDown(sender As Object, e As MouseEventArgs) Handles Guna2Panel19.MouseDown, Guna2Panel18.MouseDown
        WelviTix.BringToFront()
    End Sub

End Class
