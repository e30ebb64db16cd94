Partial Class CTActionCenter2
    Inherits Form

    'NOTE: 下列程序為 Windows Form 設計工具所需的
    '程序。
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        Me.Btn_Edit_Strategy_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.CheckedState.Parent = Me.Btn_Edit_Strategy_Cancel
        Me.Btn_Edit_Strategy_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Edit_Strategy_Cancel.CustomImages.Parent = Me.Btn_Edit_Strategy_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Edit_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Edit_Strategy_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Edit_Strategy_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Edit_Strategy_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Edit_Strategy_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Edit_Strategy_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.HoverState.Parent = Me.Btn_Edit_Strategy_Cancel
        Me.Btn_Edit_Strategy_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Edit_Strategy_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Edit_Strategy_Cancel.Name = "Btn_Edit_Strategy_Cancel"
        Me.Btn_Edit_Strategy_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Edit_Strategy_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Edit_Strategy_Cancel.ShadowDecoration.Parent = Me.Btn_Edit_Strategy_Cancel
        Me.Btn_Edit_Strategy_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Edit_Strategy_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Edit_Strategy_Cancel.TabIndex = 817
        Me.Btn_Edit_Strategy_Cancel.Text = "取消"
        Me.Btn_Edit_Strategy_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Edit_Strategy_OK.Animated = True
        Me.Btn_Edit_Strategy_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Edit_Strategy_OK.BorderRadius = 6
        Me.Btn_Edit_Strategy_OK.CheckedState.Parent = Me.Btn_Edit_Strategy_OK
        Me.Btn_Edit_Strategy_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Edit_Strategy_OK.CustomImages.Parent = Me.Btn_Edit_Strategy_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Edit_Strategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Edit_Strategy_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Edit_Strategy_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Edit_Strategy_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Edit_Strategy_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Edit_Strategy_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Edit_Strategy_OK.HoverState.Parent = Me.Btn_Edit_Strategy_OK
        Me.Btn_Edit_Strategy_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Edit_Strategy_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Edit_Strategy_OK.Name = "Btn_Edit_Strategy_OK"
        Me.Btn_Edit_Strategy_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Edit_Strategy_OK.ShadowDecoration.Enabled = True
        Me.Btn_Edit_Strategy_OK.ShadowDecoration.Parent = Me.Btn_Edit_Strategy_OK
        Me.Btn_Edit_Strategy_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Edit_Strategy_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Edit_Strategy_OK.TabIndex = 816
        Me.Btn_Edit_Strategy_OK.Text = "確定"
        Me.Lab_Edit_Strategy.AutoSize = False
        Me.Lab_Edit_Strategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Edit_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Edit_Strategy.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Edit_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Edit_Strategy.IsSelectionEnabled = False
        Me.Lab_Edit_Strategy.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Edit_Strategy.Name = "Lab_Edit_Strategy"
        Me.Lab_Edit_Strategy.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Edit_Strategy.TabIndex = 7
        Me.Lab_Edit_Strategy.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "變更停用、反向、權重等參數可能會改變群組部位<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定變更?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Edit_Strategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox8.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox8.Image = CType(resources.GetObject("Guna2CirclePictureBox8.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox8.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox8.Name = "Guna2CirclePictureBox8"
        Me.Guna2CirclePictureBox8.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox8.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox8.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox8.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox8.ShadowDecoration.Parent = Me.Guna2CirclePictureBox8
        Me.Guna2CirclePictureBox8.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox8.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox8.TabIndex = 6
        Me.Guna2CirclePictureBox8.TabStop = False
        Me.策略解除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.策略解除.Controls.Add(Me.Guna2Panel47)
        Me.Guna2Transition1.SetDecoration(Me.策略解除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.策略解除.Location = New System.Drawing.Point(4, 5)
        Me.策略解除.Margin = New System.Windows.Forms.Padding(0)
        Me.策略解除.Name = "策略解除"
        Me.策略解除.Size = New System.Drawing.Size(367, 425)
        Me.策略解除.TabIndex = 5
        Me.Guna2Panel47.BorderRadius = 12
        Me.Guna2Panel47.Controls.Add(Me.LabProgress_CancelStrategy)
        Me.Guna2Panel47.Controls.Add(Me.picProgress_CancelStrategy)
        Me.Guna2Panel47.Controls.Add(Me.Btn_Cancel_Strategy_Cancel)
        Me.Guna2Panel47.Controls.Add(Me.Btn_Cancel_Strategy_OK)
        Me.Guna2Panel47.Controls.Add(Me.Lab_Cancel_Strategy)
        Me.Guna2Panel47.Controls.Add(Me.Guna2CirclePictureBox19)
        Me.Guna2Panel47.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel47, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel47.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel47.Name = "Guna2Panel47"
        Me.Guna2Panel47.ShadowDecoration.Parent = Me.Guna2Panel47
        Me.Guna2Panel47.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel47.TabIndex = 11218
        Me.LabProgress_CancelStrategy.AutoSize = False
        Me.LabProgress_CancelStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.LabProgress_CancelStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.LabProgress_CancelStrategy.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabProgress_CancelStrategy.ForeColor = System.Drawing.Color.White
        Me.LabProgress_CancelStrategy.Location = New System.Drawing.Point(55, 98)
        Me.LabProgress_CancelStrategy.Name = "LabProgress_CancelStrategy"
        Me.LabProgress_CancelStrategy.Size = New System.Drawing.Size(52, 27)
        Me.LabProgress_CancelStrategy.TabIndex = 11362
        Me.LabProgress_CancelStrategy.Text = "100%"
        Me.LabProgress_CancelStrategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.LabProgress_CancelStrategy.Visible = False
        Me.picProgress_CancelStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.picProgress_CancelStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.picProgress_CancelStrategy.Image = CType(resources.GetObject("picProgress_CancelStrategy.Image"), System.Drawing.Image)
        Me.picProgress_CancelStrategy.Location = New System.Drawing.Point(33, 62)
        Me.picProgress_CancelStrategy.Name = "picProgress_CancelStrategy"
        Me.picProgress_CancelStrategy.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.picProgress_CancelStrategy.ShadowDecoration.Parent = Me.picProgress_CancelStrategy
        Me.picProgress_CancelStrategy.Size = New System.Drawing.Size(96, 96)
        Me.picProgress_CancelStrategy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picProgress_CancelStrategy.TabIndex = 11361
        Me.picProgress_CancelStrategy.TabStop = False
        Me.picProgress_CancelStrategy.UseTransparentBackground = True
        Me.picProgress_CancelStrategy.Visible = False
        Me.Btn_Cancel_Strategy_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel_Strategy_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel_Strategy_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.BorderRadius = 6
        Me.Btn_Cancel_Strategy_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel_Strategy_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.CheckedState.Parent = Me.Btn_Cancel_Strategy_Cancel
        Me.Btn_Cancel_Strategy_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel_Strategy_Cancel.CustomImages.Parent = Me.Btn_Cancel_Strategy_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Cancel_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Cancel_Strategy_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel_Strategy_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel_Strategy_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel_Strategy_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel_Strategy_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.HoverState.Parent = Me.Btn_Cancel_Strategy_Cancel
        Me.Btn_Cancel_Strategy_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Cancel_Strategy_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Cancel_Strategy_Cancel.Name = "Btn_Cancel_Strategy_Cancel"
        Me.Btn_Cancel_Strategy_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Cancel_Strategy_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Cancel_Strategy_Cancel.ShadowDecoration.Parent = Me.Btn_Cancel_Strategy_Cancel
        Me.Btn_Cancel_Strategy_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Cancel_Strategy_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel_Strategy_Cancel.TabIndex = 817
        Me.Btn_Cancel_Strategy_Cancel.Text = "取消"
        Me.Btn_Cancel_Strategy_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel_Strategy_OK.Animated = True
        Me.Btn_Cancel_Strategy_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel_Strategy_OK.BorderRadius = 6
        Me.Btn_Cancel_Strategy_OK.CheckedState.Parent = Me.Btn_Cancel_Strategy_OK
        Me.Btn_Cancel_Strategy_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel_Strategy_OK.CustomImages.Parent = Me.Btn_Cancel_Strategy_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Cancel_Strategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Cancel_Strategy_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel_Strategy_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel_Strategy_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel_Strategy_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Cancel_Strategy_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel_Strategy_OK.HoverState.Parent = Me.Btn_Cancel_Strategy_OK
        Me.Btn_Cancel_Strategy_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Cancel_Strategy_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Cancel_Strategy_OK.Name = "Btn_Cancel_Strategy_OK"
        Me.Btn_Cancel_Strategy_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Cancel_Strategy_OK.ShadowDecoration.Enabled = True
        Me.Btn_Cancel_Strategy_OK.ShadowDecoration.Parent = Me.Btn_Cancel_Strategy_OK
        Me.Btn_Cancel_Strategy_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Cancel_Strategy_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel_Strategy_OK.TabIndex = 816
        Me.Btn_Cancel_Strategy_OK.Text = "確定"
        Me.Lab_Cancel_Strategy.AutoSize = False
        Me.Lab_Cancel_Strategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Cancel_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Cancel_Strategy.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Cancel_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Cancel_Strategy.IsSelectionEnabled = False
        Me.Lab_Cancel_Strategy.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Cancel_Strategy.Name = "Lab_Cancel_Strategy"
        Me.Lab_Cancel_Strategy.Size = New System.Drawing.Size(367, 162)
        Me.Lab_Cancel_Strategy.TabIndex = 7
        Me.Lab_Cancel_Strategy.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "將從 XX群組移除<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移除後可能會改變下單口數<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定移除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Cancel_Strategy.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox19.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox19.Image = CType(resources.GetObject("Guna2CirclePictureBox19.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox19.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox19.Name = "Guna2CirclePictureBox19"
        Me.Guna2CirclePictureBox19.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox19.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox19.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox19.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox19.ShadowDecoration.Parent = Me.Guna2CirclePictureBox19
        Me.Guna2CirclePictureBox19.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox19.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox19.TabIndex = 6
        Me.Guna2CirclePictureBox19.TabStop = False
        Me.群組建立.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.群組建立.Controls.Add(Me.Guna2Panel44)
        Me.Guna2Transition1.SetDecoration(Me.群組建立, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組建立.Location = New System.Drawing.Point(4, 5)
        Me.群組建立.Margin = New System.Windows.Forms.Padding(0)
        Me.群組建立.Name = "群組建立"
        Me.群組建立.Size = New System.Drawing.Size(367, 425)
        Me.群組建立.TabIndex = 3
        Me.Guna2Panel44.BorderRadius = 12
        Me.Guna2Panel44.Controls.Add(Me.Btn_Create_Group_Cancel)
        Me.Guna2Panel44.Controls.Add(Me.Btn_Create_Group_OK)
        Me.Guna2Panel44.Controls.Add(Me.Lab_Create_Group)
        Me.Guna2Panel44.Controls.Add(Me.Guna2CirclePictureBox10)
        Me.Guna2Panel44.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel44, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel44.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel44.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel44.Name = "Guna2Panel44"
        Me.Guna2Panel44.ShadowDecoration.Parent = Me.Guna2Panel44
        Me.Guna2Panel44.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel44.TabIndex = 11216
        Me.Btn_Create_Group_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Create_Group_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Create_Group_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Create_Group_Cancel.BorderRadius = 6
        Me.Btn_Create_Group_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Create_Group_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Create_Group_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Create_Group_Cancel.CheckedState.Parent = Me.Btn_Create_Group_Cancel
        Me.Btn_Create_Group_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Create_Group_Cancel.CustomImages.Parent = Me.Btn_Create_Group_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Create_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Create_Group_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Create_Group_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Create_Group_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Create_Group_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Create_Group_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Create_Group_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Create_Group_Cancel.HoverState.Parent = Me.Btn_Create_Group_Cancel
        Me.Btn_Create_Group_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Create_Group_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Create_Group_Cancel.Name = "Btn_Create_Group_Cancel"
        Me.Btn_Create_Group_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Create_Group_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Create_Group_Cancel.ShadowDecoration.Parent = Me.Btn_Create_Group_Cancel
        Me.Btn_Create_Group_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Create_Group_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Create_Group_Cancel.TabIndex = 817
        Me.Btn_Create_Group_Cancel.Text = "取消"
        Me.Btn_Create_Group_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Create_Group_OK.Animated = True
        Me.Btn_Create_Group_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Create_Group_OK.BorderRadius = 6
        Me.Btn_Create_Group_OK.CheckedState.Parent = Me.Btn_Create_Group_OK
        Me.Btn_Create_Group_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Create_Group_OK.CustomImages.Parent = Me.Btn_Create_Group_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Create_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Create_Group_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Create_Group_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Create_Group_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Create_Group_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Create_Group_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Create_Group_OK.HoverState.Parent = Me.Btn_Create_Group_OK
        Me.Btn_Create_Group_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Create_Group_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Create_Group_OK.Name = "Btn_Create_Group_OK"
        Me.Btn_Create_Group_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Create_Group_OK.ShadowDecoration.Enabled = True
        Me.Btn_Create_Group_OK.ShadowDecoration.Parent = Me.Btn_Create_Group_OK
        Me.Btn_Create_Group_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Create_Group_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Create_Group_OK.TabIndex = 816
        Me.Btn_Create_Group_OK.Text = "確定"
        Me.Lab_Create_Group.AutoSize = False
        Me.Lab_Create_Group.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Create_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Create_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Create_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Create_Group.IsSelectionEnabled = False
        Me.Lab_Create_Group.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Create_Group.Name = "Lab_Create_Group"
        Me.Lab_Create_Group.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Create_Group.TabIndex = 7
        Me.Lab_Create_Group.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "已建立 XX群組<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "是否切換群組清單查看?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Create_Group.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox10.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox10.Image = CType(resources.GetObject("Guna2CirclePictureBox10.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox10.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox10.Name = "Guna2CirclePictureBox10"
        Me.Guna2CirclePictureBox10.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox10.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox10.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox10.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox10.ShadowDecoration.Parent = Me.Guna2CirclePictureBox10
        Me.Guna2CirclePictureBox10.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox10.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox10.TabIndex = 6
        Me.Guna2CirclePictureBox10.TabStop = False
        Me.群組加入.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.群組加入.Controls.Add(Me.Guna2Panel46)
        Me.Guna2Transition1.SetDecoration(Me.群組加入, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組加入.Location = New System.Drawing.Point(4, 5)
        Me.群組加入.Margin = New System.Windows.Forms.Padding(0)
        Me.群組加入.Name = "群組加入"
        Me.群組加入.Size = New System.Drawing.Size(367, 425)
        Me.群組加入.TabIndex = 4
        Me.Guna2Panel46.BorderRadius = 12
        Me.Guna2Panel46.Controls.Add(Me.Btn_Add_Group_Cancel)
        Me.Guna2Panel46.Controls.Add(Me.Btn_Add_Group_OK)
        Me.Guna2Panel46.Controls.Add(Me.Lab_Add_Group)
        Me.Guna2Panel46.Controls.Add(Me.Guna2CirclePictureBox18)
        Me.Guna2Panel46.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel46, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel46.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel46.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel46.Name = "Guna2Panel46"
        Me.Guna2Panel46.ShadowDecoration.Parent = Me.Guna2Panel46
        Me.Guna2Panel46.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel46.TabIndex = 11217
        Me.Btn_Add_Group_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Group_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Group_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Add_Group_Cancel.BorderRadius = 6
        Me.Btn_Add_Group_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Group_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Group_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Group_Cancel.CheckedState.Parent = Me.Btn_Add_Group_Cancel
        Me.Btn_Add_Group_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Group_Cancel.CustomImages.Parent = Me.Btn_Add_Group_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Group_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Group_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Group_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Group_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Group_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Group_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Group_Cancel.HoverState.Parent = Me.Btn_Add_Group_Cancel
        Me.Btn_Add_Group_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Add_Group_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Add_Group_Cancel.Name = "Btn_Add_Group_Cancel"
        Me.Btn_Add_Group_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Group_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_Group_Cancel.ShadowDecoration.Parent = Me.Btn_Add_Group_Cancel
        Me.Btn_Add_Group_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Add_Group_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_Group_Cancel.TabIndex = 817
        Me.Btn_Add_Group_Cancel.Text = "取消"
        Me.Btn_Add_Group_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Group_OK.Animated = True
        Me.Btn_Add_Group_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Group_OK.BorderRadius = 6
        Me.Btn_Add_Group_OK.CheckedState.Parent = Me.Btn_Add_Group_OK
        Me.Btn_Add_Group_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Group_OK.CustomImages.Parent = Me.Btn_Add_Group_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Group_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Group_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Group_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Group_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Add_Group_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Group_OK.HoverState.Parent = Me.Btn_Add_Group_OK
        Me.Btn_Add_Group_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Add_Group_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Add_Group_OK.Name = "Btn_Add_Group_OK"
        Me.Btn_Add_Group_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_Group_OK.ShadowDecoration.Enabled = True
        Me.Btn_Add_Group_OK.ShadowDecoration.Parent = Me.Btn_Add_Group_OK
        Me.Btn_Add_Group_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Add_Group_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_Group_OK.TabIndex = 816
        Me.Btn_Add_Group_OK.Text = "確定"
        Me.Lab_Add_Group.AutoSize = False
        Me.Lab_Add_Group.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Add_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Add_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Add_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Add_Group.IsSelectionEnabled = False
        Me.Lab_Add_Group.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Add_Group.Name = "Lab_Add_Group"
        Me.Lab_Add_Group.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Add_Group.TabIndex = 7
        Me.Lab_Add_Group.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "已加入 XX群組<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "是否切換群組清單查看?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Add_Group.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox18.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox18.Image = CType(resources.GetObject("Guna2CirclePictureBox18.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox18.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox18.Name = "Guna2CirclePictureBox18"
        Me.Guna2CirclePictureBox18.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox18.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox18.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox18.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox18.ShadowDecoration.Parent = Me.Guna2CirclePictureBox18
        Me.Guna2CirclePictureBox18.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox18.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox18.TabIndex = 6
        Me.Guna2CirclePictureBox18.TabStop = False
        Me.群組刪除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.群組刪除.Controls.Add(Me.Guna2Panel43)
        Me.Guna2Transition1.SetDecoration(Me.群組刪除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組刪除.Location = New System.Drawing.Point(4, 5)
        Me.群組刪除.Margin = New System.Windows.Forms.Padding(0)
        Me.群組刪除.Name = "群組刪除"
        Me.群組刪除.Size = New System.Drawing.Size(367, 425)
        Me.群組刪除.TabIndex = 2
        Me.Guna2Panel43.BorderRadius = 12
        Me.Guna2Panel43.Controls.Add(Me.Btn_Del_Group_Cancel)
        Me.Guna2Panel43.Controls.Add(Me.Btn_Del_Group_OK)
        Me.Guna2Panel43.Controls.Add(Me.Lab_Del_Group)
        Me.Guna2Panel43.Controls.Add(Me.Guna2CirclePictureBox9)
        Me.Guna2Panel43.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel43, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel43.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel43.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel43.Name = "Guna2Panel43"
        Me.Guna2Panel43.ShadowDecoration.Parent = Me.Guna2Panel43
        Me.Guna2Panel43.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel43.TabIndex = 11215
        Me.Btn_Del_Group_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Group_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Group_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Del_Group_Cancel.BorderRadius = 6
        Me.Btn_Del_Group_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Group_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Group_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Group_Cancel.CheckedState.Parent = Me.Btn_Del_Group_Cancel
        Me.Btn_Del_Group_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Group_Cancel.CustomImages.Parent = Me.Btn_Del_Group_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Group_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Group_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Group_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Group_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Group_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Group_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Group_Cancel.HoverState.Parent = Me.Btn_Del_Group_Cancel
        Me.Btn_Del_Group_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Group_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Del_Group_Cancel.Name = "Btn_Del_Group_Cancel"
        Me.Btn_Del_Group_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Group_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Group_Cancel.ShadowDecoration.Parent = Me.Btn_Del_Group_Cancel
        Me.Btn_Del_Group_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Group_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Group_Cancel.TabIndex = 817
        Me.Btn_Del_Group_Cancel.Text = "取消"
        Me.Btn_Del_Group_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Group_OK.Animated = True
        Me.Btn_Del_Group_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Group_OK.BorderRadius = 6
        Me.Btn_Del_Group_OK.CheckedState.Parent = Me.Btn_Del_Group_OK
        Me.Btn_Del_Group_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Group_OK.CustomImages.Parent = Me.Btn_Del_Group_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Group_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Group_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Group_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Group_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Del_Group_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Group_OK.HoverState.Parent = Me.Btn_Del_Group_OK
        Me.Btn_Del_Group_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Group_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Del_Group_OK.Name = "Btn_Del_Group_OK"
        Me.Btn_Del_Group_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Group_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_Group_OK.ShadowDecoration.Parent = Me.Btn_Del_Group_OK
        Me.Btn_Del_Group_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Group_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Group_OK.TabIndex = 816
        Me.Btn_Del_Group_OK.Text = "確定"
        Me.Lab_Del_Group.AutoSize = False
        Me.Lab_Del_Group.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Del_Group.IsSelectionEnabled = False
        Me.Lab_Del_Group.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Group.Name = "Lab_Del_Group"
        Me.Lab_Del_Group.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Group.TabIndex = 7
        Me.Lab_Del_Group.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "刪除群組可能會改變帳戶持倉口數<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定變更?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_Group.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox9.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox9.Image = CType(resources.GetObject("Guna2CirclePictureBox9.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox9.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox9.Name = "Guna2CirclePictureBox9"
        Me.Guna2CirclePictureBox9.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox9.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox9.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox9.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox9.ShadowDecoration.Parent = Me.Guna2CirclePictureBox9
        Me.Guna2CirclePictureBox9.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox9.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox9.TabIndex = 6
        Me.Guna2CirclePictureBox9.TabStop = False
        Me.開始監控.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.開始監控.Controls.Add(Me.Guna2Panel49)
        Me.Guna2Transition1.SetDecoration(Me.開始監控, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.開始監控.Location = New System.Drawing.Point(4, 5)
        Me.開始監控.Margin = New System.Windows.Forms.Padding(0)
        Me.開始監控.Name = "開始監控"
        Me.開始監控.Size = New System.Drawing.Size(367, 425)
        Me.開始監控.TabIndex = 7
        Me.Guna2Panel49.BorderRadius = 12
        Me.Guna2Panel49.Controls.Add(Me.Btn_Start_Monitor_Cancel)
        Me.Guna2Panel49.Controls.Add(Me.Btn_Start_Monitor_OK)
        Me.Guna2Panel49.Controls.Add(Me.Lab_Start_Monitor)
        Me.Guna2Panel49.Controls.Add(Me.Guna2CirclePictureBox21)
        Me.Guna2Panel49.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel49, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel49.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel49.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel49.Name = "Guna2Panel49"
        Me.Guna2Panel49.ShadowDecoration.Parent = Me.Guna2Panel49
        Me.Guna2Panel49.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel49.TabIndex = 11218
        Me.Btn_Start_Monitor_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Start_Monitor_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Start_Monitor_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Start_Monitor_Cancel.BorderRadius = 6
    End Sub

End Class
