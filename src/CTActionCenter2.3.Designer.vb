Partial Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        Me.Btn_Start_Monitor_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start_Monitor_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.CheckedState.Parent = Me.Btn_Start_Monitor_Cancel
        Me.Btn_Start_Monitor_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Start_Monitor_Cancel.CustomImages.Parent = Me.Btn_Start_Monitor_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Start_Monitor_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Start_Monitor_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Start_Monitor_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start_Monitor_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Start_Monitor_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start_Monitor_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.HoverState.Parent = Me.Btn_Start_Monitor_Cancel
        Me.Btn_Start_Monitor_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Start_Monitor_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Start_Monitor_Cancel.Name = "Btn_Start_Monitor_Cancel"
        Me.Btn_Start_Monitor_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Start_Monitor_Cancel.ShadowDecoration.Parent = Me.Btn_Start_Monitor_Cancel
        Me.Btn_Start_Monitor_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Start_Monitor_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Start_Monitor_Cancel.TabIndex = 817
        Me.Btn_Start_Monitor_Cancel.Text = "取消"
        '
        'Btn_Start_Monitor_OK
        '
        Me.Btn_Start_Monitor_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Start_Monitor_OK.Animated = True
        Me.Btn_Start_Monitor_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Start_Monitor_OK.BorderRadius = 6
        Me.Btn_Start_Monitor_OK.CheckedState.Parent = Me.Btn_Start_Monitor_OK
        Me.Btn_Start_Monitor_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Start_Monitor_OK.CustomImages.Parent = Me.Btn_Start_Monitor_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Start_Monitor_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Start_Monitor_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Start_Monitor_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start_Monitor_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Start_Monitor_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Start_Monitor_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start_Monitor_OK.HoverState.Parent = Me.Btn_Start_Monitor_OK
        Me.Btn_Start_Monitor_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Start_Monitor_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Start_Monitor_OK.Name = "Btn_Start_Monitor_OK"
        Me.Btn_Start_Monitor_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Start_Monitor_OK.ShadowDecoration.Enabled = True
        Me.Btn_Start_Monitor_OK.ShadowDecoration.Parent = Me.Btn_Start_Monitor_OK
        Me.Btn_Start_Monitor_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Start_Monitor_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Start_Monitor_OK.TabIndex = 816
        Me.Btn_Start_Monitor_OK.Text = "確定"
        '
        'Lab_Start_Monitor
        '
        Me.Lab_Start_Monitor.AutoSize = False
        Me.Lab_Start_Monitor.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Start_Monitor, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Start_Monitor.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Start_Monitor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Start_Monitor.IsSelectionEnabled = False
        Me.Lab_Start_Monitor.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Start_Monitor.Name = "Lab_Start_Monitor"
        Me.Lab_Start_Monitor.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Start_Monitor.TabIndex = 7
        Me.Lab_Start_Monitor.Text = "開始監控會自動推送所有策略訊號<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定執行嗎?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Start_Monitor.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox21
        '
        Me.Guna2CirclePictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox21.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox21.Image = CType(resources.GetObject("Guna2CirclePictureBox21.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox21.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox21.Name = "Guna2CirclePictureBox21"
        Me.Guna2CirclePictureBox21.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox21.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox21.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox21.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox21.ShadowDecoration.Parent = Me.Guna2CirclePictureBox21
        Me.Guna2CirclePictureBox21.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox21.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox21.TabIndex = 6
        Me.Guna2CirclePictureBox21.TabStop = False
        '
        '關閉系統
        '
        Me.關閉系統.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.關閉系統.Controls.Add(Me.Guna2Panel50)
        Me.Guna2Transition1.SetDecoration(Me.關閉系統, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.關閉系統.Location = New System.Drawing.Point(4, 5)
        Me.關閉系統.Margin = New System.Windows.Forms.Padding(0)
        Me.關閉系統.Name = "關閉系統"
        Me.關閉系統.Size = New System.Drawing.Size(367, 425)
        Me.關閉系統.TabIndex = 8
        '
        'Guna2Panel50
        '
        Me.Guna2Panel50.BorderRadius = 12
        Me.Guna2Panel50.Controls.Add(Me.Btn_Close)
        Me.Guna2Panel50.Controls.Add(Me.Btn_Exit_System_Cancel)
        Me.Guna2Panel50.Controls.Add(Me.Btn_Exit_System_OK)
        Me.Guna2Panel50.Controls.Add(Me.Lab_Exit_System)
        Me.Guna2Panel50.Controls.Add(Me.Guna2CirclePictureBox22)
        Me.Guna2Panel50.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel50, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel50.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel50.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel50.Name = "Guna2Panel50"
        Me.Guna2Panel50.ShadowDecoration.Parent = Me.Guna2Panel50
        Me.Guna2Panel50.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel50.TabIndex = 11219
        '
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.Animated = True
        Me.Btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Close.CheckedState.Parent = Me.Btn_Close
        Me.Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close.CustomImages.Parent = Me.Btn_Close
        Me.Guna2Transition1.SetDecoration(Me.Btn_Close, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Btn_Close.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Close.HoverState.Parent = Me.Btn_Close
        Me.Btn_Close.Image = CType(resources.GetObject("Btn_Close.Image"), System.Drawing.Image)
        Me.Btn_Close.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Close.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Close.Location = New System.Drawing.Point(322, 3)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Close.ShadowDecoration.Parent = Me.Btn_Close
        Me.Btn_Close.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Close.TabIndex = 818
        Me.Btn_Close.Visible = False
        '
        'Btn_Exit_System_Cancel
        '
        Me.Btn_Exit_System_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Exit_System_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_System_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Exit_System_Cancel.BorderRadius = 6
        Me.Btn_Exit_System_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Exit_System_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_System_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Exit_System_Cancel.CheckedState.Parent = Me.Btn_Exit_System_Cancel
        Me.Btn_Exit_System_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit_System_Cancel.CustomImages.Parent = Me.Btn_Exit_System_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Exit_System_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Exit_System_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_System_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_System_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Exit_System_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Exit_System_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_System_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Exit_System_Cancel.HoverState.Parent = Me.Btn_Exit_System_Cancel
        Me.Btn_Exit_System_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Exit_System_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Exit_System_Cancel.Name = "Btn_Exit_System_Cancel"
        Me.Btn_Exit_System_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Exit_System_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Exit_System_Cancel.ShadowDecoration.Parent = Me.Btn_Exit_System_Cancel
        Me.Btn_Exit_System_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Exit_System_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Exit_System_Cancel.TabIndex = 817
        Me.Btn_Exit_System_Cancel.Text = "取消"
        '
        'Btn_Exit_System_OK
        '
        Me.Btn_Exit_System_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Exit_System_OK.Animated = True
        Me.Btn_Exit_System_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_System_OK.BorderRadius = 6
        Me.Btn_Exit_System_OK.CheckedState.Parent = Me.Btn_Exit_System_OK
        Me.Btn_Exit_System_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit_System_OK.CustomImages.Parent = Me.Btn_Exit_System_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Exit_System_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Exit_System_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Exit_System_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_System_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Exit_System_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Exit_System_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_System_OK.HoverState.Parent = Me.Btn_Exit_System_OK
        Me.Btn_Exit_System_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Exit_System_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Exit_System_OK.Name = "Btn_Exit_System_OK"
        Me.Btn_Exit_System_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Exit_System_OK.ShadowDecoration.Enabled = True
        Me.Btn_Exit_System_OK.ShadowDecoration.Parent = Me.Btn_Exit_System_OK
        Me.Btn_Exit_System_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Exit_System_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Exit_System_OK.TabIndex = 816
        Me.Btn_Exit_System_OK.Text = "確定"
        '
        'Lab_Exit_System
        '
        Me.Lab_Exit_System.AutoSize = False
        Me.Lab_Exit_System.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Exit_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Exit_System.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Exit_System.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Exit_System.IsSelectionEnabled = False
        Me.Lab_Exit_System.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Exit_System.Name = "Lab_Exit_System"
        Me.Lab_Exit_System.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Exit_System.TabIndex = 7
        Me.Lab_Exit_System.Text = "退出【WelviTix策略管理】平台<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定執行嗎?" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Exit_System.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox22
        '
        Me.Guna2CirclePictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox22.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox22.Image = CType(resources.GetObject("Guna2CirclePictureBox22.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox22.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox22.Name = "Guna2CirclePictureBox22"
        Me.Guna2CirclePictureBox22.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox22.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox22.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox22.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox22.ShadowDecoration.Parent = Me.Guna2CirclePictureBox22
        Me.Guna2CirclePictureBox22.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox22.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox22.TabIndex = 6
        Me.Guna2CirclePictureBox22.TabStop = False
        '
        '還原備份
        '
        Me.還原備份.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.還原備份.Controls.Add(Me.Guna2Panel1)
        Me.Guna2Transition1.SetDecoration(Me.還原備份, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.還原備份.Location = New System.Drawing.Point(4, 5)
        Me.還原備份.Name = "還原備份"
        Me.還原備份.Size = New System.Drawing.Size(367, 425)
        Me.還原備份.TabIndex = 9
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderRadius = 12
        Me.Guna2Panel1.Controls.Add(Me.Btn_ReBackup_Cancel)
        Me.Guna2Panel1.Controls.Add(Me.Btn_ReBackup_OK)
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.ShadowDecoration.Parent = Me.Guna2Panel1
        Me.Guna2Panel1.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel1.TabIndex = 11219
        '
        'Btn_ReBackup_Cancel
        '
        Me.Btn_ReBackup_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_ReBackup_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_ReBackup_Cancel.BorderRadius = 6
        Me.Btn_ReBackup_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_ReBackup_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_ReBackup_Cancel.CheckedState.Parent = Me.Btn_ReBackup_Cancel
        Me.Btn_ReBackup_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ReBackup_Cancel.CustomImages.Parent = Me.Btn_ReBackup_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_ReBackup_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ReBackup_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_ReBackup_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_ReBackup_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_ReBackup_Cancel.HoverState.Parent = Me.Btn_ReBackup_Cancel
        Me.Btn_ReBackup_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_ReBackup_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_ReBackup_Cancel.Name = "Btn_ReBackup_Cancel"
        Me.Btn_ReBackup_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_ReBackup_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_ReBackup_Cancel.ShadowDecoration.Parent = Me.Btn_ReBackup_Cancel
        Me.Btn_ReBackup_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_ReBackup_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_ReBackup_Cancel.TabIndex = 817
        Me.Btn_ReBackup_Cancel.Text = "取消"
        '
        'Btn_ReBackup_OK
        '
        Me.Btn_ReBackup_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_ReBackup_OK.Animated = True
        Me.Btn_ReBackup_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_OK.BorderRadius = 6
        Me.Btn_ReBackup_OK.CheckedState.Parent = Me.Btn_ReBackup_OK
        Me.Btn_ReBackup_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ReBackup_OK.CustomImages.Parent = Me.Btn_ReBackup_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_ReBackup_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ReBackup_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_ReBackup_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_ReBackup_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_ReBackup_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_OK.HoverState.Parent = Me.Btn_ReBackup_OK
        Me.Btn_ReBackup_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_ReBackup_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_ReBackup_OK.Name = "Btn_ReBackup_OK"
        Me.Btn_ReBackup_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_ReBackup_OK.ShadowDecoration.Enabled = True
        Me.Btn_ReBackup_OK.ShadowDecoration.Parent = Me.Btn_ReBackup_OK
        Me.Btn_ReBackup_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_ReBackup_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_ReBackup_OK.TabIndex = 816
        Me.Btn_ReBackup_OK.Text = "確定"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel1.TabIndex = 7
        Me.Guna2HtmlLabel1.Text = "還原備份成功<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請重新啟動主程式<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定關閉?" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = CType(resources.GetObject("Guna2CirclePictureBox1.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox1.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox1.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.ShadowDecoration.Parent = Me.Guna2CirclePictureBox1
        Me.Guna2CirclePictureBox1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox1.TabIndex = 6
        Me.Guna2CirclePictureBox1.TabStop = False
        '
        '模組編輯
        '
        Me.模組編輯.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.模組編輯.Controls.Add(Me.Guna2Panel3)
        Me.Guna2Transition1.SetDecoration(Me.模組編輯, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.模組編輯.Location = New System.Drawing.Point(4, 5)
        Me.模組編輯.Name = "模組編輯"
        Me.模組編輯.Size = New System.Drawing.Size(367, 425)
        Me.模組編輯.TabIndex = 10
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.BorderRadius = 12
        Me.Guna2Panel3.Controls.Add(Me.Btn_EditModule_Cancel)
        Me.Guna2Panel3.Controls.Add(Me.Btn_EditModule_OK)
        Me.Guna2Panel3.Controls.Add(Me.Lab_EditModule)
        Me.Guna2Panel3.Controls.Add(Me.Guna2CirclePictureBox2)
        Me.Guna2Panel3.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.ShadowDecoration.Parent = Me.Guna2Panel3
        Me.Guna2Panel3.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel3.TabIndex = 11219
        '
        'Btn_EditModule_Cancel
        '
        Me.Btn_EditModule_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_EditModule_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_EditModule_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_EditModule_Cancel.BorderRadius = 6
        Me.Btn_EditModule_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_EditModule_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_EditModule_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_EditModule_Cancel.CheckedState.Parent = Me.Btn_EditModule_Cancel
        Me.Btn_EditModule_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_EditModule_Cancel.CustomImages.Parent = Me.Btn_EditModule_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_EditModule_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_EditModule_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_EditModule_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_EditModule_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_EditModule_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_EditModule_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_EditModule_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_EditModule_Cancel.HoverState.Parent = Me.Btn_EditModule_Cancel
        Me.Btn_EditModule_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_EditModule_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_EditModule_Cancel.Name = "Btn_EditModule_Cancel"
        Me.Btn_EditModule_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_EditModule_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_EditModule_Cancel.ShadowDecoration.Parent = Me.Btn_EditModule_Cancel
        Me.Btn_EditModule_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_EditModule_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_EditModule_Cancel.TabIndex = 817
        Me.Btn_EditModule_Cancel.Text = "取消"
        '
        'Btn_EditModule_OK
        '
        Me.Btn_EditModule_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_EditModule_OK.Animated = True
        Me.Btn_EditModule_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_EditModule_OK.BorderRadius = 6
        Me.Btn_EditModule_OK.CheckedState.Parent = Me.Btn_EditModule_OK
        Me.Btn_EditModule_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_EditModule_OK.CustomImages.Parent = Me.Btn_EditModule_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_EditModule_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_EditModule_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_EditModule_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_EditModule_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_EditModule_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_EditModule_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_EditModule_OK.HoverState.Parent = Me.Btn_EditModule_OK
        Me.Btn_EditModule_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_EditModule_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_EditModule_OK.Name = "Btn_EditModule_OK"
        Me.Btn_EditModule_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_EditModule_OK.ShadowDecoration.Enabled = True
        Me.Btn_EditModule_OK.ShadowDecoration.Parent = Me.Btn_EditModule_OK
        Me.Btn_EditModule_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_EditModule_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_EditModule_OK.TabIndex = 816
        Me.Btn_EditModule_OK.Text = "確定"
        '
        'Lab_EditModule
        '
        Me.Lab_EditModule.AutoSize = False
        Me.Lab_EditModule.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_EditModule, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_EditModule.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_EditModule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_EditModule.IsSelectionEnabled = False
        Me.Lab_EditModule.Location = New System.Drawing.Point(0, 185)
        Me.Lab_EditModule.Name = "Lab_EditModule"
        Me.Lab_EditModule.Size = New System.Drawing.Size(367, 136)
        Me.Lab_EditModule.TabIndex = 7
        Me.Lab_EditModule.Text = "模組 : xxxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "變更監控模組參數將同步到所有群組<p>" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定編輯?" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_EditModule.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox2
        '
        Me.Guna2CirclePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox2.Image = CType(resources.GetObject("Guna2CirclePictureBox2.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox2.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox2.Name = "Guna2CirclePictureBox2"
        Me.Guna2CirclePictureBox2.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox2.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox2.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox2.ShadowDecoration.Parent = Me.Guna2CirclePictureBox2
        Me.Guna2CirclePictureBox2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox2.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox2.TabIndex = 6
        Me.Guna2CirclePictureBox2.TabStop = False
        '
        '群組更新
        '
        Me.群組更新.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.群組更新.Controls.Add(Me.Guna2Panel4)
        Me.Guna2Transition1.SetDecoration(Me.群組更新, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組更新.Location = New System.Drawing.Point(4, 5)
        Me.群組更新.Name = "群組更新"
        Me.群組更新.Size = New System.Drawing.Size(367, 425)
        Me.群組更新.TabIndex = 11
        '
        'Guna2Panel4
        '
        Me.Guna2Panel4.BorderRadius = 12
        Me.Guna2Panel4.Controls.Add(Me.Btn_Update_Group_Cancel)
        Me.Guna2Panel4.Controls.Add(Me.Btn_Update_Group_OK)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2Panel4.Controls.Add(Me.Guna2CirclePictureBox3)
        Me.Guna2Panel4.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel4.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.ShadowDecoration.Parent = Me.Guna2Panel4
        Me.Guna2Panel4.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel4.TabIndex = 11219
        '
        'Btn_Update_Group_Cancel
        '
        Me.Btn_Update_Group_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Update_Group_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Update_Group_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Update_Group_Cancel.BorderRadius = 6
        Me.Btn_Update_Group_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Update_Group_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Update_Group_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Update_Group_Cancel.CheckedState.Parent = Me.Btn_Update_Group_Cancel
        Me.Btn_Update_Group_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Update_Group_Cancel.CustomImages.Parent = Me.Btn_Update_Group_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Update_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Update_Group_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Update_Group_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Update_Group_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Update_Group_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Update_Group_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Update_Group_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Update_Group_Cancel.HoverState.Parent = Me.Btn_Update_Group_Cancel
        Me.Btn_Update_Group_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Update_Group_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Update_Group_Cancel.Name = "Btn_Update_Group_Cancel"
        Me.Btn_Update_Group_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Update_Group_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Update_Group_Cancel.ShadowDecoration.Parent = Me.Btn_Update_Group_Cancel
        Me.Btn_Update_Group_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Update_Group_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Update_Group_Cancel.TabIndex = 817
        Me.Btn_Update_Group_Cancel.Text = "取消"
        '
        'Btn_Update_Group_OK
        '
        Me.Btn_Update_Group_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Update_Group_OK.Animated = True
        Me.Btn_Update_Group_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Update_Group_OK.BorderRadius = 6
        Me.Btn_Update_Group_OK.CheckedState.Parent = Me.Btn_Update_Group_OK
        Me.Btn_Update_Group_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Update_Group_OK.CustomImages.Parent = Me.Btn_Update_Group_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Update_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Update_Group_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Update_Group_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Update_Group_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Update_Group_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Update_Group_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Update_Group_OK.HoverState.Parent = Me.Btn_Update_Group_OK
        Me.Btn_Update_Group_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Update_Group_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Update_Group_OK.Name = "Btn_Update_Group_OK"
        Me.Btn_Update_Group_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Update_Group_OK.ShadowDecoration.Enabled = True
        Me.Btn_Update_Group_OK.ShadowDecoration.Parent = Me.Btn_Update_Group_OK
        Me.Btn_Update_Group_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Update_Group_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Update_Group_OK.TabIndex = 816
        Me.Btn_Update_Group_OK.Text = "確定"
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.AutoSize = False
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel2.IsSelectionEnabled = False
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel2.TabIndex = 7
        Me.Guna2HtmlLabel2.Text = "執行群組資料更新<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "更新完畢會將部位資訊推送至下單機<p>" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定更新?" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel2.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox3
        '
        Me.Guna2CirclePictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox3.Image = CType(resources.GetObject("Guna2CirclePictureBox3.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox3.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox3.Name = "Guna2CirclePictureBox3"
        Me.Guna2CirclePictureBox3.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox3.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox3.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox3.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox3.ShadowDecoration.Parent = Me.Guna2CirclePictureBox3
        Me.Guna2CirclePictureBox3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox3.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox3.TabIndex = 6
        Me.Guna2CirclePictureBox3.TabStop = False
        '
        '日誌上傳
        '
        Me.日誌上傳.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.日誌上傳.Controls.Add(Me.Panel_Log_Upload)
        Me.Guna2Transition1.SetDecoration(Me.日誌上傳, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.日誌上傳.Location = New System.Drawing.Point(4, 5)
        Me.日誌上傳.Name = "日誌上傳"
        Me.日誌上傳.Size = New System.Drawing.Size(367, 425)
        Me.日誌上傳.TabIndex = 12
        '
        'Panel_Log_Upload
        '
        Me.Panel_Log_Upload.BorderRadius = 12
        Me.Panel_Log_Upload.Controls.Add(Me.Btn_Log_Upload_Cancel)
        Me.Panel_Log_Upload.Controls.Add(Me.Btn_Log_Upload_OK)
        Me.Panel_Log_Upload.Controls.Add(Me.Lab_Log_Upload)
        Me.Panel_Log_Upload.Controls.Add(Me.Guna2CirclePictureBox4)
        Me.Panel_Log_Upload.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Panel_Log_Upload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Panel_Log_Upload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Log_Upload.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel_Log_Upload.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Log_Upload.Name = "Panel_Log_Upload"
        Me.Panel_Log_Upload.ShadowDecoration.Parent = Me.Panel_Log_Upload
        Me.Panel_Log_Upload.Size = New System.Drawing.Size(367, 425)
        Me.Panel_Log_Upload.TabIndex = 11219
        '
        'Btn_Log_Upload_Cancel
        '
        Me.Btn_Log_Upload_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_Upload_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Upload_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.BorderRadius = 6
        Me.Btn_Log_Upload_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.CheckedState.Parent = Me.Btn_Log_Upload_Cancel
        Me.Btn_Log_Upload_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Log_Upload_Cancel.CustomImages.Parent = Me.Btn_Log_Upload_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Upload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Upload_Cancel.FillColor = System.Drawing.Color.Transparent
    End Sub

End Class
