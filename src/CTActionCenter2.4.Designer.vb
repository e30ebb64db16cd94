Partial Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        '
        'Btn_Log_Upload_Cancel
        '
        Me.Btn_Log_Upload_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_Upload_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.HoverState.Parent = Me.Btn_Log_Upload_Cancel
        Me.Btn_Log_Upload_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_Upload_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Log_Upload_Cancel.Name = "Btn_Log_Upload_Cancel"
        Me.Btn_Log_Upload_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Log_Upload_Cancel.ShadowDecoration.Parent = Me.Btn_Log_Upload_Cancel
        Me.Btn_Log_Upload_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Log_Upload_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Log_Upload_Cancel.TabIndex = 817
        Me.Btn_Log_Upload_Cancel.Text = "取消"
        '
        'Btn_Log_Upload_OK
        '
        Me.Btn_Log_Upload_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_Upload_OK.Animated = True
        Me.Btn_Log_Upload_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Upload_OK.BorderRadius = 6
        Me.Btn_Log_Upload_OK.CheckedState.Parent = Me.Btn_Log_Upload_OK
        Me.Btn_Log_Upload_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Log_Upload_OK.CustomImages.Parent = Me.Btn_Log_Upload_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Upload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Upload_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_Upload_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_Upload_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Log_Upload_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_OK.HoverState.Parent = Me.Btn_Log_Upload_OK
        Me.Btn_Log_Upload_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_Upload_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Log_Upload_OK.Name = "Btn_Log_Upload_OK"
        Me.Btn_Log_Upload_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Log_Upload_OK.ShadowDecoration.Enabled = True
        Me.Btn_Log_Upload_OK.ShadowDecoration.Parent = Me.Btn_Log_Upload_OK
        Me.Btn_Log_Upload_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Log_Upload_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Log_Upload_OK.TabIndex = 816
        Me.Btn_Log_Upload_OK.Text = "確定"
        '
        'Lab_Log_Upload
        '
        Me.Lab_Log_Upload.AutoSize = False
        Me.Lab_Log_Upload.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Log_Upload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Log_Upload.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Log_Upload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Log_Upload.IsSelectionEnabled = False
        Me.Lab_Log_Upload.Location = New System.Drawing.Point(10, 185)
        Me.Lab_Log_Upload.Name = "Lab_Log_Upload"
        Me.Lab_Log_Upload.Size = New System.Drawing.Size(350, 136)
        Me.Lab_Log_Upload.TabIndex = 7
        Me.Lab_Log_Upload.Text = "選取xxx日誌紀錄<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上傳至客服並協助排除您的問題<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定上傳?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Log_Upload.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox4
        '
        Me.Guna2CirclePictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox4.Image = CType(resources.GetObject("Guna2CirclePictureBox4.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox4.Location = New System.Drawing.Point(134, 62)
        Me.Guna2CirclePictureBox4.Name = "Guna2CirclePictureBox4"
        Me.Guna2CirclePictureBox4.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox4.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox4.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox4.ShadowDecoration.Parent = Me.Guna2CirclePictureBox4
        Me.Guna2CirclePictureBox4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox4.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox4.TabIndex = 6
        Me.Guna2CirclePictureBox4.TabStop = False
        '
        '問題回報
        '
        Me.問題回報.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.問題回報.Controls.Add(Me.Guna2Panel6)
        Me.Guna2Transition1.SetDecoration(Me.問題回報, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.問題回報.Location = New System.Drawing.Point(4, 5)
        Me.問題回報.Name = "問題回報"
        Me.問題回報.Size = New System.Drawing.Size(367, 425)
        Me.問題回報.TabIndex = 13
        '
        'Guna2Panel6
        '
        Me.Guna2Panel6.BorderRadius = 12
        Me.Guna2Panel6.Controls.Add(Me.TB_ProblemMsg)
        Me.Guna2Panel6.Controls.Add(Me.Btn_Log_ProblemUpload_Cancel)
        Me.Guna2Panel6.Controls.Add(Me.Btn_Log_ProblemUpload_OK)
        Me.Guna2Panel6.Controls.Add(Me.Guna2CirclePictureBox5)
        Me.Guna2Panel6.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel6.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel6.Name = "Guna2Panel6"
        Me.Guna2Panel6.ShadowDecoration.Parent = Me.Guna2Panel6
        Me.Guna2Panel6.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel6.TabIndex = 11220
        '
        'TB_ProblemMsg
        '
        Me.TB_ProblemMsg.BackColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TB_ProblemMsg.BorderRadius = 9
        Me.TB_ProblemMsg.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TB_ProblemMsg.BorderThickness = 2
        Me.TB_ProblemMsg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_ProblemMsg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_ProblemMsg.DefaultText = ""
        Me.TB_ProblemMsg.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.Parent = Me.TB_ProblemMsg
        Me.TB_ProblemMsg.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ProblemMsg.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ProblemMsg.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.FocusedState.Parent = Me.TB_ProblemMsg
        Me.TB_ProblemMsg.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProblemMsg.ForeColor = System.Drawing.Color.White
        Me.TB_ProblemMsg.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.HoverState.Parent = Me.TB_ProblemMsg
        Me.TB_ProblemMsg.Location = New System.Drawing.Point(27, 164)
        Me.TB_ProblemMsg.Multiline = True
        Me.TB_ProblemMsg.Name = "TB_ProblemMsg"
        Me.TB_ProblemMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ProblemMsg.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TB_ProblemMsg.PlaceholderText = "請填寫您的問題或意見!"
        Me.TB_ProblemMsg.SelectedText = ""
        Me.TB_ProblemMsg.ShadowDecoration.Parent = Me.TB_ProblemMsg
        Me.TB_ProblemMsg.Size = New System.Drawing.Size(315, 172)
        Me.TB_ProblemMsg.TabIndex = 818
        '
        'Btn_Log_ProblemUpload_Cancel
        '
        Me.Btn_Log_ProblemUpload_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_ProblemUpload_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.BorderRadius = 6
        Me.Btn_Log_ProblemUpload_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.CheckedState.Parent = Me.Btn_Log_ProblemUpload_Cancel
        Me.Btn_Log_ProblemUpload_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Log_ProblemUpload_Cancel.CustomImages.Parent = Me.Btn_Log_ProblemUpload_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ProblemUpload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ProblemUpload_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.Parent = Me.Btn_Log_ProblemUpload_Cancel
        Me.Btn_Log_ProblemUpload_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_ProblemUpload_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Log_ProblemUpload_Cancel.Name = "Btn_Log_ProblemUpload_Cancel"
        Me.Btn_Log_ProblemUpload_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Log_ProblemUpload_Cancel.ShadowDecoration.Parent = Me.Btn_Log_ProblemUpload_Cancel
        Me.Btn_Log_ProblemUpload_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Log_ProblemUpload_Cancel.Size = New System.Drawing.Size(146, 38)
        Me.Btn_Log_ProblemUpload_Cancel.TabIndex = 817
        Me.Btn_Log_ProblemUpload_Cancel.Text = "取消"
        '
        'Btn_Log_ProblemUpload_OK
        '
        Me.Btn_Log_ProblemUpload_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_ProblemUpload_OK.Animated = True
        Me.Btn_Log_ProblemUpload_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_OK.BorderRadius = 6
        Me.Btn_Log_ProblemUpload_OK.CheckedState.Parent = Me.Btn_Log_ProblemUpload_OK
        Me.Btn_Log_ProblemUpload_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Log_ProblemUpload_OK.CustomImages.Parent = Me.Btn_Log_ProblemUpload_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ProblemUpload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ProblemUpload_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Log_ProblemUpload_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_ProblemUpload_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Log_ProblemUpload_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_OK.HoverState.Parent = Me.Btn_Log_ProblemUpload_OK
        Me.Btn_Log_ProblemUpload_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_ProblemUpload_OK.Location = New System.Drawing.Point(27, 354)
        Me.Btn_Log_ProblemUpload_OK.Name = "Btn_Log_ProblemUpload_OK"
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.Enabled = True
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.Parent = Me.Btn_Log_ProblemUpload_OK
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Log_ProblemUpload_OK.Size = New System.Drawing.Size(147, 38)
        Me.Btn_Log_ProblemUpload_OK.TabIndex = 816
        Me.Btn_Log_ProblemUpload_OK.Text = "確定"
        '
        'Guna2CirclePictureBox5
        '
        Me.Guna2CirclePictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox5.Image = CType(resources.GetObject("Guna2CirclePictureBox5.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox5.Location = New System.Drawing.Point(134, 62)
        Me.Guna2CirclePictureBox5.Name = "Guna2CirclePictureBox5"
        Me.Guna2CirclePictureBox5.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox5.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox5.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox5.ShadowDecoration.Parent = Me.Guna2CirclePictureBox5
        Me.Guna2CirclePictureBox5.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox5.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox5.TabIndex = 6
        Me.Guna2CirclePictureBox5.TabStop = False
        '
        '軟體更新
        '
        Me.軟體更新.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.軟體更新.Controls.Add(Me.Guna2Panel7)
        Me.Guna2Transition1.SetDecoration(Me.軟體更新, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.軟體更新.Location = New System.Drawing.Point(4, 5)
        Me.軟體更新.Name = "軟體更新"
        Me.軟體更新.Size = New System.Drawing.Size(367, 425)
        Me.軟體更新.TabIndex = 14
        '
        'Guna2Panel7
        '
        Me.Guna2Panel7.BorderRadius = 12
        Me.Guna2Panel7.Controls.Add(Me.Btn_OnlineUpdate_Cancel)
        Me.Guna2Panel7.Controls.Add(Me.Btn_OnlineUpdate_OK)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2Panel7.Controls.Add(Me.Guna2CirclePictureBox6)
        Me.Guna2Panel7.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel7.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel7.Name = "Guna2Panel7"
        Me.Guna2Panel7.ShadowDecoration.Parent = Me.Guna2Panel7
        Me.Guna2Panel7.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel7.TabIndex = 11219
        '
        'Btn_OnlineUpdate_Cancel
        '
        Me.Btn_OnlineUpdate_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.BorderRadius = 6
        Me.Btn_OnlineUpdate_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.CheckedState.Parent = Me.Btn_OnlineUpdate_Cancel
        Me.Btn_OnlineUpdate_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OnlineUpdate_Cancel.CustomImages.Parent = Me.Btn_OnlineUpdate_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_OnlineUpdate_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.HoverState.Parent = Me.Btn_OnlineUpdate_Cancel
        Me.Btn_OnlineUpdate_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_OnlineUpdate_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_OnlineUpdate_Cancel.Name = "Btn_OnlineUpdate_Cancel"
        Me.Btn_OnlineUpdate_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_OnlineUpdate_Cancel.ShadowDecoration.Parent = Me.Btn_OnlineUpdate_Cancel
        Me.Btn_OnlineUpdate_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_OnlineUpdate_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OnlineUpdate_Cancel.TabIndex = 817
        Me.Btn_OnlineUpdate_Cancel.Text = "取消"
        '
        'Btn_OnlineUpdate_OK
        '
        Me.Btn_OnlineUpdate_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate_OK.Animated = True
        Me.Btn_OnlineUpdate_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_OK.BorderRadius = 6
        Me.Btn_OnlineUpdate_OK.CheckedState.Parent = Me.Btn_OnlineUpdate_OK
        Me.Btn_OnlineUpdate_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OnlineUpdate_OK.CustomImages.Parent = Me.Btn_OnlineUpdate_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_OnlineUpdate_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OnlineUpdate_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_OnlineUpdate_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_OK.HoverState.Parent = Me.Btn_OnlineUpdate_OK
        Me.Btn_OnlineUpdate_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_OnlineUpdate_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_OnlineUpdate_OK.Name = "Btn_OnlineUpdate_OK"
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.Enabled = True
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.Parent = Me.Btn_OnlineUpdate_OK
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_OnlineUpdate_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OnlineUpdate_OK.TabIndex = 816
        Me.Btn_OnlineUpdate_OK.Text = "確定"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.AutoSize = False
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel3.IsSelectionEnabled = False
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel3.TabIndex = 7
        Me.Guna2HtmlLabel3.Text = "軟體更新<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "系統將自動關閉並執行線上更新<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定更新?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel3.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox6
        '
        Me.Guna2CirclePictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox6.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox6.Image = CType(resources.GetObject("Guna2CirclePictureBox6.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox6.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox6.Name = "Guna2CirclePictureBox6"
        Me.Guna2CirclePictureBox6.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox6.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox6.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox6.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox6.ShadowDecoration.Parent = Me.Guna2CirclePictureBox6
        Me.Guna2CirclePictureBox6.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox6.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox6.TabIndex = 6
        Me.Guna2CirclePictureBox6.TabStop = False
        '
        '權限過期
        '
        Me.權限過期.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.權限過期.Controls.Add(Me.Guna2Panel8)
        Me.Guna2Transition1.SetDecoration(Me.權限過期, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.權限過期.Location = New System.Drawing.Point(4, 5)
        Me.權限過期.Name = "權限過期"
        Me.權限過期.Size = New System.Drawing.Size(367, 425)
        Me.權限過期.TabIndex = 15
        '
        'Guna2Panel8
        '
        Me.Guna2Panel8.BorderRadius = 12
        Me.Guna2Panel8.Controls.Add(Me.Btn_Deadline_Cancel)
        Me.Guna2Panel8.Controls.Add(Me.Btn_Deadline_OK)
        Me.Guna2Panel8.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2Panel8.Controls.Add(Me.Guna2CirclePictureBox11)
        Me.Guna2Panel8.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel8.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel8.Name = "Guna2Panel8"
        Me.Guna2Panel8.ShadowDecoration.Parent = Me.Guna2Panel8
        Me.Guna2Panel8.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel8.TabIndex = 11219
        '
        'Btn_Deadline_Cancel
        '
        Me.Btn_Deadline_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Deadline_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Deadline_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Deadline_Cancel.BorderRadius = 6
        Me.Btn_Deadline_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Deadline_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Deadline_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Deadline_Cancel.CheckedState.Parent = Me.Btn_Deadline_Cancel
        Me.Btn_Deadline_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Deadline_Cancel.CustomImages.Parent = Me.Btn_Deadline_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Deadline_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Deadline_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Deadline_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Deadline_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Deadline_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Deadline_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Deadline_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Deadline_Cancel.HoverState.Parent = Me.Btn_Deadline_Cancel
        Me.Btn_Deadline_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Deadline_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Deadline_Cancel.Name = "Btn_Deadline_Cancel"
        Me.Btn_Deadline_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Deadline_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Deadline_Cancel.ShadowDecoration.Parent = Me.Btn_Deadline_Cancel
        Me.Btn_Deadline_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Deadline_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Deadline_Cancel.TabIndex = 817
        Me.Btn_Deadline_Cancel.Text = "取消"
        '
        'Btn_Deadline_OK
        '
        Me.Btn_Deadline_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Deadline_OK.Animated = True
        Me.Btn_Deadline_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Deadline_OK.BorderRadius = 6
        Me.Btn_Deadline_OK.CheckedState.Parent = Me.Btn_Deadline_OK
        Me.Btn_Deadline_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Deadline_OK.CustomImages.Parent = Me.Btn_Deadline_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Deadline_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Deadline_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Deadline_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Deadline_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Deadline_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Deadline_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Deadline_OK.HoverState.Parent = Me.Btn_Deadline_OK
        Me.Btn_Deadline_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Deadline_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Deadline_OK.Name = "Btn_Deadline_OK"
        Me.Btn_Deadline_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Deadline_OK.ShadowDecoration.Enabled = True
        Me.Btn_Deadline_OK.ShadowDecoration.Parent = Me.Btn_Deadline_OK
        Me.Btn_Deadline_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Deadline_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Deadline_OK.TabIndex = 816
        Me.Btn_Deadline_OK.Text = "確定"
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.AutoSize = False
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel4.IsSelectionEnabled = False
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel4.TabIndex = 7
        Me.Guna2HtmlLabel4.Text = "權限過期<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請至官網選購續延方案<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "是否前往方案選購?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel4.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox11
        '
        Me.Guna2CirclePictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox11.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox11.Image = CType(resources.GetObject("Guna2CirclePictureBox11.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox11.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox11.Name = "Guna2CirclePictureBox11"
        Me.Guna2CirclePictureBox11.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox11.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox11.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox11.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox11.ShadowDecoration.Parent = Me.Guna2CirclePictureBox11
        Me.Guna2CirclePictureBox11.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox11.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox11.TabIndex = 6
        Me.Guna2CirclePictureBox11.TabStop = False
        '
        '設備未連
        '
        Me.設備未連.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備未連.Controls.Add(Me.Guna2Panel9)
        Me.Guna2Transition1.SetDecoration(Me.設備未連, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備未連.Location = New System.Drawing.Point(4, 5)
        Me.設備未連.Name = "設備未連"
        Me.設備未連.Size = New System.Drawing.Size(367, 425)
        Me.設備未連.TabIndex = 16
        '
        'Guna2Panel9
        '
        Me.Guna2Panel9.BorderRadius = 12
        Me.Guna2Panel9.Controls.Add(Me.Btn_NotConnect_OK)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Device_NotConnect)
        Me.Guna2Panel9.Controls.Add(Me.Guna2CirclePictureBox12)
        Me.Guna2Panel9.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel9.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel9.Name = "Guna2Panel9"
        Me.Guna2Panel9.ShadowDecoration.Parent = Me.Guna2Panel9
        Me.Guna2Panel9.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel9.TabIndex = 11219
        '
        'Btn_NotConnect_OK
        '
        Me.Btn_NotConnect_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_NotConnect_OK.Animated = True
        Me.Btn_NotConnect_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_NotConnect_OK.BorderRadius = 6
        Me.Btn_NotConnect_OK.CheckedState.Parent = Me.Btn_NotConnect_OK
        Me.Btn_NotConnect_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_NotConnect_OK.CustomImages.Parent = Me.Btn_NotConnect_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_NotConnect_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_NotConnect_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_NotConnect_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_NotConnect_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_NotConnect_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_NotConnect_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_NotConnect_OK.HoverState.Parent = Me.Btn_NotConnect_OK
        Me.Btn_NotConnect_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_NotConnect_OK.Location = New System.Drawing.Point(105, 354)
        Me.Btn_NotConnect_OK.Name = "Btn_NotConnect_OK"
        Me.Btn_NotConnect_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_NotConnect_OK.ShadowDecoration.Enabled = True
        Me.Btn_NotConnect_OK.ShadowDecoration.Parent = Me.Btn_NotConnect_OK
        Me.Btn_NotConnect_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_NotConnect_OK.Size = New System.Drawing.Size(157, 38)
        Me.Btn_NotConnect_OK.TabIndex = 816
        Me.Btn_NotConnect_OK.Text = "確定"
        '
        'Lab_Device_NotConnect
        '
        Me.Lab_Device_NotConnect.AutoSize = False
        Me.Lab_Device_NotConnect.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_NotConnect, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_NotConnect.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_NotConnect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Device_NotConnect.IsSelectionEnabled = False
        Me.Lab_Device_NotConnect.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Device_NotConnect.Name = "Lab_Device_NotConnect"
        Me.Lab_Device_NotConnect.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Device_NotConnect.TabIndex = 7
        Me.Lab_Device_NotConnect.Text = "劵商 : xxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帳號 : xxx-xxxxxxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下單設備未進行連線 !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Device_NotConnect.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox12
        '
        Me.Guna2CirclePictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox12.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox12.Image = CType(resources.GetObject("Guna2CirclePictureBox12.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox12.Location = New System.Drawing.Point(136, 62)
        Me.Guna2CirclePictureBox12.Name = "Guna2CirclePictureBox12"
        Me.Guna2CirclePictureBox12.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox12.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox12.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox12.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox12.ShadowDecoration.Parent = Me.Guna2CirclePictureBox12
        Me.Guna2CirclePictureBox12.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox12.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox12.TabIndex = 6
        Me.Guna2CirclePictureBox12.TabStop = False
        '
        '設備使用
        '
        Me.設備使用.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備使用.Controls.Add(Me.Guna2Panel10)
        Me.Guna2Transition1.SetDecoration(Me.設備使用, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備使用.Location = New System.Drawing.Point(4, 5)
        Me.設備使用.Name = "設備使用"
        Me.設備使用.Size = New System.Drawing.Size(367, 425)
        Me.設備使用.TabIndex = 17
        '
        'Guna2Panel10
        '
        Me.Guna2Panel10.BorderRadius = 12
        Me.Guna2Panel10.Controls.Add(Me.Btn_DeviceUsing_OK)
        Me.Guna2Panel10.Controls.Add(Me.Lab_Device_Using)
        Me.Guna2Panel10.Controls.Add(Me.Guna2CirclePictureBox13)
        Me.Guna2Panel10.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel10.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel10.Name = "Guna2Panel10"
        Me.Guna2Panel10.ShadowDecoration.Parent = Me.Guna2Panel10
        Me.Guna2Panel10.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel10.TabIndex = 11220
        '
        'Btn_DeviceUsing_OK
        '
        Me.Btn_DeviceUsing_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_DeviceUsing_OK.Animated = True
        Me.Btn_DeviceUsing_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_DeviceUsing_OK.BorderRadius = 6
        Me.Btn_DeviceUsing_OK.CheckedState.Parent = Me.Btn_DeviceUsing_OK
        Me.Btn_DeviceUsing_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_DeviceUsing_OK.CustomImages.Parent = Me.Btn_DeviceUsing_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_DeviceUsing_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_DeviceUsing_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_DeviceUsing_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_DeviceUsing_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_DeviceUsing_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_DeviceUsing_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_DeviceUsing_OK.HoverState.Parent = Me.Btn_DeviceUsing_OK
        Me.Btn_DeviceUsing_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_DeviceUsing_OK.Location = New System.Drawing.Point(105, 354)
        Me.Btn_DeviceUsing_OK.Name = "Btn_DeviceUsing_OK"
        Me.Btn_DeviceUsing_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_DeviceUsing_OK.ShadowDecoration.Enabled = True
        Me.Btn_DeviceUsing_OK.ShadowDecoration.Parent = Me.Btn_DeviceUsing_OK
        Me.Btn_DeviceUsing_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_DeviceUsing_OK.Size = New System.Drawing.Size(157, 38)
        Me.Btn_DeviceUsing_OK.TabIndex = 816
        Me.Btn_DeviceUsing_OK.Text = "確定"
        '
        'Lab_Device_Using
        '
        Me.Lab_Device_Using.AutoSize = False
        Me.Lab_Device_Using.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_Using, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_Using.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_Using.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Device_Using.IsSelectionEnabled = False
        Me.Lab_Device_Using.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Device_Using.Name = "Lab_Device_Using"
        Me.Lab_Device_Using.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Device_Using.TabIndex = 7
        Me.Lab_Device_Using.Text = "劵商 : xxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帳號 : xxx-xxxxxxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下單設備使用中，無法刪除 !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Device_Using.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CirclePictureBox13
        '
        Me.Guna2CirclePictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox13.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox13.Image = CType(resources.GetObject("Guna2CirclePictureBox13.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox13.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox13.Name = "Guna2CirclePictureBox13"
        Me.Guna2CirclePictureBox13.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox13.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox13.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox13.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox13.ShadowDecoration.Parent = Me.Guna2CirclePictureBox13
        Me.Guna2CirclePictureBox13.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox13.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox13.TabIndex = 6
        Me.Guna2CirclePictureBox13.TabStop = False
        '
        '設備刪除
        '
        Me.設備刪除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備刪除.Controls.Add(Me.Guna2Panel11)
        Me.Guna2Transition1.SetDecoration(Me.設備刪除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備刪除.Location = New System.Drawing.Point(4, 5)
        Me.設備刪除.Name = "設備刪除"
        Me.設備刪除.Size = New System.Drawing.Size(367, 425)
        Me.設備刪除.TabIndex = 18
        '
        'Guna2Panel11
        '
        Me.Guna2Panel11.BorderRadius = 12
        Me.Guna2Panel11.Controls.Add(Me.Btn_Device_Del_Cancel)
        Me.Guna2Panel11.Controls.Add(Me.Btn_Device_Del_OK)
        Me.Guna2Panel11.Controls.Add(Me.Lab_Device_Del)
        Me.Guna2Panel11.Controls.Add(Me.Guna2CirclePictureBox14)
        Me.Guna2Panel11.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
    End Sub

End Class
