Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Guna2Transition2.SetDecoration(Btn_Setup_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Setup_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Setup_Ring.FillColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Setup_Ring.FillColor2 = Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Btn_Setup_Ring.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold)
        Btn_Setup_Ring.ForeColor = Color.White
        Btn_Setup_Ring.HoverState.FillColor = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Setup_Ring.HoverState.FillColor2 = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Setup_Ring.Location = New Point(125, 332)
        Btn_Setup_Ring.Name = "Btn_Setup_Ring"
        Btn_Setup_Ring.ShadowDecoration.BorderRadius = 8
        Btn_Setup_Ring.ShadowDecoration.Enabled = True
        Btn_Setup_Ring.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Setup_Ring.Size = New Size(136, 32)
        Btn_Setup_Ring.TabIndex = 11293
        Btn_Setup_Ring.Text = "設定鈴聲"
        Guna2Panel40.BackColor = Color.Transparent
        Guna2Panel40.BorderRadius = 22
        Guna2Panel40.Controls.Add(Guna2HtmlLabel24)
        Guna2Panel40.Controls.Add(Guna2Panel41)
        Guna2Transition2.SetDecoration(Guna2Panel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel40.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel40.Location = New Point(7, 12)
        Guna2Panel40.Name = "Guna2Panel40"
        Guna2Panel40.Size = New Size(376, 280)
        Guna2Panel40.TabIndex = 1
        Guna2Panel40.UseTransparentBackground = True
        Guna2HtmlLabel24.AutoSize = False
        Guna2HtmlLabel24.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel24.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel24.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel24.IsSelectionEnabled = False
        Guna2HtmlLabel24.Location = New Point(55, 163)
        Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Guna2HtmlLabel24.Size = New Size(264, 101)
        Guna2HtmlLabel24.TabIndex = 38
        Guna2HtmlLabel24.Text = "鈴聲提醒功能可以在報價異常、訊號異常等狀況以播放鈴聲方式提醒用戶。"
        Guna2HtmlLabel24.TextAlignment = ContentAlignment.TopCenter
        Guna2Panel41.BackColor = Color.Transparent
        Guna2Panel41.BorderRadius = 19
        Guna2Panel41.Controls.Add(Guna2ImageButton7)
        Guna2Panel41.Controls.Add(RatingStar_Ring)
        Guna2Panel41.Controls.Add(Label16)
        Guna2Transition2.SetDecoration(Guna2Panel41, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel41, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel41.Dock = DockStyle.Top
        Guna2Panel41.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel41.Location = New Point(0, 0)
        Guna2Panel41.Name = "Guna2Panel41"
        Guna2Panel41.Size = New Size(376, 150)
        Guna2Panel41.TabIndex = 2
        Guna2ImageButton7.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition2.SetDecoration(Guna2ImageButton7, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2ImageButton7, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton7.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton7.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton7.Image = CType(resources.GetObject("Guna2ImageButton7.Image"), Image)
        Guna2ImageButton7.ImageOffset = New Point(0, 0)
        Guna2ImageButton7.ImageRotate = 0.0!
        Guna2ImageButton7.ImageSize = New Size(48, 48)
        Guna2ImageButton7.Location = New Point(165, 29)
        Guna2ImageButton7.Name = "Guna2ImageButton7"
        Guna2ImageButton7.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton7.Size = New Size(49, 59)
        Guna2ImageButton7.TabIndex = 11212
        Guna2ImageButton7.UseTransparentBackground = True
        Guna2Transition2.SetDecoration(RatingStar_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(RatingStar_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_Ring.Location = New Point(146, 124)
        RatingStar_Ring.Name = "RatingStar_Ring"
        RatingStar_Ring.RatingColor = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        RatingStar_Ring.Size = New Size(85, 14)
        RatingStar_Ring.TabIndex = 11210
        RatingStar_Ring.Value = 1.0!
        Guna2Transition1.SetDecoration(Label16, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label16, Guna.UI2.AnimatorNS.DecorationType.None)
        Label16.Font = New Font("微軟正黑體", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label16.ForeColor = Color.White
        Label16.Location = New Point(0, 91)
        Label16.Name = "Label16"
        Label16.Size = New Size(376, 26)
        Label16.TabIndex = 11209
        Label16.Text = "鈴聲音效設定"
        Label16.TextAlign = ContentAlignment.MiddleCenter
        Guna2Panel48.BackColor = Color.Transparent
        Guna2Panel48.BackgroundImage = My.Resources.Resources.Backgroundimage_Setup
        Guna2Panel48.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel48.BorderColor = Color.Transparent
        Guna2Panel48.BorderRadius = 22
        Guna2Panel48.Controls.Add(Btn_Setup_Backup)
        Guna2Panel48.Controls.Add(Guna2Panel49)
        Guna2Panel48.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition2.SetDecoration(Guna2Panel48, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel48, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel48.FillColor = Color.Transparent
        Guna2Panel48.Location = New Point(400, 424)
        Guna2Panel48.Margin = New Padding(2)
        Guna2Panel48.Name = "Guna2Panel48"
        Guna2Panel48.ShadowDecoration.BorderRadius = 25
        Guna2Panel48.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel48.Size = New Size(394, 418)
        Guna2Panel48.TabIndex = 24
        Btn_Setup_Backup.BackColor = Color.Transparent
        Btn_Setup_Backup.BorderRadius = 6
        Btn_Setup_Backup.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Setup_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Setup_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Setup_Backup.FillColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Setup_Backup.FillColor2 = Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Btn_Setup_Backup.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold)
        Btn_Setup_Backup.ForeColor = Color.White
        Btn_Setup_Backup.HoverState.FillColor = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Setup_Backup.HoverState.FillColor2 = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Setup_Backup.Location = New Point(128, 332)
        Btn_Setup_Backup.Name = "Btn_Setup_Backup"
        Btn_Setup_Backup.ShadowDecoration.BorderRadius = 8
        Btn_Setup_Backup.ShadowDecoration.Enabled = True
        Btn_Setup_Backup.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Setup_Backup.Size = New Size(136, 32)
        Btn_Setup_Backup.TabIndex = 11294
        Btn_Setup_Backup.Text = "設定備份"
        Guna2Panel49.BackColor = Color.Transparent
        Guna2Panel49.BorderRadius = 22
        Guna2Panel49.Controls.Add(Guna2HtmlLabel25)
        Guna2Panel49.Controls.Add(Guna2Panel50)
        Guna2Transition2.SetDecoration(Guna2Panel49, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel49, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel49.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel49.Location = New Point(7, 12)
        Guna2Panel49.Name = "Guna2Panel49"
        Guna2Panel49.Size = New Size(376, 280)
        Guna2Panel49.TabIndex = 1
        Guna2Panel49.UseTransparentBackground = True
        Guna2HtmlLabel25.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2HtmlLabel25.AutoSize = False
        Guna2HtmlLabel25.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel25.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel25.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel25.IsSelectionEnabled = False
        Guna2HtmlLabel25.Location = New Point(56, 163)
        Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Guna2HtmlLabel25.Size = New Size(264, 101)
        Guna2HtmlLabel25.TabIndex = 39
        Guna2HtmlLabel25.Text = "系統關閉前會將所有設定儲存備份，當異常當機或微軟強制更新導致資料遺失，可以使用還原備份功能來還原所有設定。"
        Guna2HtmlLabel25.TextAlignment = ContentAlignment.TopCenter
        Guna2Panel50.BackColor = Color.Transparent
        Guna2Panel50.BorderRadius = 19
        Guna2Panel50.Controls.Add(RatingStar_Backup)
        Guna2Panel50.Controls.Add(Guna2ImageButton8)
        Guna2Panel50.Controls.Add(Label17)
        Guna2Transition2.SetDecoration(Guna2Panel50, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel50, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel50.Dock = DockStyle.Top
        Guna2Panel50.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel50.Location = New Point(0, 0)
        Guna2Panel50.Name = "Guna2Panel50"
        Guna2Panel50.Size = New Size(376, 150)
        Guna2Panel50.TabIndex = 2
        Guna2Transition2.SetDecoration(RatingStar_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(RatingStar_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_Backup.Location = New Point(146, 124)
        RatingStar_Backup.Name = "RatingStar_Backup"
        RatingStar_Backup.RatingColor = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        RatingStar_Backup.Size = New Size(85, 14)
        RatingStar_Backup.TabIndex = 11214
        RatingStar_Backup.Value = 4.0!
        Guna2ImageButton8.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition2.SetDecoration(Guna2ImageButton8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2ImageButton8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton8.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton8.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton8.Image = CType(resources.GetObject("Guna2ImageButton8.Image"), Image)
        Guna2ImageButton8.ImageOffset = New Point(0, 0)
        Guna2ImageButton8.ImageRotate = 0.0!
        Guna2ImageButton8.ImageSize = New Size(48, 48)
        Guna2ImageButton8.Location = New Point(165, 29)
        Guna2ImageButton8.Name = "Guna2ImageButton8"
        Guna2ImageButton8.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton8.Size = New Size(49, 59)
        Guna2ImageButton8.TabIndex = 11213
        Guna2ImageButton8.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Label17, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label17, Guna.UI2.AnimatorNS.DecorationType.None)
        Label17.Font = New Font("微軟正黑體", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label17.ForeColor = Color.White
        Label17.Location = New Point(0, 91)
        Label17.Name = "Label17"
        Label17.Size = New Size(376, 26)
        Label17.TabIndex = 11211
        Label17.Text = "設定檔備份"
        Label17.TextAlign = ContentAlignment.MiddleCenter
        Guna2Panel42.BackColor = Color.Transparent
        Guna2Panel42.BackgroundImage = CType(resources.GetObject("Guna2Panel42.BackgroundImage"), Image)
        Guna2Panel42.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel42.BorderColor = Color.Transparent
        Guna2Panel42.BorderRadius = 22
        Guna2Panel42.Controls.Add(Label18)
        Guna2Panel42.Controls.Add(pn_Weights)
        Guna2Panel42.Controls.Add(Guna2Panel43)
        Guna2Panel42.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition2.SetDecoration(Guna2Panel42, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel42, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel42.FillColor = Color.Transparent
        Guna2Panel42.Location = New Point(798, 424)
        Guna2Panel42.Margin = New Padding(2)
        Guna2Panel42.Name = "Guna2Panel42"
        Guna2Panel42.ShadowDecoration.BorderRadius = 25
        Guna2Panel42.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel42.Size = New Size(394, 418)
        Guna2Panel42.TabIndex = 26
        Guna2Transition1.SetDecoration(Label18, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label18, Guna.UI2.AnimatorNS.DecorationType.None)
        Label18.Font = New Font("微軟正黑體", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label18.ForeColor = Color.White
        Label18.Location = New Point(84, 337)
        Label18.Name = "Label18"
        Label18.Size = New Size(142, 21)
        Label18.TabIndex = 11212
        Label18.Text = "動態鏈接庫傳輸"
        pn_Weights.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        pn_Weights.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pn_Weights.BorderRadius = 6
        pn_Weights.Controls.Add(Switch_DLL)
        pn_Weights.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pn_Weights.CustomBorderThickness = New Padding(1)
        Guna2Transition2.SetDecoration(pn_Weights, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(pn_Weights, Guna.UI2.AnimatorNS.DecorationType.None)
        pn_Weights.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pn_Weights.Location = New Point(229, 328)
        pn_Weights.Name = "pn_Weights"
        pn_Weights.Size = New Size(91, 38)
        pn_Weights.TabIndex = 737
        Switch_DLL.AutoSize = True
        Guna2Transition2.SetDecoration(Switch_DLL, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Switch_DLL, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_DLL.Depth = 0
        Switch_DLL.Dock = DockStyle.Left
        Switch_DLL.Location = New Point(0, 0)
        Switch_DLL.Margin = New Padding(0)
        Switch_DLL.MouseLocation = New Point(-1, -1)
        Switch_DLL.MouseState = MaterialSkin.MouseState.HOVER
        Switch_DLL.Name = "Switch_DLL"
        Switch_DLL.Ripple = True
        Switch_DLL.Size = New Size(87, 38)
        Switch_DLL.TabIndex = 7
        Switch_DLL.Text = "OFF"
        Switch_DLL.UseVisualStyleBackColor = True
        Guna2Panel43.BackColor = Color.Transparent
        Guna2Panel43.BorderRadius = 22
        Guna2Panel43.Controls.Add(Guna2HtmlLabel26)
        Guna2Panel43.Controls.Add(Guna2Panel44)
        Guna2Transition2.SetDecoration(Guna2Panel43, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel43, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel43.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel43.Location = New Point(7, 12)
        Guna2Panel43.Name = "Guna2Panel43"
        Guna2Panel43.Size = New Size(376, 280)
        Guna2Panel43.TabIndex = 1
        Guna2Panel43.UseTransparentBackground = True
        Guna2HtmlLabel26.AutoSize = False
        Guna2HtmlLabel26.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel26.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel26.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel26.IsSelectionEnabled = False
        Guna2HtmlLabel26.Location = New Point(56, 163)
        Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Guna2HtmlLabel26.Size = New Size(264, 101)
        Guna2HtmlLabel26.TabIndex = 40
        Guna2HtmlLabel26.Text = "動態鏈接庫技術取代I/O文檔傳訊，克服讀取文檔所有問題，並能以極快的速度與效能，傳送每筆重要訊號。"
        Guna2HtmlLabel26.TextAlignment = ContentAlignment.TopCenter
        Guna2Panel44.BackColor = Color.Transparent
        Guna2Panel44.BorderRadius = 19
        Guna2Panel44.Controls.Add(RatingStar_DLL)
        Guna2Panel44.Controls.Add(Guna2ImageButton9)
        Guna2Panel44.Controls.Add(Label9)
        Guna2Transition2.SetDecoration(Guna2Panel44, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel44, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel44.Dock = DockStyle.Top
        Guna2Panel44.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel44.Location = New Point(0, 0)
        Guna2Panel44.Name = "Guna2Panel44"
        Guna2Panel44.Size = New Size(376, 150)
        Guna2Panel44.TabIndex = 2
        Guna2Transition2.SetDecoration(RatingStar_DLL, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(RatingStar_DLL, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_DLL.Location = New Point(146, 124)
        RatingStar_DLL.Name = "RatingStar_DLL"
        RatingStar_DLL.RatingColor = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        RatingStar_DLL.Size = New Size(85, 14)
        RatingStar_DLL.TabIndex = 11215
        RatingStar_DLL.Value = 5.0!
        Guna2ImageButton9.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition2.SetDecoration(Guna2ImageButton9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2ImageButton9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton9.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton9.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton9.Image = CType(resources.GetObject("Guna2ImageButton9.Image"), Image)
        Guna2ImageButton9.ImageOffset = New Point(0, 0)
        Guna2ImageButton9.ImageRotate = 0.0!
        Guna2ImageButton9.ImageSize = New Size(48, 48)
        Guna2ImageButton9.Location = New Point(165, 29)
        Guna2ImageButton9.Name = "Guna2ImageButton9"
        Guna2ImageButton9.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton9.Size = New Size(49, 59)
        Guna2ImageButton9.TabIndex = 11214
        Guna2ImageButton9.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Label9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label9, Guna.UI2.AnimatorNS.DecorationType.None)
        Label9.Font = New Font("微軟正黑體", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label9.ForeColor = Color.White
        Label9.Location = New Point(0, 91)
        Label9.Name = "Label9"
        Label9.Size = New Size(376, 26)
        Label9.TabIndex = 11213
        Label9.Text = "動態鏈接庫傳輸"
        Label9.TextAlign = ContentAlignment.MiddleCenter
        Guna2Panel54.BackColor = Color.Transparent
        Guna2Panel54.BackgroundImage = CType(resources.GetObject("Guna2Panel54.BackgroundImage"), Image)
        Guna2Panel54.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel54.BorderColor = Color.Transparent
        Guna2Panel54.BorderRadius = 22
        Guna2Panel54.Controls.Add(Guna2Panel55)
        Guna2Panel54.Controls.Add(Guna2Panel56)
        Guna2Panel54.Controls.Add(Label22)
        Guna2Panel54.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition2.SetDecoration(Guna2Panel54, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel54, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel54.FillColor = Color.Transparent
        Guna2Panel54.Location = New Point(1196, 424)
        Guna2Panel54.Margin = New Padding(2)
        Guna2Panel54.Name = "Guna2Panel54"
        Guna2Panel54.ShadowDecoration.BorderRadius = 25
        Guna2Panel54.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel54.Size = New Size(394, 418)
        Guna2Panel54.TabIndex = 29
        Guna2Panel55.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Guna2Panel55.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel55.BorderRadius = 6
        Guna2Panel55.Controls.Add(Switch_OptionCopyTrading)
        Guna2Panel55.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel55.CustomBorderThickness = New Padding(1)
        Guna2Transition2.SetDecoration(Guna2Panel55, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel55, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel55.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel55.Location = New Point(235, 328)
        Guna2Panel55.Name = "Guna2Panel55"
        Guna2Panel55.Size = New Size(91, 38)
        Guna2Panel55.TabIndex = 11213
        Switch_OptionCopyTrading.AutoSize = True
        Guna2Transition2.SetDecoration(Switch_OptionCopyTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Switch_OptionCopyTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_OptionCopyTrading.Depth = 0
        Switch_OptionCopyTrading.Dock = DockStyle.Left
        Switch_OptionCopyTrading.Location = New Point(0, 0)
        Switch_OptionCopyTrading.Margin = New Padding(0)
        Switch_OptionCopyTrading.MouseLocation = New Point(-1, -1)
        Switch_OptionCopyTrading.MouseState = MaterialSkin.MouseState.HOVER
        Switch_OptionCopyTrading.Name = "Switch_OptionCopyTrading"
        Switch_OptionCopyTrading.Ripple = True
        Switch_OptionCopyTrading.Size = New Size(87, 38)
        Switch_OptionCopyTrading.TabIndex = 7
        Switch_OptionCopyTrading.Text = "OFF"
        Switch_OptionCopyTrading.UseVisualStyleBackColor = True
        Guna2Panel56.BackColor = Color.Transparent
        Guna2Panel56.BorderRadius = 22
        Guna2Panel56.Controls.Add(Guna2Button1)
        Guna2Panel56.Controls.Add(Guna2HtmlLabel43)
        Guna2Panel56.Controls.Add(Guna2HtmlLabel44)
        Guna2Panel56.Controls.Add(Guna2Panel57)
        Guna2Transition2.SetDecoration(Guna2Panel56, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel56, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel56.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel56.Location = New Point(7, 12)
        Guna2Panel56.Name = "Guna2Panel56"
        Guna2Panel56.Size = New Size(376, 280)
        Guna2Panel56.TabIndex = 1
        Guna2Panel56.UseTransparentBackground = True
        Guna2Button1.BackColor = Color.Transparent
        Guna2Button1.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Guna2Button1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Button1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Button1.FillColor = Color.Transparent
        Guna2Button1.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2Button1.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Guna2Button1.HoverState.FillColor = Color.Transparent
        Guna2Button1.HoverState.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2Button1.ImageAlign = HorizontalAlignment.Left
        Guna2Button1.Location = New Point(244, 240)
        Guna2Button1.Name = "Guna2Button1"
        Guna2Button1.PressedColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2Button1.PressedDepth = 1
        Guna2Button1.Size = New Size(136, 32)
        Guna2Button1.TabIndex = 11223
        Guna2Button1.Text = "Service Personnel."
        Guna2Button1.TextAlign = HorizontalAlignment.Right
        Guna2Button1.TextOffset = New Point(-6, 0)
        Guna2Button1.UseTransparentBackground = True
        Guna2HtmlLabel43.AutoSize = False
        Guna2HtmlLabel43.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel43, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel43, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel43.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel43.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel43.IsSelectionEnabled = False
        Guna2HtmlLabel43.Location = New Point(18, 248)
        Guna2HtmlLabel43.Name = "Guna2HtmlLabel43"
        Guna2HtmlLabel43.Size = New Size(238, 19)
        Guna2HtmlLabel43.TabIndex = 42
        Guna2HtmlLabel43.Text = "深入了解 Option Transfer Station請洽 : "
        Guna2HtmlLabel44.AutoSize = False
        Guna2HtmlLabel44.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel44, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel44, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel44.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel44.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel44.IsSelectionEnabled = False
        Guna2HtmlLabel44.Location = New Point(4, 163)
        Guna2HtmlLabel44.Name = "Guna2HtmlLabel44"
        Guna2HtmlLabel44.Size = New Size(369, 79)
        Guna2HtmlLabel44.TabIndex = 41
        Guna2HtmlLabel44.Text = resources.GetString("Guna2HtmlLabel44.Text")
        Guna2HtmlLabel44.TextAlignment = ContentAlignment.TopCenter
        Guna2Panel57.BackColor = Color.Transparent
        Guna2Panel57.BorderRadius = 19
        Guna2Panel57.Controls.Add(Guna2RatingStar1)
        Guna2Panel57.Controls.Add(Guna2ImageButton1)
        Guna2Panel57.Controls.Add(Label21)
        Guna2Transition2.SetDecoration(Guna2Panel57, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel57, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel57.Dock = DockStyle.Top
        Guna2Panel57.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel57.Location = New Point(0, 0)
        Guna2Panel57.Name = "Guna2Panel57"
        Guna2Panel57.Size = New Size(376, 150)
        Guna2Panel57.TabIndex = 2
        Guna2Transition2.SetDecoration(Guna2RatingStar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2RatingStar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2RatingStar1.Location = New Point(146, 124)
        Guna2RatingStar1.Name = "Guna2RatingStar1"
        Guna2RatingStar1.RatingColor = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Guna2RatingStar1.Size = New Size(85, 14)
        Guna2RatingStar1.TabIndex = 11215
        Guna2RatingStar1.Value = 5.0!
        Guna2ImageButton1.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition2.SetDecoration(Guna2ImageButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2ImageButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton1.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton1.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), Image)
        Guna2ImageButton1.ImageOffset = New Point(0, 0)
        Guna2ImageButton1.ImageRotate = 0.0!
        Guna2ImageButton1.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Location = New Point(165, 29)
        Guna2ImageButton1.Name = "Guna2ImageButton1"
        Guna2ImageButton1.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Size = New Size(49, 59)
        Guna2ImageButton1.TabIndex = 11214
        Guna2ImageButton1.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Label21, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label21, Guna.UI2.AnimatorNS.DecorationType.None)
        Label21.Font = New Font("微軟正黑體", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label21.ForeColor = Color.White
        Label21.Location = New Point(0, 91)
        Label21.Name = "Label21"
        Label21.Size = New Size(376, 26)
        Label21.TabIndex = 11213
        Label21.Text = "Option Transfer Station"
        Label21.TextAlign = ContentAlignment.MiddleCenter
        Guna2Transition1.SetDecoration(Label22, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label22, Guna.UI2.AnimatorNS.DecorationType.None)
        Label22.Font = New Font("微軟正黑體", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label22.ForeColor = Color.White
        Label22.Location = New Point(75, 337)
        Label22.Name = "Label22"
        Label22.Size = New Size(182, 21)
        Label22.TabIndex = 11214
        Label22.Text = "Use This Function"
        Guna2Panel45.BackColor = Color.Transparent
        Guna2Panel45.BackgroundImage = CType(resources.GetObject("Guna2Panel45.BackgroundImage"), Image)
        Guna2Panel45.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel45.BorderColor = Color.Transparent
        Guna2Panel45.BorderRadius = 22
        Guna2Panel45.Controls.Add(Guna2Panel51)
        Guna2Panel45.Controls.Add(Guna2Panel46)
        Guna2Panel45.Controls.Add(Label19)
        Guna2Panel45.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition2.SetDecoration(Guna2Panel45, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel45, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel45.FillColor = Color.Transparent
        Guna2Panel45.Location = New Point(2, 846)
        Guna2Panel45.Margin = New Padding(2)
        Guna2Panel45.Name = "Guna2Panel45"
        Guna2Panel45.ShadowDecoration.BorderRadius = 25
        Guna2Panel45.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel45.Size = New Size(394, 418)
        Guna2Panel45.TabIndex = 28
        Guna2Panel51.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Guna2Panel51.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel51.BorderRadius = 6
        Guna2Panel51.Controls.Add(Switch_Diagnosis)
        Guna2Panel51.CustomBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel51.CustomBorderThickness = New Padding(1)
        Guna2Transition2.SetDecoration(Guna2Panel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel51.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel51.Location = New Point(252, 326)
        Guna2Panel51.Name = "Guna2Panel51"
        Guna2Panel51.Size = New Size(91, 38)
        Guna2Panel51.TabIndex = 11213
        Switch_Diagnosis.AutoSize = True
        Guna2Transition2.SetDecoration(Switch_Diagnosis, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Switch_Diagnosis, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_Diagnosis.Depth = 0
        Switch_Diagnosis.Dock = DockStyle.Left
        Switch_Diagnosis.Location = New Point(0, 0)
        Switch_Diagnosis.Margin = New Padding(0)
        Switch_Diagnosis.MouseLocation = New Point(-1, -1)
        Switch_Diagnosis.MouseState = MaterialSkin.MouseState.HOVER
        Switch_Diagnosis.Name = "Switch_Diagnosis"
        Switch_Diagnosis.Ripple = True
        Switch_Diagnosis.Size = New Size(87, 38)
        Switch_Diagnosis.TabIndex = 7
        Switch_Diagnosis.Text = "OFF"
        Switch_Diagnosis.UseVisualStyleBackColor = True
        Guna2Panel46.BackColor = Color.Transparent
        Guna2Panel46.BorderRadius = 22
        Guna2Panel46.Controls.Add(Btn_Privacy)
        Guna2Panel46.Controls.Add(Guna2HtmlLabel30)
        Guna2Panel46.Controls.Add(Guna2HtmlLabel29)
        Guna2Panel46.Controls.Add(Guna2Panel47)
        Guna2Transition2.SetDecoration(Guna2Panel46, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel46, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel46.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel46.Location = New Point(7, 12)
        Guna2Panel46.Name = "Guna2Panel46"
        Guna2Panel46.Size = New Size(376, 280)
        Guna2Panel46.TabIndex = 1
        Guna2Panel46.UseTransparentBackground = True
        Btn_Privacy.BackColor = Color.Transparent
        Btn_Privacy.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Privacy, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Privacy, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Privacy.FillColor = Color.Transparent
        Btn_Privacy.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Btn_Privacy.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Privacy.HoverState.FillColor = Color.Transparent
        Btn_Privacy.HoverState.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Btn_Privacy.ImageAlign = HorizontalAlignment.Left
        Btn_Privacy.Location = New Point(226, 203)
        Btn_Privacy.Name = "Btn_Privacy"
        Btn_Privacy.PressedColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Btn_Privacy.PressedDepth = 1
        Btn_Privacy.Size = New Size(88, 19)
        Btn_Privacy.TabIndex = 11223
        Btn_Privacy.Text = "隱私權政策"
        Btn_Privacy.TextAlign = HorizontalAlignment.Right
        Btn_Privacy.TextOffset = New Point(-6, 0)
        Btn_Privacy.UseTransparentBackground = True
        Guna2HtmlLabel30.AutoSize = False
        Guna2HtmlLabel30.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel30, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel30, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel30.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel30.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel30.IsSelectionEnabled = False
        Guna2HtmlLabel30.Location = New Point(93, 205)
        Guna2HtmlLabel30.Name = "Guna2HtmlLabel30"
        Guna2HtmlLabel30.Size = New Size(138, 16)
        Guna2HtmlLabel30.TabIndex = 42
        Guna2HtmlLabel30.Text = "深入了解 WelviTix 的"
        Guna2HtmlLabel29.AutoSize = False
        Guna2HtmlLabel29.BackColor = Color.Transparent
    End Sub

End Class
