' A modal-style confirmation dialog that first dims the main window, centres itself over it, and
' then shows the tab page whose name matches an action key. Before showing that tab, it fills the
' tab's HTML label with text built from selection-count labels on other forms. One SetActionCenter
' overload builds its text from a group name and message, and the other from a DataRow's columns.
' Values needed after the dialog is shown are kept in fields: aMsg, aGroupName, ProtID and
' DR_table. SetListCondition separately parses a four-part comma string into the list-condition
' fields.
Partial Public Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    Friend WithEvents 設備新增 As TabPage
    Friend WithEvents Guna2Panel17 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel19 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents CircleBtn_Crypto As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents CircleBtn_Futures As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Futures As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Btn_Crypto As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents Guna2CircleButton7 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents ImgBtn_Exit As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents LabProgress_AddStrategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents picProgress_AddStrategy As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents ProgressBar As Guna.UI2.WinForms.Guna2ProgressBar
    Friend WithEvents LabProgress_DelStrategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents picProgress_DelStrategy As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents LabProgress_CancelStrategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents picProgress_CancelStrategy As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 訂閱刪除 As TabPage
    Friend WithEvents Guna2Panel18 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Del_Client_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Client_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Del_Client As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox25 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents CheckBox_DelTXT As Guna.UI2.WinForms.Guna2CheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clearing WS_CLIPCHILDREN lets the form paint over the areas covered by its child controls
    ''' instead of leaving them out of its own drawing.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Const WS_CLIPCHILDREN As Integer = &H2000000
            Dim cp = MyBase.CreateParams
            cp.Style = cp.Style And (Not WS_CLIPCHILDREN)
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' These four fields are written only by SetListCondition.
    ''' </summary>
    Dim OnOff As Boolean = False
    Dim Reverse As Boolean = False
    Dim Weights As Boolean = False
    Dim WValue As Double = 0.0
    ''' <summary>
    ''' The string needs at least four comma-separated parts, converted implicitly from String. For
    ''' example, "True,False,True,1.5" gives OnOff True, Reverse False, Weights True and WValue 1.5.
    ''' Fewer than four parts throws IndexOutOfRangeException, and text that won't convert throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub SetListCondition(value As String)
        OnOff = value.Split(",")(0)
        Reverse = value.Split(",")(1)
        Weights = value.Split(",")(2)
        WValue = value.Split(",")(3)
    End Sub
    Dim aGroupName As String = ""
    Dim aMsg As String = ""
    Public Sub SetActionCenter(ActionKey As String, GroupName As String, Msg As String)
        ' The main window is dimmed before this dialog is placed and shown over it.
        WelviTix.SetOpacityScreen()
        ' Centres over WelviTix. For example, Left 100, Width 1000 and a 400-wide dialog give
        ' 100 + 300 = 400. The "/" result is a Double rounded back to Integer.
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        ' Same centring as Left, using Top and Height instead.
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
        ' ActionKey chooses which label is filled, and the same key is passed to SelectTab below.
        ' Each key must therefore equal a tab page's Name, as with the 設備新增 and 訂閱刪除 pages
        ' declared above.
        Select Case ActionKey
            Case = "策略新增"
                Lab_Add_Strategy.Text = CTAddStrategy.Lab_List_SelectQty.Text + "<p>" + "新增到策略清單進行監控" + "<p>確定加入?"
            Case = "策略刪除"
                Lab_Del_Strategy.Text = WelviTix.Lab_List_SelectQty.Text + "<p>" + "刪除策略清單中的策略可能會改變群組持倉口數" + "<p>確定刪除?"
            Case = "策略編輯"
                Lab_Edit_Strategy.Text = WelviTix.Lab_List_SelectQty.Text + "<p>" + "變更停用、反向、權重等參數可能會改變群組部位" + "<p>確定變更?"
            ' Two keys share one page, and these are the only cases that keep Msg and GroupName in
            ' fields after the dialog opens.
            Case = "策略解除", "關閉監控"
                Lab_Cancel_Strategy.Text = CTGroupView.Lab_List_SelectQty.Text + "<p>" + "將從【" + GroupName + "】群組移除<p>移除後可能會改變下單口數<p>確定移除?"
                aMsg = Msg
                aGroupName = GroupName
            Case = "群組建立"
                Lab_Create_Group.Text = WelviTix.Lab_List_SelectQty.Text + "<p>" + "已建立【" + GroupName + "】群組<p>是否切換群組清單查看?"
            Case = "群組加入"
                Lab_Add_Group.Text = WelviTix.Lab_List_SelectQty.Text + "<p>" + "已加入【" + GroupName + "】群組<p>是否切換群組清單查看?"
            Case = "群組刪除"
                Lab_Del_Group.Text = WelviTix.Lab_Group_SelectQty.Text + "<p>刪除群組可能會改變帳戶持倉口數<p>確定刪除?"
            Case = "訂閱刪除"
                Lab_Del_Client.Text = WelviTix.Lab_Client_SelectQty.Text + "<p>刪除訂閱資訊將無法繼續傳送訊號<p>確定刪除?"
            Case = "模組編輯"
                Lab_EditModule.Text = "模組 : " + GroupName + "<p>變更監控模組參數將同步到所有群組<p>確定編輯?"
            Case = "開始監控"
                Lab_Start_Monitor.Text = "開始監控會自動推送所有策略訊號<p>確定執行嗎?"
            Case = "關閉系統"
                Lab_Exit_System.Text = "退出【WelviTix策略管理】平台<p>確定執行嗎?"
            Case = "日誌上傳"
                Lab_Log_Upload.Text = "選取" + Format(WelviTix.DateTimePicker_Log.Value, "yyyy/MM/dd") + "日誌紀錄<p>上傳至客服並協助排除您的問題<p>確定上傳?"
            Case = "設備未連"
                ' GroupName must hold two parts split by "|". For example, "A|B" shows A and B on
                ' separate lines, while a value without "|" throws IndexOutOfRangeException.
                Lab_Device_NotConnect.Text = GroupName.Split("|")(0) + "<p>" + GroupName.Split("|")(1) + "<p>下單設備未進行連線 !"
            Case = "設備使用"
                Lab_Device_Using.Text = GroupName.Split("|")(0) + "<p>" + GroupName.Split("|")(1) + "<p>下單設備使用中，無法刪除 !"
            Case = "設備上限"
                ' Msg is placed between the limit notice and the upgrade prompt.
                Lab_Device_LimintQty.Text = "下單設備或群組已超過開啟數量<p>" + Msg + "<p>請升級軟體版本 !"
        End Select
        ' A key with no matching Case still selects its tab, leaving that tab's label text
        ' unchanged.
        TabControlExt_ActionCenter.SelectTab(ActionKey)
        ' Opacity is set to full before Show, and TopMost keeps the dialog above the dimmed main
        ' window.
        Opacity = 1
        TopMost = True
        Show()
    End Sub

    Dim ProtID As String
    Dim DR_table As DataRow
    ''' <summary>
    ''' The DataRow must have the columns 劵商 and 帳號, and for logout also PortID, or Item throws.
    ''' </summary>
    Public Sub SetActionCenter(ActionKey As String, DR As DataRow)
        WelviTix.SetOpacityScreen()
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
        Select Case ActionKey
            Case = "設備刪除"
                Lab_Device_Del.Text = "劵商 : " & DR.Item("劵商") & "<p>" & "帳號 : " &
                    DR.Item("帳號") & "<p>確定要刪除此下單設備 ?"
            Case = "設備登出"
                Lab_Device_Exit.Text = "劵商 : " & DR.Item("劵商") & "<p>" & "帳號 : " &
                    DR.Item("帳號") & "<p>確定登出下單設備 ? "
                ' Only logout stores the port identifier.
                ProtID = DR.Item("PortID")
            ' This case changes no text, so the tab is shown with whatever content it already has.
            Case = "免責聲明"

        End Select
        ' The row is kept for every key, including keys with no matching Case.
        DR_table = DR
        TabControlExt_ActionCenter.SelectTab(ActionKey)
        Opacity = 1
        TopMost = True
        Show()
    End Sub

    Dim UploadStatus As Boolean = False

End Class
