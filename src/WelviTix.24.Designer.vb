Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_elnoBex As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel7 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel_Setup As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents FlowLayoutPanel_Setup As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Guna2Panel16 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_Notify As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel17 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel18 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RatingStar_Notify As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents ImgBtn_TG As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents ImgBtn_Line As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel23 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_Price As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel24 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel25 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton3 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Price As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel20 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_signal As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel21 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel22 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton4 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Signal As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel26 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_ScanTime As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel31 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel37 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton6 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_ScanTime As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel39 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_Ring As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel40 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel41 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton7 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Ring As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel48 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_Backup As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2Panel49 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel50 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RatingStar_Backup As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Guna2ImageButton8 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel42 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents pn_Weights As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Switch_DLL As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Guna2Panel43 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel44 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RatingStar_DLL As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Guna2ImageButton9 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel45 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel51 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Switch_Diagnosis As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Guna2Panel46 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Privacy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel30 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel29 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel47 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RatingStar_ErrorReturn As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Guna2ImageButton10 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Guna2VScrollBar_Setup As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Separator7 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Guna2GroupBox4 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2HScrollBar_Logs As Guna.UI2.WinForms.Guna2HScrollBar
    Friend WithEvents Guna2VScrollBar_Logs As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Guna2Separator6 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_LogUpload As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btn_OnlineUpdate As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents TB_Version_Msg As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Ver_Day As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator8 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel32 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage_GP1 As System.Windows.Forms.TabPage
    Friend WithEvents Guna2GroupBox3 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel10 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TabPage_GP2 As System.Windows.Forms.TabPage
    Friend WithEvents pnGroup_Fill As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2GroupBox_GroupList As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2VScrollBar_GroupList As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2ResizeBox2 As Guna.UI2.WinForms.Guna2ResizeBox
    Friend WithEvents pnGroup_Group As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Group As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel38 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel19 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ImageButton5 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents pnGroup_Symb As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Symb As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator4 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Guna2Separator3 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Btn_Msg As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Notice As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Update_StrategyList As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents NotificationPaint_MessagesNotice As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents NotificationPaint_Messages As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents PnAccountHome As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnMonitor_Body As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel14 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnChart2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Chart2 As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel_Chart2List As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Monitor2 As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel30 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel29 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel52 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Chart2_Empty As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel15 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel27 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Table1 As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel_MonitorList As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Monitor1 As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel34 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel53 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Table1_Empty As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel35 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Price As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel13 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnChart1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Chart1 As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel28 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel51 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Chart1_Empty As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Panel32 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel45 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents pnBottom As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnTop As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Separator5 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel31 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel9 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Account As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Guna2HtmlLabel34 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel33 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator9 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2GroupBox_StratetyList As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2HScrollBar_List As Guna.UI2.WinForms.Guna2HScrollBar
    Friend WithEvents Guna2VScrollBar_List As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Btn_Client_Online As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnClientFlag As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Client_ComingSoon As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Client_TimeOut As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Client_Offline As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Client_ALL As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VSeparator1 As Guna.UI2.WinForms.Guna2VSeparator
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel6 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnLogo As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator2 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel5 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnMenu As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Timer_Runing As System.Windows.Forms.Timer
    Friend WithEvents NotificationPaint_Logo As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents NotificationPaint_Ver As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents NotificationPaint_New As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents DragControl2 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn

    Private WsServer As SuperSocket.WebSocket.WebSocketServer
    Private HostStatus As Boolean
    Private BackupMode As Boolean
    Private StartStatus As Boolean
    Private SkinManager As MaterialSkin.MaterialSkinManager
    Private ipAddress_Connect As ArrayList
    Private CheckDay As Date
    Private SendErrorCount As Integer
    Private vScrollHelper_Monitor1 As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private vScrollHelper_monitor2 As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private vScrollHelper_Client As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private hScrollHelper_Client As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private hScrollHelper_Group As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private vScrollHelper_Price As Guna.UI2.WinForms.Helpers.PanelScrollHelper
    Private vScrollHelper_Account As Guna.UI2.WinForms.Helpers.PanelScrollHelper
    Private vScrollHelper_GroupInfo As Guna.UI2.WinForms.Helpers.PanelScrollHelper
    Private vScrollHelper_Symb As Guna.UI2.WinForms.Helpers.PanelScrollHelper
    Private vScrollHelper_Setup As Guna.UI2.WinForms.Helpers.PanelScrollHelper
    Private hScrollHelper_Setup As Guna.UI2.WinForms.Helpers.PanelScrollHelper
End Class
