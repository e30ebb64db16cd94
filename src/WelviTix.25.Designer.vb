Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.Label6.Text = "Order System"
        Me.Page_Version.Controls.Add(Me.Btn_OnlineUpdate)
        Me.Page_Version.Controls.Add(Me.Btn_Versino_New)
        Me.Page_Version.Controls.Add(Me.TB_Version_Msg)
        Me.Page_Version.Controls.Add(Me.Lab_Ver_Day)
        Me.Page_Version.Controls.Add(Me.Guna2Separator8)
        Me.Page_Version.Controls.Add(Me.Guna2HtmlLabel32)
        Me.Page_Version.Controls.Add(Me.Label5)
        Me.Guna2Transition2.SetDecoration(Me.Page_Version, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Version, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Version.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Page_Version.Location = New System.Drawing.Point(4, 5)
        Me.Page_Version.Name = "Page_Version"
        Me.Page_Version.Padding = New System.Windows.Forms.Padding(3)
        Me.Page_Version.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Version.TabIndex = 10
        Me.Btn_OnlineUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate.BorderRadius = 6
        Me.Btn_OnlineUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_OnlineUpdate, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_OnlineUpdate.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_OnlineUpdate.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_OnlineUpdate.ForeColor = System.Drawing.Color.White
        Me.Btn_OnlineUpdate.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_OnlineUpdate.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_OnlineUpdate.Image = CType(resources.GetObject("Btn_OnlineUpdate.Image"), System.Drawing.Image)
        Me.Btn_OnlineUpdate.Location = New System.Drawing.Point(1521, 23)
        Me.Btn_OnlineUpdate.Name = "Btn_OnlineUpdate"
        Me.Btn_OnlineUpdate.ShadowDecoration.BorderRadius = 11
        Me.Btn_OnlineUpdate.ShadowDecoration.Enabled = True
        Me.Btn_OnlineUpdate.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_OnlineUpdate.Size = New System.Drawing.Size(103, 32)
        Me.Btn_OnlineUpdate.TabIndex = 821
        Me.Btn_OnlineUpdate.Text = "線上更新"
        Me.Btn_Versino_New.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Versino_New.BorderRadius = 6
        Me.Guna2Transition2.SetDecoration(Me.Btn_Versino_New, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Versino_New, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Versino_New.FillColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Versino_New.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Versino_New.ForeColor = System.Drawing.Color.Black
        Me.Btn_Versino_New.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Versino_New.Location = New System.Drawing.Point(30, 98)
        Me.Btn_Versino_New.Name = "Btn_Versino_New"
        Me.Btn_Versino_New.PressedColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Versino_New.Size = New System.Drawing.Size(120, 38)
        Me.Btn_Versino_New.TabIndex = 40
        Me.Btn_Versino_New.Text = "v4.0.17"
        Me.TB_Version_Msg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_Version_Msg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Version_Msg.BorderRadius = 9
        Me.TB_Version_Msg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_Version_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_Version_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_Version_Msg.DefaultText = ""
        Me.TB_Version_Msg.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_Version_Msg.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_Version_Msg.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Version_Msg.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Version_Msg.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Version_Msg.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Version_Msg.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Version_Msg.ForeColor = System.Drawing.Color.LightGray
        Me.TB_Version_Msg.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Version_Msg.Location = New System.Drawing.Point(30, 150)
        Me.TB_Version_Msg.Multiline = True
        Me.TB_Version_Msg.Name = "TB_Version_Msg"
        Me.TB_Version_Msg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_Version_Msg.PlaceholderText = ""
        Me.TB_Version_Msg.ReadOnly = True
        Me.TB_Version_Msg.SelectedText = ""
        Me.TB_Version_Msg.Size = New System.Drawing.Size(1594, 785)
        Me.TB_Version_Msg.TabIndex = 41
        Me.Lab_Ver_Day.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Ver_Day, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Ver_Day, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Ver_Day.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Ver_Day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_Ver_Day.IsSelectionEnabled = False
        Me.Lab_Ver_Day.Location = New System.Drawing.Point(160, 108)
        Me.Lab_Ver_Day.Name = "Lab_Ver_Day"
        Me.Lab_Ver_Day.Size = New System.Drawing.Size(73, 19)
        Me.Lab_Ver_Day.TabIndex = 39
        Me.Lab_Ver_Day.Text = "2022/06/10"
        Me.Guna2Separator8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator8.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator8.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator8.Name = "Guna2Separator8"
        Me.Guna2Separator8.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator8.TabIndex = 38
        Me.Guna2HtmlLabel32.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel32.IsSelectionEnabled = False
        Me.Guna2HtmlLabel32.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel32.Name = "Guna2HtmlLabel32"
        Me.Guna2HtmlLabel32.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel32.TabIndex = 37
        Me.Guna2HtmlLabel32.Text = "版本資訊"
        Me.Label5.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(24, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 31)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "版本"
        Me.Page_GroupST.Controls.Add(Me.Btn_Group_Update)
        Me.Page_GroupST.Controls.Add(Me.Tab_Group)
        Me.Page_GroupST.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Page_GroupST.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Page_GroupST.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Page_GroupST.Controls.Add(Me.Guna2Separator4)
        Me.Page_GroupST.Controls.Add(Me.Label4)
        Me.Guna2Transition2.SetDecoration(Me.Page_GroupST, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_GroupST, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_GroupST.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Page_GroupST.Location = New System.Drawing.Point(4, 5)
        Me.Page_GroupST.Name = "Page_GroupST"
        Me.Page_GroupST.Padding = New System.Windows.Forms.Padding(3)
        Me.Page_GroupST.Size = New System.Drawing.Size(1656, 960)
        Me.Page_GroupST.TabIndex = 2
        Me.Btn_Group_Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Group_Update.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Group_Update.BorderRadius = 6
        Me.Btn_Group_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Group_Update, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Group_Update, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Group_Update.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Group_Update.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Group_Update.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Group_Update.ForeColor = System.Drawing.Color.White
        Me.Btn_Group_Update.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Group_Update.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Group_Update.Image = CType(resources.GetObject("Btn_Group_Update.Image"), System.Drawing.Image)
        Me.Btn_Group_Update.Location = New System.Drawing.Point(1521, 23)
        Me.Btn_Group_Update.Name = "Btn_Group_Update"
        Me.Btn_Group_Update.ShadowDecoration.BorderRadius = 11
        Me.Btn_Group_Update.ShadowDecoration.Enabled = True
        Me.Btn_Group_Update.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Group_Update.Size = New System.Drawing.Size(103, 32)
        Me.Btn_Group_Update.TabIndex = 734
        Me.Btn_Group_Update.Text = "群組更新"
        Me.Tab_Group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tab_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.Controls.Add(Me.TabPage_GP1)
        Me.Tab_Group.Controls.Add(Me.TabPage_GP2)
        Me.Guna2Transition2.SetDecoration(Me.Tab_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Tab_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Tab_Group.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Tab_Group.IsShowCloseBtn = False
        Me.Tab_Group.ItemSize = New System.Drawing.Size(0, 1)
        Me.Tab_Group.Location = New System.Drawing.Point(23, 92)
        Me.Tab_Group.Name = "Tab_Group"
        Me.Tab_Group.SelectedIndex = 0
        Me.Tab_Group.Size = New System.Drawing.Size(1614, 862)
        Me.Tab_Group.TabIndex = 35
        Me.Tab_Group.UncloseTabIndexs = Nothing
        Me.TabPage_GP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TabPage_GP1.Controls.Add(Me.Guna2GroupBox3)
        Me.Guna2Transition2.SetDecoration(Me.TabPage_GP1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TabPage_GP1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabPage_GP1.Location = New System.Drawing.Point(4, 5)
        Me.TabPage_GP1.Name = "TabPage_GP1"
        Me.TabPage_GP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_GP1.Size = New System.Drawing.Size(1606, 853)
        Me.TabPage_GP1.TabIndex = 0
        Me.Guna2GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox3.BorderRadius = 9
        Me.Guna2GroupBox3.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2GroupBox3.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2GroupBox3.Controls.Add(Me.Guna2Panel10)
        Me.Guna2GroupBox3.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2GroupBox3.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox3.CustomBorderThickness = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2GroupBox3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GroupBox3.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.Guna2GroupBox3.Name = "Guna2GroupBox3"
        Me.Guna2GroupBox3.ShadowDecoration.BorderRadius = 14
        Me.Guna2GroupBox3.ShadowDecoration.Depth = 3
        Me.Guna2GroupBox3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 10, 10)
        Me.Guna2GroupBox3.Size = New System.Drawing.Size(1600, 847)
        Me.Guna2GroupBox3.TabIndex = 0
        Me.Guna2HtmlLabel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel12.AutoSize = False
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(3, 330)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(1594, 23)
        Me.Guna2HtmlLabel12.TabIndex = 3
        Me.Guna2HtmlLabel12.Text = "尚未建立群組"
        Me.Guna2HtmlLabel12.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel11.AutoSize = False
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(3, 360)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(1594, 20)
        Me.Guna2HtmlLabel11.TabIndex = 2
        Me.Guna2HtmlLabel11.Text = "請至策略清單勾選策略後建立群組"
        Me.Guna2HtmlLabel11.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Guna2Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2Panel10.BorderRadius = 9
        Me.Guna2Panel10.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel10.BorderThickness = 3
        Me.Guna2Panel10.Controls.Add(Me.Btn_AddGroupList)
        Me.Guna2Panel10.CustomBorderThickness = New System.Windows.Forms.Padding(3)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel10.Location = New System.Drawing.Point(740, 400)
        Me.Guna2Panel10.Name = "Guna2Panel10"
        Me.Guna2Panel10.Size = New System.Drawing.Size(120, 120)
        Me.Guna2Panel10.TabIndex = 1
        Me.Btn_AddGroupList.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AddGroupList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_AddGroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_AddGroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_AddGroupList.FillColor = System.Drawing.Color.Transparent
        Me.Btn_AddGroupList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_AddGroupList.ForeColor = System.Drawing.Color.White
        Me.Btn_AddGroupList.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_AddGroupList.Image = CType(resources.GetObject("Btn_AddGroupList.Image"), System.Drawing.Image)
        Me.Btn_AddGroupList.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_AddGroupList.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_AddGroupList.Location = New System.Drawing.Point(39, 39)
        Me.Btn_AddGroupList.Name = "Btn_AddGroupList"
        Me.Btn_AddGroupList.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_AddGroupList.Size = New System.Drawing.Size(42, 42)
        Me.Btn_AddGroupList.TabIndex = 0
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_AddGroupList, "前往策略清單")
        Me.Guna2HtmlLabel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel13.AutoSize = False
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(3, 530)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(1594, 23)
        Me.Guna2HtmlLabel13.TabIndex = 0
        Me.Guna2HtmlLabel13.Text = "建立群組"
        Me.Guna2HtmlLabel13.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.TabPage_GP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TabPage_GP2.Controls.Add(Me.pnGroup_Fill)
        Me.TabPage_GP2.Controls.Add(Me.pnGroup_Top)
        Me.Guna2Transition2.SetDecoration(Me.TabPage_GP2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TabPage_GP2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabPage_GP2.Location = New System.Drawing.Point(4, 5)
        Me.TabPage_GP2.Name = "TabPage_GP2"
        Me.TabPage_GP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_GP2.Size = New System.Drawing.Size(1606, 853)
        Me.TabPage_GP2.TabIndex = 1
        Me.pnGroup_Fill.Controls.Add(Me.Guna2GroupBox_GroupList)
        Me.Guna2Transition2.SetDecoration(Me.pnGroup_Fill, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnGroup_Fill, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnGroup_Fill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnGroup_Fill.Location = New System.Drawing.Point(3, 209)
        Me.pnGroup_Fill.Name = "pnGroup_Fill"
        Me.pnGroup_Fill.Size = New System.Drawing.Size(1600, 641)
        Me.pnGroup_Fill.TabIndex = 1
        Me.Guna2GroupBox_GroupList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2GroupBox_GroupList.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox_GroupList.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_GroupList.BorderRadius = 9
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Guna2HScrollBar_GroupList)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Btn_Group_Filter)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Guna2VScrollBar_GroupList)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Btn_Group_SelectAll)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.DataGridView_Group)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Lab_Group_SelectQty)
        Me.Guna2GroupBox_GroupList.Controls.Add(Me.Guna2ResizeBox2)
        Me.Guna2GroupBox_GroupList.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_GroupList.CustomBorderThickness = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2GroupBox_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox_GroupList.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox_GroupList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox_GroupList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2GroupBox_GroupList.Location = New System.Drawing.Point(0, 6)
        Me.Guna2GroupBox_GroupList.Name = "Guna2GroupBox_GroupList"
        Me.Guna2GroupBox_GroupList.ShadowDecoration.BorderRadius = 14
        Me.Guna2GroupBox_GroupList.ShadowDecoration.Depth = 3
        Me.Guna2GroupBox_GroupList.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 10, 10)
        Me.Guna2GroupBox_GroupList.Size = New System.Drawing.Size(1594, 626)
        Me.Guna2GroupBox_GroupList.TabIndex = 10
        Me.Guna2HScrollBar_GroupList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HScrollBar_GroupList.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_GroupList.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HScrollBar_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_GroupList.FillColor = System.Drawing.Color.Transparent
        Me.Guna2HScrollBar_GroupList.HighlightOnWheel = True
        Me.Guna2HScrollBar_GroupList.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HScrollBar_GroupList.InUpdate = False
        Me.Guna2HScrollBar_GroupList.LargeChange = 10
        Me.Guna2HScrollBar_GroupList.Location = New System.Drawing.Point(3, 611)
        Me.Guna2HScrollBar_GroupList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2HScrollBar_GroupList.Name = "Guna2HScrollBar_GroupList"
        Me.Guna2HScrollBar_GroupList.ScrollbarSize = 17
        Me.Guna2HScrollBar_GroupList.Size = New System.Drawing.Size(1567, 17)
        Me.Guna2HScrollBar_GroupList.TabIndex = 14
        Me.Guna2HScrollBar_GroupList.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_GroupList.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Btn_Group_Filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Group_Filter.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Group_Filter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Group_Filter, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Group_Filter, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Group_Filter.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Group_Filter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Group_Filter.ForeColor = System.Drawing.Color.White
        Me.Btn_Group_Filter.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Group_Filter.Image = CType(resources.GetObject("Btn_Group_Filter.Image"), System.Drawing.Image)
        Me.Btn_Group_Filter.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Group_Filter.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Group_Filter.Location = New System.Drawing.Point(1532, 10)
        Me.Btn_Group_Filter.Name = "Btn_Group_Filter"
        Me.Btn_Group_Filter.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Group_Filter.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Group_Filter.TabIndex = 11
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Group_Filter, "排序")
        Me.Guna2VScrollBar_GroupList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar_GroupList.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_GroupList.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_GroupList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_GroupList.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_GroupList.HighlightOnWheel = True
        Me.Guna2VScrollBar_GroupList.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_GroupList.InUpdate = False
        Me.Guna2VScrollBar_GroupList.LargeChange = 10
        Me.Guna2VScrollBar_GroupList.Location = New System.Drawing.Point(1569, 104)
        Me.Guna2VScrollBar_GroupList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_GroupList.Name = "Guna2VScrollBar_GroupList"
        Me.Guna2VScrollBar_GroupList.ScrollbarSize = 18
        Me.Guna2VScrollBar_GroupList.Size = New System.Drawing.Size(18, 524)
        Me.Guna2VScrollBar_GroupList.TabIndex = 13
        Me.Guna2VScrollBar_GroupList.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_GroupList.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_GroupList.Value = 50
        Me.Btn_Group_SelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Group_SelectAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Group_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Group_SelectAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Group_SelectAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Group_SelectAll.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Group_SelectAll.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Group_SelectAll.ForeColor = System.Drawing.Color.White
        Me.Btn_Group_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Group_SelectAll.Image = CType(resources.GetObject("Btn_Group_SelectAll.Image"), System.Drawing.Image)
        Me.Btn_Group_SelectAll.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Group_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Group_SelectAll.Location = New System.Drawing.Point(6, 68)
        Me.Btn_Group_SelectAll.Name = "Btn_Group_SelectAll"
        Me.Btn_Group_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Group_SelectAll.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Group_SelectAll.TabIndex = 15
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Group_SelectAll, "全部選取")
        Me.DataGridView_Group.AllowUserToAddRows = False
        Me.DataGridView_Group.AllowUserToDeleteRows = False
        Me.DataGridView_Group.AllowUserToResizeRows = False
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.White
        Me.DataGridView_Group.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView_Group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Group.AutoGenerateColumns = False
        Me.DataGridView_Group.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Group.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridView_Group.ColumnHeadersHeight = 40
        Me.DataGridView_Group.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn1, Me.Column20, Me.Column21, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.Column22, Me.Column36, Me.Column45, Me.Column23, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn10, Me.Column24, Me.Column60, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.Column38, Me.Column37, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn16, Me.Column39, Me.Column42, Me.Column43, Me.Column44, Me.DataGridViewTextBoxColumn25, Me.Column40, Me.Column41, Me.Column47, Me.Column25, Me.Column32, Me.Column34, Me.Column35, Me.Column52, Me.Column53})
        Me.DataGridView_Group.DataSource = Me.BindingSource_Group
        Me.Guna2Transition2.SetDecoration(Me.DataGridView_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Group.DefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView_Group.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Group.Location = New System.Drawing.Point(0, 70)
        Me.DataGridView_Group.Name = "DataGridView_Group"
        Me.DataGridView_Group.ReadOnly = True
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle104.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle104.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle104.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle104.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Group.RowHeadersDefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridView_Group.RowHeadersVisible = False
        DataGridViewCellStyle105.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_Group.RowsDefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridView_Group.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Group.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Group.RowTemplate.Height = 36
        Me.DataGridView_Group.Size = New System.Drawing.Size(1591, 551)
        Me.DataGridView_Group.TabIndex = 0
        Me.DataGridView_Group.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_Group.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Group.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Group.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Group.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Group.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Group.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Group.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Group.ThemeStyle.ReadOnly = True
        Me.DataGridView_Group.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Group.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Group.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Group.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.LightGray
        Me.DataGridView_Group.ThemeStyle.RowsStyle.Height = 36
        Me.DataGridView_Group.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Group.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.DataGridViewImageColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn2.DataPropertyName = "選取Img"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle106.NullValue = resources.GetObject("DataGridViewCellStyle106.NullValue")
        Me.DataGridViewImageColumn2.DefaultCellStyle = DataGridViewCellStyle106
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.MinimumWidth = 40
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.Width = 40
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "選取"
        Me.DataGridViewTextBoxColumn1.HeaderText = "選取"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.Column20.DataPropertyName = "群組"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle107
        Me.Column20.HeaderText = "群組"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column21.DataPropertyName = "模組"
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle108
        Me.Column21.HeaderText = "模組"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "商品"
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridViewTextBoxColumn2.HeaderText = "商品"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "策略"
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridViewTextBoxColumn4.HeaderText = "策略"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "群組策略數量"
        Me.Column22.DataPropertyName = "上架"
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle111
        Me.Column22.HeaderText = "上架"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column36.DataPropertyName = "下架"
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle112
        Me.Column36.HeaderText = "下架"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column45.DataPropertyName = "停用"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column45.DefaultCellStyle = DataGridViewCellStyle113
        Me.Column45.HeaderText = "停用"
        Me.Column45.Name = "Column45"
        Me.Column45.ReadOnly = True
        Me.Column23.DataPropertyName = "反向"
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle114
        Me.Column23.HeaderText = "反向"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Max"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridViewTextBoxColumn5.HeaderText = "Max"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "最大持有契約數量"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "名次"
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle116
        Me.DataGridViewTextBoxColumn15.HeaderText = "名次"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "口數"
        DataGridViewCellStyle117.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle117
        Me.DataGridViewTextBoxColumn10.HeaderText = "總口數"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.Column24.DataPropertyName = "部位exp"
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle118.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle118
        Me.Column24.HeaderText = "下單口數"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column60.DataPropertyName = "損益"
        Me.Column60.HeaderText = "損益"
        Me.Column60.Name = "Column60"
        Me.Column60.ReadOnly = True
        Me.Column60.Visible = False
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "淨利"
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle119
        Me.DataGridViewTextBoxColumn14.HeaderText = "淨利"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "回檔"
        Me.DataGridViewTextBoxColumn3.HeaderText = "回檔"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "報價"
        Me.DataGridViewTextBoxColumn21.HeaderText = "報價"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "均價"
        Me.DataGridViewTextBoxColumn22.HeaderText = "均價"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.Column38.DataPropertyName = "回檔exp"
        Me.Column38.HeaderText = "回檔exp"
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        Me.Column38.Visible = False
        Me.Column37.DataPropertyName = "損益exp"
        Me.Column37.HeaderText = "損益exp"
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        Me.Column37.Visible = False
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "績效權重"
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle120
        Me.DataGridViewTextBoxColumn9.HeaderText = "績效權重"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "損益權重"
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle121
        Me.DataGridViewTextBoxColumn13.HeaderText = "損益權重"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "海龜權重"
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle122
        Me.DataGridViewTextBoxColumn12.HeaderText = "海龜權重"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "績效開關"
        Me.DataGridViewTextBoxColumn17.HeaderText = "績效開關"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "損益開關"
        Me.DataGridViewTextBoxColumn18.HeaderText = "損益開關"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "海龜開關"
        Me.DataGridViewTextBoxColumn20.HeaderText = "海龜開關"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "排序項目"
        Me.DataGridViewTextBoxColumn23.HeaderText = "排序項目"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "排序方式"
        Me.DataGridViewTextBoxColumn24.HeaderText = "排序方式"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "名次更新間隔"
        Me.DataGridViewTextBoxColumn16.HeaderText = "名次更新間隔"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.Column39.DataPropertyName = "物件順序"
        Me.Column39.HeaderText = "物件順序"
        Me.Column39.Name = "Column39"
        Me.Column39.ReadOnly = True
        Me.Column39.Visible = False
        Me.Column42.DataPropertyName = "時段開關1"
        Me.Column42.HeaderText = "時段開關1"
        Me.Column42.Name = "Column42"
        Me.Column42.ReadOnly = True
        Me.Column42.Visible = False
        Me.Column43.DataPropertyName = "時段開關2"
        Me.Column43.HeaderText = "時段開關2"
        Me.Column43.Name = "Column43"
        Me.Column43.ReadOnly = True
        Me.Column43.Visible = False
        Me.Column44.DataPropertyName = "時段開關3"
        Me.Column44.HeaderText = "時段開關3"
        Me.Column44.Name = "Column44"
        Me.Column44.ReadOnly = True
        Me.Column44.Visible = False
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "交易時段1"
        Me.DataGridViewTextBoxColumn25.HeaderText = "交易時段1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.Column40.DataPropertyName = "交易時段2"
        Me.Column40.HeaderText = "交易時段2"
        Me.Column40.Name = "Column40"
        Me.Column40.ReadOnly = True
        Me.Column40.Visible = False
        Me.Column41.DataPropertyName = "交易時段3"
        Me.Column41.HeaderText = "交易時段3"
        Me.Column41.Name = "Column41"
        Me.Column41.ReadOnly = True
        Me.Column41.Visible = False
        Me.Column47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column47.DataPropertyName = "獲利Img"
        Me.Column47.HeaderText = "獲利%"
        Me.Column47.MinimumWidth = 160
        Me.Column47.Name = "Column47"
        Me.Column47.ReadOnly = True
        Me.Column47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column47.Width = 160
        Me.Column25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column25.DataPropertyName = "回檔Img"
        Me.Column25.HeaderText = "回檔%"
        Me.Column25.MinimumWidth = 160
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column25.Width = 160
        Me.Column32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column32.DataPropertyName = "交易時段Img"
        Me.Column32.HeaderText = "狀態"
        Me.Column32.MinimumWidth = 70
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        Me.Column32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column32.Width = 70
        Me.Column34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column34.DataPropertyName = "查看Img"
        Me.Column34.HeaderText = "查看"
        Me.Column34.MinimumWidth = 50
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        Me.Column34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column34.ToolTipText = "顯示群組模組"
        Me.Column34.Width = 50
        Me.Column35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column35.DataPropertyName = "設定Img"
        Me.Column35.HeaderText = "設定"
        Me.Column35.MinimumWidth = 50
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        Me.Column35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column35.ToolTipText = "編輯群組"
        Me.Column35.Width = 50
        Me.Column52.DataPropertyName = "開盤價"
        Me.Column52.HeaderText = "開盤價"
        Me.Column52.Name = "Column52"
        Me.Column52.ReadOnly = True
        Me.Column52.Visible = False
        Me.Column53.DataPropertyName = "序號"
        Me.Column53.HeaderText = "序號"
        Me.Column53.Name = "Column53"
        Me.Column53.ReadOnly = True
        Me.Column53.Visible = False
        Me.Lab_Group_SelectQty.AutoSize = True
        Me.Lab_Group_SelectQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Lab_Group_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Group_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Group_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Group_SelectQty.ForeColor = System.Drawing.Color.White
        Me.Lab_Group_SelectQty.Location = New System.Drawing.Point(14, 29)
        Me.Lab_Group_SelectQty.Name = "Lab_Group_SelectQty"
        Me.Lab_Group_SelectQty.Size = New System.Drawing.Size(34, 17)
        Me.Lab_Group_SelectQty.TabIndex = 16
        Me.Lab_Group_SelectQty.Text = "選取"
        Me.Guna2ResizeBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ResizeBox2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ResizeBox2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ResizeBox2.Location = New System.Drawing.Point(1570, 606)
        Me.Guna2ResizeBox2.Name = "Guna2ResizeBox2"
        Me.Guna2ResizeBox2.Size = New System.Drawing.Size(20, 20)
        Me.Guna2ResizeBox2.TabIndex = 17
        Me.pnGroup_Top.Controls.Add(Me.pnGroup_Group)
        Me.pnGroup_Top.Controls.Add(Me.pnGroup_Symb)
        Me.Guna2Transition2.SetDecoration(Me.pnGroup_Top, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnGroup_Top, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnGroup_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnGroup_Top.Location = New System.Drawing.Point(3, 3)
        Me.pnGroup_Top.Name = "pnGroup_Top"
        Me.pnGroup_Top.Size = New System.Drawing.Size(1600, 206)
        Me.pnGroup_Top.TabIndex = 0
        Me.pnGroup_Group.Controls.Add(Me.Guna2VScrollBar_Group)
        Me.pnGroup_Group.Controls.Add(Me.FlowLayoutPanel_Group)
        Me.Guna2Transition2.SetDecoration(Me.pnGroup_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnGroup_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnGroup_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnGroup_Group.Location = New System.Drawing.Point(0, 45)
        Me.pnGroup_Group.Name = "pnGroup_Group"
        Me.pnGroup_Group.Size = New System.Drawing.Size(1600, 161)
        Me.pnGroup_Group.TabIndex = 1
        Me.Guna2VScrollBar_Group.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Group.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Group.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Group.HighlightOnWheel = True
        Me.Guna2VScrollBar_Group.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Group.InUpdate = False
        Me.Guna2VScrollBar_Group.LargeChange = 10
        Me.Guna2VScrollBar_Group.Location = New System.Drawing.Point(1586, 0)
        Me.Guna2VScrollBar_Group.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_Group.Name = "Guna2VScrollBar_Group"
        Me.Guna2VScrollBar_Group.ScrollbarSize = 14
        Me.Guna2VScrollBar_Group.Size = New System.Drawing.Size(14, 161)
        Me.Guna2VScrollBar_Group.TabIndex = 1
        Me.Guna2VScrollBar_Group.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Group.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Slider
        Me.Guna2VScrollBar_Group.Value = 50
        Me.FlowLayoutPanel_Group.AllowDrop = True
        Me.FlowLayoutPanel_Group.Controls.Add(Me.Guna2Panel38)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_Group.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_Group.Name = "FlowLayoutPanel_Group"
        Me.FlowLayoutPanel_Group.Size = New System.Drawing.Size(1600, 161)
        Me.FlowLayoutPanel_Group.TabIndex = 0
        Me.Guna2Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel38.Controls.Add(Me.Guna2Panel19)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel38, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel38, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel38.Location = New System.Drawing.Point(3, 3)
        Me.Guna2Panel38.Name = "Guna2Panel38"
        Me.Guna2Panel38.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel38.TabIndex = 0
        Me.Guna2Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2Panel19.BorderRadius = 9
        Me.Guna2Panel19.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel19.BorderThickness = 3
        Me.Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel22)
        Me.Guna2Panel19.Controls.Add(Me.Guna2ImageButton5)
        Me.Guna2Panel19.CustomBorderThickness = New System.Windows.Forms.Padding(3)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel19.Name = "Guna2Panel19"
        Me.Guna2Panel19.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel19.TabIndex = 0
        Me.Guna2HtmlLabel22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel22.AutoSize = False
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel22.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(3, 80)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(306, 23)
        Me.Guna2HtmlLabel22.TabIndex = 1
        Me.Guna2HtmlLabel22.Text = "新增群組"
        Me.Guna2HtmlLabel22.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2ImageButton5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Guna2ImageButton5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ImageButton5.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton5.HoverState.ImageSize = New System.Drawing.Size(44, 44)
        Me.Guna2ImageButton5.Image = CType(resources.GetObject("Guna2ImageButton5.Image"), System.Drawing.Image)
        Me.Guna2ImageButton5.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton5.ImageRotate = 0!
        Me.Guna2ImageButton5.ImageSize = New System.Drawing.Size(40, 40)
        Me.Guna2ImageButton5.Location = New System.Drawing.Point(131, 20)
        Me.Guna2ImageButton5.Name = "Guna2ImageButton5"
        Me.Guna2ImageButton5.PressedState.ImageSize = New System.Drawing.Size(40, 40)
        Me.Guna2ImageButton5.Size = New System.Drawing.Size(50, 50)
        Me.Guna2ImageButton5.TabIndex = 0
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Guna2ImageButton5, "建立群組")
        Me.Guna2ImageButton5.UseTransparentBackground = True
        Me.pnGroup_Symb.Controls.Add(Me.Guna2Panel4)
        Me.pnGroup_Symb.Controls.Add(Me.Guna2Panel3)
        Me.Guna2Transition2.SetDecoration(Me.pnGroup_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnGroup_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnGroup_Symb.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnGroup_Symb.Location = New System.Drawing.Point(0, 0)
        Me.pnGroup_Symb.Name = "pnGroup_Symb"
        Me.pnGroup_Symb.Size = New System.Drawing.Size(1600, 45)
        Me.pnGroup_Symb.TabIndex = 0
        Me.Guna2Panel4.Controls.Add(Me.Guna2VScrollBar_Symb)
        Me.Guna2Panel4.Controls.Add(Me.FlowLayoutPanel_Symb)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.Size = New System.Drawing.Size(1550, 45)
        Me.Guna2Panel4.TabIndex = 1
        Me.Guna2VScrollBar_Symb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar_Symb.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Symb.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Symb.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Symb.HighlightOnWheel = True
        Me.Guna2VScrollBar_Symb.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Symb.InUpdate = False
        Me.Guna2VScrollBar_Symb.LargeChange = 10
        Me.Guna2VScrollBar_Symb.Location = New System.Drawing.Point(1536, 0)
        Me.Guna2VScrollBar_Symb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_Symb.Name = "Guna2VScrollBar_Symb"
        Me.Guna2VScrollBar_Symb.ScrollbarSize = 14
        Me.Guna2VScrollBar_Symb.Size = New System.Drawing.Size(14, 45)
        Me.Guna2VScrollBar_Symb.TabIndex = 1
        Me.Guna2VScrollBar_Symb.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Symb.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Slider
        Me.Guna2VScrollBar_Symb.Value = 50
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Symb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_Symb.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_Symb.Name = "FlowLayoutPanel_Symb"
        Me.FlowLayoutPanel_Symb.Size = New System.Drawing.Size(1550, 45)
        Me.FlowLayoutPanel_Symb.TabIndex = 0
        Me.Guna2Panel3.Controls.Add(Me.ImgBtn_GroupArrow)
        Me.Guna2Panel3.Controls.Add(Me.Guna2ProgressBar1)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Guna2Panel3.Location = New System.Drawing.Point(1550, 0)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.Size = New System.Drawing.Size(50, 45)
        Me.Guna2Panel3.TabIndex = 0
        Me.ImgBtn_GroupArrow.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_GroupArrow.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_GroupArrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.ImgBtn_GroupArrow, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.ImgBtn_GroupArrow, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ImgBtn_GroupArrow.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_GroupArrow.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_GroupArrow.Image = CType(resources.GetObject("ImgBtn_GroupArrow.Image"), System.Drawing.Image)
        Me.ImgBtn_GroupArrow.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_GroupArrow.ImageRotate = 0!
        Me.ImgBtn_GroupArrow.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_GroupArrow.Location = New System.Drawing.Point(12, 4)
        Me.ImgBtn_GroupArrow.Name = "ImgBtn_GroupArrow"
        Me.ImgBtn_GroupArrow.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_GroupArrow.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_GroupArrow.Size = New System.Drawing.Size(26, 38)
        Me.ImgBtn_GroupArrow.TabIndex = 1
        Me.ImgBtn_GroupArrow.UseTransparentBackground = True
        Me.Guna2ProgressBar1.BorderRadius = 5
        Me.Guna2Transition1.SetDecoration(Me.Guna2ProgressBar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ProgressBar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ProgressBar1.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2ProgressBar1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Guna2ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2ProgressBar1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2ProgressBar1.Name = "Guna2ProgressBar1"
        Me.Guna2ProgressBar1.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2ProgressBar1.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2ProgressBar1.ShowPercentage = True
        Me.Guna2ProgressBar1.Size = New System.Drawing.Size(150, 14)
        Me.Guna2ProgressBar1.TabIndex = 0
        Me.Guna2ProgressBar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2ProgressBar1.Visible = False
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel8.IsSelectionEnabled = False
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(104, 41)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel8.TabIndex = 33
        Me.Guna2HtmlLabel8.Text = "群組清單"
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel9.IsSelectionEnabled = False
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(90, 41)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(8, 17)
        Me.Guna2HtmlLabel9.TabIndex = 32
        Me.Guna2HtmlLabel9.Text = "/"
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Guna2HtmlLabel10.IsSelectionEnabled = False
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel10.TabIndex = 31
        Me.Guna2HtmlLabel10.Text = "策略管理"
        Me.Guna2Separator4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator4.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator4.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator4.Name = "Guna2Separator4"
        Me.Guna2Separator4.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator4.TabIndex = 34
        Me.Label4.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(24, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 31)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "群組清單"
        Me.Guna2Separator3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator3.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator3.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator3.Name = "Guna2Separator3"
        Me.Guna2Separator3.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator3.TabIndex = 20
        Me.Label3.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(24, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 31)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "策略清單"
        Me.Lab_List_SelectQty.AutoSize = True
        Me.Lab_List_SelectQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Lab_List_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_List_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_List_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_List_SelectQty.ForeColor = System.Drawing.Color.White
        Me.Lab_List_SelectQty.Location = New System.Drawing.Point(14, 29)
        Me.Lab_List_SelectQty.Name = "Lab_List_SelectQty"
        Me.Lab_List_SelectQty.Size = New System.Drawing.Size(34, 17)
        Me.Lab_List_SelectQty.TabIndex = 10
        Me.Lab_List_SelectQty.Text = "選取"
        Me.Page_Orders_System.Controls.Add(Me.Label6)
        Me.Guna2Transition2.SetDecoration(Me.Page_Orders_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Orders_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Orders_System.Location = New System.Drawing.Point(4, 5)
        Me.Page_Orders_System.Name = "Page_Orders_System"
        Me.Page_Orders_System.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Orders_System.TabIndex = 7
        Me.Btn_Chart2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Chart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Chart2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Chart2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Chart2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Chart2.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2.Image = CType(resources.GetObject("Btn_Chart2.Image"), System.Drawing.Image)
        Me.Btn_Chart2.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Chart2.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Chart2.Location = New System.Drawing.Point(436, 1)
        Me.Btn_Chart2.Name = "Btn_Chart2"
        Me.Btn_Chart2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Chart2.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Chart2.TabIndex = 736
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Chart2, "圖表設定")
        Me.Btn_Monitor1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Monitor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Monitor1.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Monitor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor1.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Monitor1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Monitor1.ForeColor = System.Drawing.Color.White
        Me.Btn_Monitor1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor1.Image = CType(resources.GetObject("Btn_Monitor1.Image"), System.Drawing.Image)
        Me.Btn_Monitor1.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Monitor1.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Monitor1.Location = New System.Drawing.Point(998, 1)
        Me.Btn_Monitor1.Name = "Btn_Monitor1"
        Me.Btn_Monitor1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Monitor1.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Monitor1.TabIndex = 736
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Monitor1, "欄位設定")
        Me.Btn_Chart1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Chart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Chart1.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Chart1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart1.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Chart1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Chart1.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart1.Image = CType(resources.GetObject("Btn_Chart1.Image"), System.Drawing.Image)
        Me.Btn_Chart1.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Chart1.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Chart1.Location = New System.Drawing.Point(436, 1)
        Me.Btn_Chart1.Name = "Btn_Chart1"
        Me.Btn_Chart1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Chart1.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Chart1.TabIndex = 736
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Chart1, "圖表設定")
        Me.Btn_List_CheckAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_List_CheckAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_List_CheckAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_List_CheckAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_List_CheckAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_List_CheckAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_List_CheckAll.FillColor = System.Drawing.Color.Transparent
        Me.Btn_List_CheckAll.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_List_CheckAll.ForeColor = System.Drawing.Color.White
        Me.Btn_List_CheckAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_List_CheckAll.Image = CType(resources.GetObject("Btn_List_CheckAll.Image"), System.Drawing.Image)
        Me.Btn_List_CheckAll.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_List_CheckAll.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_List_CheckAll.Location = New System.Drawing.Point(1388, 10)
        Me.Btn_List_CheckAll.Name = "Btn_List_CheckAll"
        Me.Btn_List_CheckAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_List_CheckAll.Size = New System.Drawing.Size(42, 42)
        Me.Btn_List_CheckAll.TabIndex = 18
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_List_CheckAll, "選取反白項目")
        Me.Btn_List_CheckAll.Visible = False
        Me.Btn_List_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_List_Delete.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_List_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_List_Delete, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_List_Delete, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_List_Delete.FillColor = System.Drawing.Color.Transparent
        Me.Btn_List_Delete.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_List_Delete.ForeColor = System.Drawing.Color.White
        Me.Btn_List_Delete.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_List_Delete.Image = CType(resources.GetObject("Btn_List_Delete.Image"), System.Drawing.Image)
        Me.Btn_List_Delete.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_List_Delete.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_List_Delete.Location = New System.Drawing.Point(1436, 10)
        Me.Btn_List_Delete.Name = "Btn_List_Delete"
        Me.Btn_List_Delete.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_List_Delete.Size = New System.Drawing.Size(42, 42)
        Me.Btn_List_Delete.TabIndex = 17
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_List_Delete, "刪除")
    End Sub

End Class
