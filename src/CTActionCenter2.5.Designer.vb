Partial Class CTActionCenter2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel11.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel11.Name = "Guna2Panel11"
        Me.Guna2Panel11.ShadowDecoration.Parent = Me.Guna2Panel11
        Me.Guna2Panel11.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel11.TabIndex = 11214
        Me.Btn_Device_Del_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Device_Del_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Del_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Device_Del_Cancel.BorderRadius = 6
        Me.Btn_Device_Del_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Del_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Del_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Del_Cancel.CheckedState.Parent = Me.Btn_Device_Del_Cancel
        Me.Btn_Device_Del_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Device_Del_Cancel.CustomImages.Parent = Me.Btn_Device_Del_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Device_Del_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Device_Del_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Del_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Del_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Device_Del_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Del_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Del_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Del_Cancel.HoverState.Parent = Me.Btn_Device_Del_Cancel
        Me.Btn_Device_Del_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Device_Del_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Device_Del_Cancel.Name = "Btn_Device_Del_Cancel"
        Me.Btn_Device_Del_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Del_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Device_Del_Cancel.ShadowDecoration.Parent = Me.Btn_Device_Del_Cancel
        Me.Btn_Device_Del_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Device_Del_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Device_Del_Cancel.TabIndex = 817
        Me.Btn_Device_Del_Cancel.Text = "取消"
        Me.Btn_Device_Del_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Device_Del_OK.Animated = True
        Me.Btn_Device_Del_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Del_OK.BorderRadius = 6
        Me.Btn_Device_Del_OK.CheckedState.Parent = Me.Btn_Device_Del_OK
        Me.Btn_Device_Del_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Device_Del_OK.CustomImages.Parent = Me.Btn_Device_Del_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Device_Del_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Device_Del_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Del_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Del_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Device_Del_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Device_Del_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Del_OK.HoverState.Parent = Me.Btn_Device_Del_OK
        Me.Btn_Device_Del_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Device_Del_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Device_Del_OK.Name = "Btn_Device_Del_OK"
        Me.Btn_Device_Del_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Device_Del_OK.ShadowDecoration.Enabled = True
        Me.Btn_Device_Del_OK.ShadowDecoration.Parent = Me.Btn_Device_Del_OK
        Me.Btn_Device_Del_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Device_Del_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Device_Del_OK.TabIndex = 816
        Me.Btn_Device_Del_OK.Text = "確定"
        Me.Lab_Device_Del.AutoSize = False
        Me.Lab_Device_Del.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_Del, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_Del.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_Del.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Device_Del.IsSelectionEnabled = False
        Me.Lab_Device_Del.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Device_Del.Name = "Lab_Device_Del"
        Me.Lab_Device_Del.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Device_Del.TabIndex = 7
        Me.Lab_Device_Del.Text = "劵商 : xxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帳號 : xxx-xxxxxxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定要刪除此下單設備 ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Device_Del.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox14.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox14.Image = CType(resources.GetObject("Guna2CirclePictureBox14.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox14.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox14.Name = "Guna2CirclePictureBox14"
        Me.Guna2CirclePictureBox14.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox14.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox14.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox14.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox14.ShadowDecoration.Parent = Me.Guna2CirclePictureBox14
        Me.Guna2CirclePictureBox14.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox14.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox14.TabIndex = 6
        Me.Guna2CirclePictureBox14.TabStop = False
        Me.設備上限.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備上限.Controls.Add(Me.Guna2Panel12)
        Me.Guna2Transition1.SetDecoration(Me.設備上限, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備上限.Location = New System.Drawing.Point(4, 5)
        Me.設備上限.Name = "設備上限"
        Me.設備上限.Size = New System.Drawing.Size(367, 425)
        Me.設備上限.TabIndex = 19
        Me.Guna2Panel12.BorderRadius = 12
        Me.Guna2Panel12.Controls.Add(Me.Lab_Device_LimitQty_OK)
        Me.Guna2Panel12.Controls.Add(Me.Lab_Device_LimintQty)
        Me.Guna2Panel12.Controls.Add(Me.Guna2CirclePictureBox15)
        Me.Guna2Panel12.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel12.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel12.Name = "Guna2Panel12"
        Me.Guna2Panel12.ShadowDecoration.Parent = Me.Guna2Panel12
        Me.Guna2Panel12.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel12.TabIndex = 11221
        Me.Lab_Device_LimitQty_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lab_Device_LimitQty_OK.Animated = True
        Me.Lab_Device_LimitQty_OK.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Device_LimitQty_OK.BorderRadius = 6
        Me.Lab_Device_LimitQty_OK.CheckedState.Parent = Me.Lab_Device_LimitQty_OK
        Me.Lab_Device_LimitQty_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_Device_LimitQty_OK.CustomImages.Parent = Me.Lab_Device_LimitQty_OK
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_LimitQty_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_LimitQty_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_Device_LimitQty_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_LimitQty_OK.ForeColor = System.Drawing.Color.White
        Me.Lab_Device_LimitQty_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Lab_Device_LimitQty_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_LimitQty_OK.HoverState.Parent = Me.Lab_Device_LimitQty_OK
        Me.Lab_Device_LimitQty_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Lab_Device_LimitQty_OK.Location = New System.Drawing.Point(105, 354)
        Me.Lab_Device_LimitQty_OK.Name = "Lab_Device_LimitQty_OK"
        Me.Lab_Device_LimitQty_OK.ShadowDecoration.BorderRadius = 11
        Me.Lab_Device_LimitQty_OK.ShadowDecoration.Enabled = True
        Me.Lab_Device_LimitQty_OK.ShadowDecoration.Parent = Me.Lab_Device_LimitQty_OK
        Me.Lab_Device_LimitQty_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Lab_Device_LimitQty_OK.Size = New System.Drawing.Size(157, 38)
        Me.Lab_Device_LimitQty_OK.TabIndex = 816
        Me.Lab_Device_LimitQty_OK.Text = "確定"
        Me.Lab_Device_LimintQty.AutoSize = False
        Me.Lab_Device_LimintQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_LimintQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_LimintQty.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_LimintQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Device_LimintQty.IsSelectionEnabled = False
        Me.Lab_Device_LimintQty.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Device_LimintQty.Name = "Lab_Device_LimintQty"
        Me.Lab_Device_LimintQty.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Device_LimintQty.TabIndex = 7
        Me.Lab_Device_LimintQty.Text = "下單設備已超過開啟數量<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入門版 : 2台 <p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請升級進階版本 !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Device_LimintQty.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox15.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox15.Image = CType(resources.GetObject("Guna2CirclePictureBox15.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox15.Location = New System.Drawing.Point(136, 62)
        Me.Guna2CirclePictureBox15.Name = "Guna2CirclePictureBox15"
        Me.Guna2CirclePictureBox15.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox15.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox15.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox15.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox15.ShadowDecoration.Parent = Me.Guna2CirclePictureBox15
        Me.Guna2CirclePictureBox15.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox15.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox15.TabIndex = 6
        Me.Guna2CirclePictureBox15.TabStop = False
        Me.免責聲明.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.免責聲明.Controls.Add(Me.Guna2Panel13)
        Me.Guna2Transition1.SetDecoration(Me.免責聲明, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.免責聲明.Location = New System.Drawing.Point(4, 5)
        Me.免責聲明.Name = "免責聲明"
        Me.免責聲明.Size = New System.Drawing.Size(367, 425)
        Me.免責聲明.TabIndex = 20
        Me.Guna2Panel13.BorderRadius = 12
        Me.Guna2Panel13.Controls.Add(Me.Btn_TradSwitch_Cancel)
        Me.Guna2Panel13.Controls.Add(Me.Btn_TradSwitch_OK)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2Panel13.Controls.Add(Me.Guna2CirclePictureBox16)
        Me.Guna2Panel13.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel13.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel13.Name = "Guna2Panel13"
        Me.Guna2Panel13.ShadowDecoration.Parent = Me.Guna2Panel13
        Me.Guna2Panel13.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel13.TabIndex = 11220
        Me.Btn_TradSwitch_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_TradSwitch_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.BorderRadius = 6
        Me.Btn_TradSwitch_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.CheckedState.Parent = Me.Btn_TradSwitch_Cancel
        Me.Btn_TradSwitch_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_TradSwitch_Cancel.CustomImages.Parent = Me.Btn_TradSwitch_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_TradSwitch_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_TradSwitch_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.HoverState.Parent = Me.Btn_TradSwitch_Cancel
        Me.Btn_TradSwitch_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_TradSwitch_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_TradSwitch_Cancel.Name = "Btn_TradSwitch_Cancel"
        Me.Btn_TradSwitch_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_TradSwitch_Cancel.ShadowDecoration.Parent = Me.Btn_TradSwitch_Cancel
        Me.Btn_TradSwitch_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_TradSwitch_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_TradSwitch_Cancel.TabIndex = 817
        Me.Btn_TradSwitch_Cancel.Text = "取消"
        Me.Btn_TradSwitch_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_TradSwitch_OK.Animated = True
        Me.Btn_TradSwitch_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_OK.BorderRadius = 6
        Me.Btn_TradSwitch_OK.CheckedState.Parent = Me.Btn_TradSwitch_OK
        Me.Btn_TradSwitch_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_TradSwitch_OK.CustomImages.Parent = Me.Btn_TradSwitch_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_TradSwitch_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_TradSwitch_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_TradSwitch_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_TradSwitch_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_OK.HoverState.Parent = Me.Btn_TradSwitch_OK
        Me.Btn_TradSwitch_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_TradSwitch_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_TradSwitch_OK.Name = "Btn_TradSwitch_OK"
        Me.Btn_TradSwitch_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_TradSwitch_OK.ShadowDecoration.Enabled = True
        Me.Btn_TradSwitch_OK.ShadowDecoration.Parent = Me.Btn_TradSwitch_OK
        Me.Btn_TradSwitch_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_TradSwitch_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_TradSwitch_OK.TabIndex = 816
        Me.Btn_TradSwitch_OK.Text = "確定"
        Me.Guna2HtmlLabel5.AutoSize = False
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel5.IsSelectionEnabled = False
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(10, 185)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(344, 136)
        Me.Guna2HtmlLabel5.TabIndex = 7
        Me.Guna2HtmlLabel5.Text = "按下【確定】代表您了解並同意使用API的服務應自行承擔所有下單風險。投資人須瞭解電子交易有可能因網路擁塞、網路斷線、斷電或電腦當機 等不可抗力的情況，" &
    " 使用者必須承擔上述風險，CT策略交易平台無須對您所發生的任" &
    "何狀況負擔責任。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel5.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox16.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox16.Image = CType(resources.GetObject("Guna2CirclePictureBox16.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox16.Location = New System.Drawing.Point(134, 62)
        Me.Guna2CirclePictureBox16.Name = "Guna2CirclePictureBox16"
        Me.Guna2CirclePictureBox16.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox16.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox16.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox16.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox16.ShadowDecoration.Parent = Me.Guna2CirclePictureBox16
        Me.Guna2CirclePictureBox16.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox16.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox16.TabIndex = 6
        Me.Guna2CirclePictureBox16.TabStop = False
        Me.績效刪除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.績效刪除.Controls.Add(Me.Guna2Panel14)
        Me.Guna2Transition1.SetDecoration(Me.績效刪除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.績效刪除.Location = New System.Drawing.Point(4, 5)
        Me.績效刪除.Name = "績效刪除"
        Me.績效刪除.Size = New System.Drawing.Size(367, 425)
        Me.績效刪除.TabIndex = 21
        Me.Guna2Panel14.BorderRadius = 12
        Me.Guna2Panel14.Controls.Add(Me.Bnt_Del_Report_Cancel)
        Me.Guna2Panel14.Controls.Add(Me.Bnt_Del_Report_OK)
        Me.Guna2Panel14.Controls.Add(Me.Lab_Del_Report)
        Me.Guna2Panel14.Controls.Add(Me.Guna2CirclePictureBox17)
        Me.Guna2Panel14.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel14.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel14.Name = "Guna2Panel14"
        Me.Guna2Panel14.ShadowDecoration.Parent = Me.Guna2Panel14
        Me.Guna2Panel14.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel14.TabIndex = 11219
        Me.Bnt_Del_Report_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bnt_Del_Report_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Bnt_Del_Report_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.BorderRadius = 6
        Me.Bnt_Del_Report_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Del_Report_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.CheckedState.Parent = Me.Bnt_Del_Report_Cancel
        Me.Bnt_Del_Report_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bnt_Del_Report_Cancel.CustomImages.Parent = Me.Bnt_Del_Report_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Bnt_Del_Report_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Bnt_Del_Report_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Bnt_Del_Report_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Del_Report_Cancel.ForeColor = System.Drawing.Color.White
        Me.Bnt_Del_Report_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Del_Report_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.HoverState.Parent = Me.Bnt_Del_Report_Cancel
        Me.Bnt_Del_Report_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Bnt_Del_Report_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Bnt_Del_Report_Cancel.Name = "Bnt_Del_Report_Cancel"
        Me.Bnt_Del_Report_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Bnt_Del_Report_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Bnt_Del_Report_Cancel.ShadowDecoration.Parent = Me.Bnt_Del_Report_Cancel
        Me.Bnt_Del_Report_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Bnt_Del_Report_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Bnt_Del_Report_Cancel.TabIndex = 817
        Me.Bnt_Del_Report_Cancel.Text = "取消"
        Me.Bnt_Del_Report_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bnt_Del_Report_OK.Animated = True
        Me.Bnt_Del_Report_OK.BackColor = System.Drawing.Color.Transparent
        Me.Bnt_Del_Report_OK.BorderRadius = 6
        Me.Bnt_Del_Report_OK.CheckedState.Parent = Me.Bnt_Del_Report_OK
        Me.Bnt_Del_Report_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bnt_Del_Report_OK.CustomImages.Parent = Me.Bnt_Del_Report_OK
        Me.Guna2Transition1.SetDecoration(Me.Bnt_Del_Report_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Bnt_Del_Report_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Bnt_Del_Report_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Del_Report_OK.ForeColor = System.Drawing.Color.White
        Me.Bnt_Del_Report_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Bnt_Del_Report_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Del_Report_OK.HoverState.Parent = Me.Bnt_Del_Report_OK
        Me.Bnt_Del_Report_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Bnt_Del_Report_OK.Location = New System.Drawing.Point(53, 354)
        Me.Bnt_Del_Report_OK.Name = "Bnt_Del_Report_OK"
        Me.Bnt_Del_Report_OK.ShadowDecoration.BorderRadius = 11
        Me.Bnt_Del_Report_OK.ShadowDecoration.Enabled = True
        Me.Bnt_Del_Report_OK.ShadowDecoration.Parent = Me.Bnt_Del_Report_OK
        Me.Bnt_Del_Report_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Bnt_Del_Report_OK.Size = New System.Drawing.Size(121, 38)
        Me.Bnt_Del_Report_OK.TabIndex = 816
        Me.Bnt_Del_Report_OK.Text = "確定"
        Me.Lab_Del_Report.AutoSize = False
        Me.Lab_Del_Report.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_Report, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Report.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Report.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Del_Report.IsSelectionEnabled = False
        Me.Lab_Del_Report.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Report.Name = "Lab_Del_Report"
        Me.Lab_Del_Report.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Report.TabIndex = 7
        Me.Lab_Del_Report.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連同績效報告資料一併刪除<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_Report.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox17.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox17.Image = CType(resources.GetObject("Guna2CirclePictureBox17.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox17.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox17.Name = "Guna2CirclePictureBox17"
        Me.Guna2CirclePictureBox17.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox17.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox17.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox17.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox17.ShadowDecoration.Parent = Me.Guna2CirclePictureBox17
        Me.Guna2CirclePictureBox17.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox17.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox17.TabIndex = 6
        Me.Guna2CirclePictureBox17.TabStop = False
        Me.設備登出.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備登出.Controls.Add(Me.Guna2Panel15)
        Me.Guna2Transition1.SetDecoration(Me.設備登出, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備登出.Location = New System.Drawing.Point(4, 5)
        Me.設備登出.Name = "設備登出"
        Me.設備登出.Size = New System.Drawing.Size(367, 425)
        Me.設備登出.TabIndex = 22
        Me.Guna2Panel15.BorderRadius = 12
        Me.Guna2Panel15.Controls.Add(Me.Btn_Device_Exit_Cancel)
        Me.Guna2Panel15.Controls.Add(Me.Btn_Device_Exit_OK)
        Me.Guna2Panel15.Controls.Add(Me.Lab_Device_Exit)
        Me.Guna2Panel15.Controls.Add(Me.Guna2CirclePictureBox23)
        Me.Guna2Panel15.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel15.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel15.Name = "Guna2Panel15"
        Me.Guna2Panel15.ShadowDecoration.Parent = Me.Guna2Panel15
        Me.Guna2Panel15.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel15.TabIndex = 11220
        Me.Btn_Device_Exit_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Device_Exit_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Exit_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.BorderRadius = 6
        Me.Btn_Device_Exit_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Exit_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.CheckedState.Parent = Me.Btn_Device_Exit_Cancel
        Me.Btn_Device_Exit_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Device_Exit_Cancel.CustomImages.Parent = Me.Btn_Device_Exit_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Device_Exit_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Device_Exit_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Exit_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Exit_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Device_Exit_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Exit_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.HoverState.Parent = Me.Btn_Device_Exit_Cancel
        Me.Btn_Device_Exit_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Device_Exit_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Device_Exit_Cancel.Name = "Btn_Device_Exit_Cancel"
        Me.Btn_Device_Exit_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Device_Exit_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Device_Exit_Cancel.ShadowDecoration.Parent = Me.Btn_Device_Exit_Cancel
        Me.Btn_Device_Exit_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Device_Exit_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Device_Exit_Cancel.TabIndex = 817
        Me.Btn_Device_Exit_Cancel.Text = "取消"
        Me.Btn_Device_Exit_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Device_Exit_OK.Animated = True
        Me.Btn_Device_Exit_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Device_Exit_OK.BorderRadius = 6
        Me.Btn_Device_Exit_OK.CheckedState.Parent = Me.Btn_Device_Exit_OK
        Me.Btn_Device_Exit_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Device_Exit_OK.CustomImages.Parent = Me.Btn_Device_Exit_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Device_Exit_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Device_Exit_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Device_Exit_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Exit_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Device_Exit_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Device_Exit_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Device_Exit_OK.HoverState.Parent = Me.Btn_Device_Exit_OK
        Me.Btn_Device_Exit_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Device_Exit_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Device_Exit_OK.Name = "Btn_Device_Exit_OK"
        Me.Btn_Device_Exit_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Device_Exit_OK.ShadowDecoration.Enabled = True
        Me.Btn_Device_Exit_OK.ShadowDecoration.Parent = Me.Btn_Device_Exit_OK
        Me.Btn_Device_Exit_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Device_Exit_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Device_Exit_OK.TabIndex = 816
        Me.Btn_Device_Exit_OK.Text = "確定"
        Me.Lab_Device_Exit.AutoSize = False
        Me.Lab_Device_Exit.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Device_Exit, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Device_Exit.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Device_Exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Device_Exit.IsSelectionEnabled = False
        Me.Lab_Device_Exit.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Device_Exit.Name = "Lab_Device_Exit"
        Me.Lab_Device_Exit.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Device_Exit.TabIndex = 7
        Me.Lab_Device_Exit.Text = "劵商 : xxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "帳號 : xxx-xxxxxxx<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定登出下單設備?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Device_Exit.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox23.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox23.Image = CType(resources.GetObject("Guna2CirclePictureBox23.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox23.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox23.Name = "Guna2CirclePictureBox23"
        Me.Guna2CirclePictureBox23.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox23.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox23.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox23.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox23.ShadowDecoration.Parent = Me.Guna2CirclePictureBox23
        Me.Guna2CirclePictureBox23.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox23.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox23.TabIndex = 6
        Me.Guna2CirclePictureBox23.TabStop = False
        Me.關閉監控.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.關閉監控.Controls.Add(Me.Guna2Panel16)
        Me.Guna2Transition1.SetDecoration(Me.關閉監控, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.關閉監控.Location = New System.Drawing.Point(4, 5)
        Me.關閉監控.Name = "關閉監控"
        Me.關閉監控.Size = New System.Drawing.Size(367, 425)
        Me.關閉監控.TabIndex = 23
        Me.Guna2Panel16.BorderRadius = 12
        Me.Guna2Panel16.Controls.Add(Me.Btn_GPview_SetStop_Cancel)
        Me.Guna2Panel16.Controls.Add(Me.Btn_GPview_SetStop_OK)
        Me.Guna2Panel16.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2Panel16.Controls.Add(Me.Guna2CirclePictureBox24)
        Me.Guna2Panel16.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel16.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel16.Name = "Guna2Panel16"
        Me.Guna2Panel16.ShadowDecoration.Parent = Me.Guna2Panel16
        Me.Guna2Panel16.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel16.TabIndex = 11219
        Me.Btn_GPview_SetStop_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_GPview_SetStop_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_GPview_SetStop_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_GPview_SetStop_Cancel.BorderRadius = 6
        Me.Btn_GPview_SetStop_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_GPview_SetStop_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GPview_SetStop_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_GPview_SetStop_Cancel.CheckedState.Parent = Me.Btn_GPview_SetStop_Cancel
        Me.Btn_GPview_SetStop_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_GPview_SetStop_Cancel.CustomImages.Parent = Me.Btn_GPview_SetStop_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_GPview_SetStop_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_GPview_SetStop_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_GPview_SetStop_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GPview_SetStop_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_GPview_SetStop_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_GPview_SetStop_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GPview_SetStop_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_GPview_SetStop_Cancel.HoverState.Parent = Me.Btn_GPview_SetStop_Cancel
        Me.Btn_GPview_SetStop_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_GPview_SetStop_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_GPview_SetStop_Cancel.Name = "Btn_GPview_SetStop_Cancel"
        Me.Btn_GPview_SetStop_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_GPview_SetStop_Cancel.ShadowDecoration.Parent = Me.Btn_GPview_SetStop_Cancel
        Me.Btn_GPview_SetStop_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_GPview_SetStop_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_GPview_SetStop_Cancel.TabIndex = 817
        Me.Btn_GPview_SetStop_Cancel.Text = "取消"
        Me.Btn_GPview_SetStop_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_GPview_SetStop_OK.Animated = True
        Me.Btn_GPview_SetStop_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_GPview_SetStop_OK.BorderRadius = 6
        Me.Btn_GPview_SetStop_OK.CheckedState.Parent = Me.Btn_GPview_SetStop_OK
        Me.Btn_GPview_SetStop_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_GPview_SetStop_OK.CustomImages.Parent = Me.Btn_GPview_SetStop_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_GPview_SetStop_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_GPview_SetStop_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_GPview_SetStop_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GPview_SetStop_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_GPview_SetStop_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_GPview_SetStop_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GPview_SetStop_OK.HoverState.Parent = Me.Btn_GPview_SetStop_OK
        Me.Btn_GPview_SetStop_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_GPview_SetStop_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_GPview_SetStop_OK.Name = "Btn_GPview_SetStop_OK"
        Me.Btn_GPview_SetStop_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_GPview_SetStop_OK.ShadowDecoration.Enabled = True
        Me.Btn_GPview_SetStop_OK.ShadowDecoration.Parent = Me.Btn_GPview_SetStop_OK
        Me.Btn_GPview_SetStop_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_GPview_SetStop_OK.Size = New System.Drawing.Size(121, 38)
    End Sub

End Class
