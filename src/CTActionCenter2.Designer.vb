Partial Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.pnActionHome = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TabControlExt_ActionCenter = New HZH_Controls.Controls.TabControlExt()
        Me.策略新增 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel48 = New Guna.UI2.WinForms.Guna2Panel()
        Me.LabProgress_AddStrategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.picProgress_AddStrategy = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_Add_Strategy_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Add_Strategy_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Add_Strategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox20 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.策略刪除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel40 = New Guna.UI2.WinForms.Guna2Panel()
        Me.LabProgress_DelStrategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.picProgress_DelStrategy = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_Del_Strategy_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_Strategy_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Strategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox7 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.策略編輯 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel42 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Edit_Strategy_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Edit_Strategy_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Edit_Strategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox8 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.策略解除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel47 = New Guna.UI2.WinForms.Guna2Panel()
        Me.LabProgress_CancelStrategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.picProgress_CancelStrategy = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_Cancel_Strategy_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Cancel_Strategy_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Cancel_Strategy = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox19 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.群組建立 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel44 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Create_Group_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Create_Group_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Create_Group = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox10 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.群組加入 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel46 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Add_Group_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Add_Group_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Add_Group = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox18 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.群組刪除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel43 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Del_Group_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_Group_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Group = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox9 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.開始監控 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel49 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Start_Monitor_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Start_Monitor_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Start_Monitor = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox21 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.關閉系統 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel50 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Btn_Exit_System_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Exit_System_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Exit_System = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox22 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.還原備份 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_ReBackup_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_ReBackup_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.模組編輯 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel3 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_EditModule_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_EditModule_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_EditModule = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox2 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.群組更新 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel4 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Update_Group_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Update_Group_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox3 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.日誌上傳 = New System.Windows.Forms.TabPage()
        Me.Panel_Log_Upload = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Log_Upload_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Log_Upload_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Log_Upload = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox4 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.問題回報 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel6 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TB_ProblemMsg = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Log_ProblemUpload_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Log_ProblemUpload_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CirclePictureBox5 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.軟體更新 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel7 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_OnlineUpdate_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_OnlineUpdate_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox6 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.權限過期 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel8 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Deadline_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Deadline_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox11 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備未連 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel9 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_NotConnect_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Device_NotConnect = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox12 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備使用 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel10 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_DeviceUsing_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Device_Using = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox13 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備刪除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel11 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Device_Del_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Device_Del_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Device_Del = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox14 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備上限 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel12 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_Device_LimitQty_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Device_LimintQty = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox15 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.免責聲明 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel13 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_TradSwitch_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_TradSwitch_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox16 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.績效刪除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel14 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Bnt_Del_Report_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Bnt_Del_Report_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Report = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox17 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備登出 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel15 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Device_Exit_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Device_Exit_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Device_Exit = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox23 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.關閉監控 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel16 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_GPview_SetStop_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_GPview_SetStop_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox24 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.設備新增 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel17 = New Guna.UI2.WinForms.Guna2Panel()
        Me.ImgBtn_Exit = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2Panel19 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.CircleBtn_Crypto = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.CircleBtn_Futures = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Futures = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Guna2HtmlLabel28 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Crypto = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Guna2CircleButton7 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.訂閱刪除 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel18 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Del_Client_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_Client_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Client = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox25 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.ProgressBar = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition()
        Me.CheckBox_DelTXT = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.pnActionHome.SuspendLayout()
        Me.TabControlExt_ActionCenter.SuspendLayout()
        Me.策略新增.SuspendLayout()
        Me.Guna2Panel48.SuspendLayout()
        CType(Me.picProgress_AddStrategy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.策略刪除.SuspendLayout()
        Me.Guna2Panel40.SuspendLayout()
        CType(Me.picProgress_DelStrategy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.策略編輯.SuspendLayout()
        Me.Guna2Panel42.SuspendLayout()
        CType(Me.Guna2CirclePictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.策略解除.SuspendLayout()
        Me.Guna2Panel47.SuspendLayout()
        CType(Me.picProgress_CancelStrategy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.群組建立.SuspendLayout()
        Me.Guna2Panel44.SuspendLayout()
        CType(Me.Guna2CirclePictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.群組加入.SuspendLayout()
        Me.Guna2Panel46.SuspendLayout()
        CType(Me.Guna2CirclePictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.群組刪除.SuspendLayout()
        Me.Guna2Panel43.SuspendLayout()
        CType(Me.Guna2CirclePictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.開始監控.SuspendLayout()
        Me.Guna2Panel49.SuspendLayout()
        CType(Me.Guna2CirclePictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.關閉系統.SuspendLayout()
        Me.Guna2Panel50.SuspendLayout()
        CType(Me.Guna2CirclePictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.還原備份.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.模組編輯.SuspendLayout()
        Me.Guna2Panel3.SuspendLayout()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.群組更新.SuspendLayout()
        Me.Guna2Panel4.SuspendLayout()
        CType(Me.Guna2CirclePictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.日誌上傳.SuspendLayout()
        Me.Panel_Log_Upload.SuspendLayout()
        CType(Me.Guna2CirclePictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.問題回報.SuspendLayout()
        Me.Guna2Panel6.SuspendLayout()
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.軟體更新.SuspendLayout()
        Me.Guna2Panel7.SuspendLayout()
        CType(Me.Guna2CirclePictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.權限過期.SuspendLayout()
        Me.Guna2Panel8.SuspendLayout()
        CType(Me.Guna2CirclePictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備未連.SuspendLayout()
        Me.Guna2Panel9.SuspendLayout()
        CType(Me.Guna2CirclePictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備使用.SuspendLayout()
        Me.Guna2Panel10.SuspendLayout()
        CType(Me.Guna2CirclePictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備刪除.SuspendLayout()
        Me.Guna2Panel11.SuspendLayout()
        CType(Me.Guna2CirclePictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備上限.SuspendLayout()
        Me.Guna2Panel12.SuspendLayout()
        CType(Me.Guna2CirclePictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.免責聲明.SuspendLayout()
        Me.Guna2Panel13.SuspendLayout()
        CType(Me.Guna2CirclePictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.績效刪除.SuspendLayout()
        Me.Guna2Panel14.SuspendLayout()
        CType(Me.Guna2CirclePictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備登出.SuspendLayout()
        Me.Guna2Panel15.SuspendLayout()
        CType(Me.Guna2CirclePictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.關閉監控.SuspendLayout()
        Me.Guna2Panel16.SuspendLayout()
        CType(Me.Guna2CirclePictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.設備新增.SuspendLayout()
        Me.Guna2Panel17.SuspendLayout()
        Me.Guna2Panel19.SuspendLayout()
        Me.訂閱刪除.SuspendLayout()
        Me.Guna2Panel18.SuspendLayout()
        CType(Me.Guna2CirclePictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 26
        Me.Guna2Elipse1.TargetControl = Me
        '
        'pnActionHome
        '
        Me.pnActionHome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnActionHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pnActionHome.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.pnActionHome.BorderRadius = 16
        Me.pnActionHome.BorderThickness = 1
        Me.pnActionHome.Controls.Add(Me.Guna2Panel2)
        Me.pnActionHome.Controls.Add(Me.TabControlExt_ActionCenter)
        Me.pnActionHome.Controls.Add(Me.ProgressBar)
        Me.pnActionHome.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.pnActionHome, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnActionHome.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pnActionHome.Location = New System.Drawing.Point(0, 0)
        Me.pnActionHome.Name = "pnActionHome"
        Me.pnActionHome.ShadowDecoration.Parent = Me.pnActionHome
        Me.pnActionHome.Size = New System.Drawing.Size(385, 443)
        Me.pnActionHome.TabIndex = 11216
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.BorderRadius = 16
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel2.Location = New System.Drawing.Point(326, 3)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.ShadowDecoration.Parent = Me.Guna2Panel2
        Me.Guna2Panel2.Size = New System.Drawing.Size(53, 4)
        Me.Guna2Panel2.TabIndex = 818
        '
        'TabControlExt_ActionCenter
        '
        Me.TabControlExt_ActionCenter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlExt_ActionCenter.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.Controls.Add(Me.策略新增)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.策略刪除)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.策略編輯)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.策略解除)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.群組建立)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.群組加入)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.群組刪除)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.開始監控)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.關閉系統)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.還原備份)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.模組編輯)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.群組更新)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.日誌上傳)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.問題回報)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.軟體更新)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.權限過期)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備未連)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備使用)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備刪除)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備上限)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.免責聲明)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.績效刪除)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備登出)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.關閉監控)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.設備新增)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.訂閱刪除)
        Me.Guna2Transition1.SetDecoration(Me.TabControlExt_ActionCenter, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControlExt_ActionCenter.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControlExt_ActionCenter.IsShowCloseBtn = False
        Me.TabControlExt_ActionCenter.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControlExt_ActionCenter.Location = New System.Drawing.Point(4, 4)
        Me.TabControlExt_ActionCenter.Name = "TabControlExt_ActionCenter"
        Me.TabControlExt_ActionCenter.Padding = New System.Drawing.Point(1, 1)
        Me.TabControlExt_ActionCenter.SelectedIndex = 0
        Me.TabControlExt_ActionCenter.Size = New System.Drawing.Size(375, 434)
        Me.TabControlExt_ActionCenter.TabIndex = 1
        Me.TabControlExt_ActionCenter.UncloseTabIndexs = Nothing
        '
        '策略新增
        '
        Me.策略新增.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.策略新增.Controls.Add(Me.Guna2Panel48)
        Me.Guna2Transition1.SetDecoration(Me.策略新增, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.策略新增.Location = New System.Drawing.Point(4, 5)
        Me.策略新增.Margin = New System.Windows.Forms.Padding(0)
        Me.策略新增.Name = "策略新增"
        Me.策略新增.Size = New System.Drawing.Size(367, 425)
        Me.策略新增.TabIndex = 6
        '
        'Guna2Panel48
        '
        Me.Guna2Panel48.BorderRadius = 12
        Me.Guna2Panel48.Controls.Add(Me.LabProgress_AddStrategy)
        Me.Guna2Panel48.Controls.Add(Me.picProgress_AddStrategy)
        Me.Guna2Panel48.Controls.Add(Me.Btn_Add_Strategy_Cancel)
        Me.Guna2Panel48.Controls.Add(Me.Btn_Add_Strategy_OK)
        Me.Guna2Panel48.Controls.Add(Me.Lab_Add_Strategy)
        Me.Guna2Panel48.Controls.Add(Me.Guna2CirclePictureBox20)
        Me.Guna2Panel48.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel48, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel48.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel48.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel48.Name = "Guna2Panel48"
        Me.Guna2Panel48.ShadowDecoration.Parent = Me.Guna2Panel48
        Me.Guna2Panel48.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel48.TabIndex = 11218
        '
        'LabProgress_AddStrategy
        '
        Me.LabProgress_AddStrategy.AutoSize = False
        Me.LabProgress_AddStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.LabProgress_AddStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.LabProgress_AddStrategy.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabProgress_AddStrategy.ForeColor = System.Drawing.Color.White
        Me.LabProgress_AddStrategy.Location = New System.Drawing.Point(41, 100)
        Me.LabProgress_AddStrategy.Name = "LabProgress_AddStrategy"
        Me.LabProgress_AddStrategy.Size = New System.Drawing.Size(52, 27)
        Me.LabProgress_AddStrategy.TabIndex = 11358
        Me.LabProgress_AddStrategy.Text = "100%"
        Me.LabProgress_AddStrategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.LabProgress_AddStrategy.Visible = False
        '
        'picProgress_AddStrategy
        '
        Me.picProgress_AddStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.picProgress_AddStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.picProgress_AddStrategy.Image = CType(resources.GetObject("picProgress_AddStrategy.Image"), System.Drawing.Image)
        Me.picProgress_AddStrategy.Location = New System.Drawing.Point(19, 64)
        Me.picProgress_AddStrategy.Name = "picProgress_AddStrategy"
        Me.picProgress_AddStrategy.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.picProgress_AddStrategy.ShadowDecoration.Parent = Me.picProgress_AddStrategy
        Me.picProgress_AddStrategy.Size = New System.Drawing.Size(96, 96)
        Me.picProgress_AddStrategy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picProgress_AddStrategy.TabIndex = 11357
        Me.picProgress_AddStrategy.TabStop = False
        Me.picProgress_AddStrategy.UseTransparentBackground = True
        Me.picProgress_AddStrategy.Visible = False
        '
        'Btn_Add_Strategy_Cancel
        '
        Me.Btn_Add_Strategy_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Strategy_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Strategy_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Add_Strategy_Cancel.BorderRadius = 6
        Me.Btn_Add_Strategy_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Strategy_Cancel.CheckedState.Parent = Me.Btn_Add_Strategy_Cancel
        Me.Btn_Add_Strategy_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Strategy_Cancel.CustomImages.Parent = Me.Btn_Add_Strategy_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Strategy_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Strategy_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Strategy_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Strategy_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Strategy_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Strategy_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Strategy_Cancel.HoverState.Parent = Me.Btn_Add_Strategy_Cancel
        Me.Btn_Add_Strategy_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Add_Strategy_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Add_Strategy_Cancel.Name = "Btn_Add_Strategy_Cancel"
        Me.Btn_Add_Strategy_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Strategy_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_Strategy_Cancel.ShadowDecoration.Parent = Me.Btn_Add_Strategy_Cancel
        Me.Btn_Add_Strategy_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Add_Strategy_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_Strategy_Cancel.TabIndex = 817
        Me.Btn_Add_Strategy_Cancel.Text = "取消"
        '
        'Btn_Add_Strategy_OK
        '
        Me.Btn_Add_Strategy_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Strategy_OK.Animated = True
        Me.Btn_Add_Strategy_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Strategy_OK.BorderRadius = 6
        Me.Btn_Add_Strategy_OK.CheckedState.Image = CType(resources.GetObject("Btn_Add_Strategy_OK.CheckedState.Image"), System.Drawing.Image)
        Me.Btn_Add_Strategy_OK.CheckedState.Parent = Me.Btn_Add_Strategy_OK
        Me.Btn_Add_Strategy_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Strategy_OK.CustomImages.Parent = Me.Btn_Add_Strategy_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Strategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Strategy_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Strategy_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Strategy_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Strategy_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Add_Strategy_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Strategy_OK.HoverState.Parent = Me.Btn_Add_Strategy_OK
        Me.Btn_Add_Strategy_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Add_Strategy_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Add_Strategy_OK.Name = "Btn_Add_Strategy_OK"
        Me.Btn_Add_Strategy_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_Strategy_OK.ShadowDecoration.Enabled = True
        Me.Btn_Add_Strategy_OK.ShadowDecoration.Parent = Me.Btn_Add_Strategy_OK
        Me.Btn_Add_Strategy_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Add_Strategy_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_Strategy_OK.TabIndex = 816
        Me.Btn_Add_Strategy_OK.Text = "確定"
        '
        'Lab_Add_Strategy
        '
        Me.Lab_Add_Strategy.AutoSize = False
        Me.Lab_Add_Strategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Add_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Add_Strategy.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Add_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Add_Strategy.IsSelectionEnabled = False
        Me.Lab_Add_Strategy.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Add_Strategy.Name = "Lab_Add_Strategy"
        Me.Lab_Add_Strategy.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Add_Strategy.TabIndex = 7
        Me.Lab_Add_Strategy.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "新增到策略清單進行監控<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定加入?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Add_Strategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox20
        '
        Me.Guna2CirclePictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox20.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox20.Image = CType(resources.GetObject("Guna2CirclePictureBox20.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox20.Location = New System.Drawing.Point(136, 62)
        Me.Guna2CirclePictureBox20.Name = "Guna2CirclePictureBox20"
        Me.Guna2CirclePictureBox20.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox20.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox20.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox20.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox20.ShadowDecoration.Parent = Me.Guna2CirclePictureBox20
        Me.Guna2CirclePictureBox20.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox20.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox20.TabIndex = 6
        Me.Guna2CirclePictureBox20.TabStop = False
        '
        '策略刪除
        '
        Me.策略刪除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.策略刪除.Controls.Add(Me.Guna2Panel40)
        Me.Guna2Transition1.SetDecoration(Me.策略刪除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.策略刪除.Location = New System.Drawing.Point(4, 5)
        Me.策略刪除.Margin = New System.Windows.Forms.Padding(0)
        Me.策略刪除.Name = "策略刪除"
        Me.策略刪除.Size = New System.Drawing.Size(367, 425)
        Me.策略刪除.TabIndex = 0
        '
        'Guna2Panel40
        '
        Me.Guna2Panel40.BorderRadius = 12
        Me.Guna2Panel40.Controls.Add(Me.CheckBox_DelTXT)
        Me.Guna2Panel40.Controls.Add(Me.LabProgress_DelStrategy)
        Me.Guna2Panel40.Controls.Add(Me.picProgress_DelStrategy)
        Me.Guna2Panel40.Controls.Add(Me.Btn_Del_Strategy_Cancel)
        Me.Guna2Panel40.Controls.Add(Me.Btn_Del_Strategy_OK)
        Me.Guna2Panel40.Controls.Add(Me.Lab_Del_Strategy)
        Me.Guna2Panel40.Controls.Add(Me.Guna2CirclePictureBox7)
        Me.Guna2Panel40.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel40.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel40.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel40.Name = "Guna2Panel40"
        Me.Guna2Panel40.ShadowDecoration.Parent = Me.Guna2Panel40
        Me.Guna2Panel40.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel40.TabIndex = 11213
        '
        'LabProgress_DelStrategy
        '
        Me.LabProgress_DelStrategy.AutoSize = False
        Me.LabProgress_DelStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.LabProgress_DelStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.LabProgress_DelStrategy.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabProgress_DelStrategy.ForeColor = System.Drawing.Color.White
        Me.LabProgress_DelStrategy.Location = New System.Drawing.Point(36, 98)
        Me.LabProgress_DelStrategy.Name = "LabProgress_DelStrategy"
        Me.LabProgress_DelStrategy.Size = New System.Drawing.Size(52, 27)
        Me.LabProgress_DelStrategy.TabIndex = 11360
        Me.LabProgress_DelStrategy.Text = "100%"
        Me.LabProgress_DelStrategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.LabProgress_DelStrategy.Visible = False
        '
        'picProgress_DelStrategy
        '
        Me.picProgress_DelStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.picProgress_DelStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.picProgress_DelStrategy.Image = CType(resources.GetObject("picProgress_DelStrategy.Image"), System.Drawing.Image)
        Me.picProgress_DelStrategy.Location = New System.Drawing.Point(14, 62)
        Me.picProgress_DelStrategy.Name = "picProgress_DelStrategy"
        Me.picProgress_DelStrategy.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.picProgress_DelStrategy.ShadowDecoration.Parent = Me.picProgress_DelStrategy
        Me.picProgress_DelStrategy.Size = New System.Drawing.Size(96, 96)
        Me.picProgress_DelStrategy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picProgress_DelStrategy.TabIndex = 11359
        Me.picProgress_DelStrategy.TabStop = False
        Me.picProgress_DelStrategy.UseTransparentBackground = True
        Me.picProgress_DelStrategy.Visible = False
        '
        'Btn_Del_Strategy_Cancel
        '
        Me.Btn_Del_Strategy_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Strategy_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Strategy_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.BorderRadius = 6
        Me.Btn_Del_Strategy_Cancel.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Strategy_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.CheckedState.Parent = Me.Btn_Del_Strategy_Cancel
        Me.Btn_Del_Strategy_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Strategy_Cancel.CustomImages.Parent = Me.Btn_Del_Strategy_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Strategy_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Strategy_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Strategy_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Strategy_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Strategy_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.HoverState.Parent = Me.Btn_Del_Strategy_Cancel
        Me.Btn_Del_Strategy_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Strategy_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Del_Strategy_Cancel.Name = "Btn_Del_Strategy_Cancel"
        Me.Btn_Del_Strategy_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Strategy_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Strategy_Cancel.ShadowDecoration.Parent = Me.Btn_Del_Strategy_Cancel
        Me.Btn_Del_Strategy_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Strategy_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Strategy_Cancel.TabIndex = 817
        Me.Btn_Del_Strategy_Cancel.Text = "取消"
        '
        'Btn_Del_Strategy_OK
        '
        Me.Btn_Del_Strategy_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Strategy_OK.Animated = True
        Me.Btn_Del_Strategy_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Strategy_OK.BorderRadius = 6
        Me.Btn_Del_Strategy_OK.CheckedState.Parent = Me.Btn_Del_Strategy_OK
        Me.Btn_Del_Strategy_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Strategy_OK.CustomImages.Parent = Me.Btn_Del_Strategy_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Strategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Strategy_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Strategy_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Strategy_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Strategy_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Del_Strategy_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Strategy_OK.HoverState.Parent = Me.Btn_Del_Strategy_OK
        Me.Btn_Del_Strategy_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Strategy_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Del_Strategy_OK.Name = "Btn_Del_Strategy_OK"
        Me.Btn_Del_Strategy_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Strategy_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_Strategy_OK.ShadowDecoration.Parent = Me.Btn_Del_Strategy_OK
        Me.Btn_Del_Strategy_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Strategy_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Strategy_OK.TabIndex = 816
        Me.Btn_Del_Strategy_OK.Text = "確定"
        '
        'Lab_Del_Strategy
        '
        Me.Lab_Del_Strategy.AutoSize = False
        Me.Lab_Del_Strategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Strategy.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Del_Strategy.IsSelectionEnabled = False
        Me.Lab_Del_Strategy.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Strategy.Name = "Lab_Del_Strategy"
        Me.Lab_Del_Strategy.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Strategy.TabIndex = 7
        Me.Lab_Del_Strategy.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "刪除策略清單中的策略可能會改變群組持倉口數<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除" & _
    "?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_Strategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox7
        '
        Me.Guna2CirclePictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox7.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox7.Image = CType(resources.GetObject("Guna2CirclePictureBox7.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox7.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox7.Name = "Guna2CirclePictureBox7"
        Me.Guna2CirclePictureBox7.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox7.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox7.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox7.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox7.ShadowDecoration.Parent = Me.Guna2CirclePictureBox7
        Me.Guna2CirclePictureBox7.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox7.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox7.TabIndex = 6
        Me.Guna2CirclePictureBox7.TabStop = False
        '
        '策略編輯
        '
        Me.策略編輯.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.策略編輯.Controls.Add(Me.Guna2Panel42)
        Me.Guna2Transition1.SetDecoration(Me.策略編輯, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.策略編輯.Location = New System.Drawing.Point(4, 5)
        Me.策略編輯.Margin = New System.Windows.Forms.Padding(0)
        Me.策略編輯.Name = "策略編輯"
        Me.策略編輯.Size = New System.Drawing.Size(367, 425)
        Me.策略編輯.TabIndex = 1
        '
        'Guna2Panel42
        '
        Me.Guna2Panel42.BorderRadius = 12
        Me.Guna2Panel42.Controls.Add(Me.Btn_Edit_Strategy_Cancel)
        Me.Guna2Panel42.Controls.Add(Me.Btn_Edit_Strategy_OK)
        Me.Guna2Panel42.Controls.Add(Me.Lab_Edit_Strategy)
        Me.Guna2Panel42.Controls.Add(Me.Guna2CirclePictureBox8)
        Me.Guna2Panel42.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel42, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel42.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel42.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel42.Name = "Guna2Panel42"
        Me.Guna2Panel42.ShadowDecoration.Parent = Me.Guna2Panel42
        Me.Guna2Panel42.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel42.TabIndex = 11214
        '
        'Btn_Edit_Strategy_Cancel
        '
        Me.Btn_Edit_Strategy_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Edit_Strategy_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Edit_Strategy_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.BorderRadius = 6
        Me.Btn_Edit_Strategy_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
