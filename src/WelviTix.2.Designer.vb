Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.Guna2Button5.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Guna2Button5.ImageSize = New System.Drawing.Size(16, 16)
        Me.Guna2Button5.Location = New System.Drawing.Point(1475, 6)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2Button5.Size = New System.Drawing.Size(164, 38)
        Me.Guna2Button5.TabIndex = 717
        Me.Guna2Button5.Text = "2021 - WelviTix App"
        Me.Guna2Button5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Youtube.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Youtube.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Youtube.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Youtube, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Youtube, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Youtube.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Youtube.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Youtube.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Youtube.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Youtube.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Youtube.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Youtube.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Youtube.Location = New System.Drawing.Point(114, 6)
        Me.Btn_Youtube.Name = "Btn_Youtube"
        Me.Btn_Youtube.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Youtube.Size = New System.Drawing.Size(90, 38)
        Me.Btn_Youtube.TabIndex = 719
        Me.Btn_Youtube.Text = "Youtube"
        Me.Btn_Facebook.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Facebook.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Facebook.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_Facebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Facebook, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Facebook, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Facebook.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Facebook.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Facebook.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Facebook.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Facebook.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_Facebook.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Facebook.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Facebook.Location = New System.Drawing.Point(13, 6)
        Me.Btn_Facebook.Name = "Btn_Facebook"
        Me.Btn_Facebook.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Facebook.Size = New System.Drawing.Size(98, 38)
        Me.Btn_Facebook.TabIndex = 718
        Me.Btn_Facebook.Text = "Facebook"
        Me.Page_Setup.Controls.Add(Me.Guna2Panel_Setup)
        Me.Page_Setup.Controls.Add(Me.Guna2Separator7)
        Me.Page_Setup.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Page_Setup.Controls.Add(Me.Label8)
        Me.Guna2Transition2.SetDecoration(Me.Page_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Setup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Page_Setup.Location = New System.Drawing.Point(4, 5)
        Me.Page_Setup.Name = "Page_Setup"
        Me.Page_Setup.Padding = New System.Windows.Forms.Padding(3)
        Me.Page_Setup.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Setup.TabIndex = 4
        Me.Guna2Panel_Setup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel_Setup.Controls.Add(Me.Guna2HScrollBar_Setup)
        Me.Guna2Panel_Setup.Controls.Add(Me.FlowLayoutPanel_Setup)
        Me.Guna2Panel_Setup.Controls.Add(Me.Guna2VScrollBar_Setup)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel_Setup.Location = New System.Drawing.Point(24, 82)
        Me.Guna2Panel_Setup.Name = "Guna2Panel_Setup"
        Me.Guna2Panel_Setup.Size = New System.Drawing.Size(1612, 874)
        Me.Guna2Panel_Setup.TabIndex = 729
        Me.Guna2HScrollBar_Setup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Guna2HScrollBar_Setup.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2HScrollBar_Setup.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HScrollBar_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_Setup.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2HScrollBar_Setup.HighlightOnWheel = True
        Me.Guna2HScrollBar_Setup.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2HScrollBar_Setup.InUpdate = False
        Me.Guna2HScrollBar_Setup.LargeChange = 10
        Me.Guna2HScrollBar_Setup.Location = New System.Drawing.Point(33, 875)
        Me.Guna2HScrollBar_Setup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2HScrollBar_Setup.Name = "Guna2HScrollBar_Setup"
        Me.Guna2HScrollBar_Setup.ScrollbarSize = 18
        Me.Guna2HScrollBar_Setup.Size = New System.Drawing.Size(1567, 18)
        Me.Guna2HScrollBar_Setup.TabIndex = 730
        Me.Guna2HScrollBar_Setup.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2HScrollBar_Setup.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Line
        Me.FlowLayoutPanel_Setup.AutoSize = True
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel16)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel23)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel20)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel26)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel39)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel48)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel42)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel54)
        Me.FlowLayoutPanel_Setup.Controls.Add(Me.Guna2Panel45)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Setup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_Setup.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_Setup.Margin = New System.Windows.Forms.Padding(9)
        Me.FlowLayoutPanel_Setup.Name = "FlowLayoutPanel_Setup"
        Me.FlowLayoutPanel_Setup.Size = New System.Drawing.Size(1612, 874)
        Me.FlowLayoutPanel_Setup.TabIndex = 38
        Me.Guna2Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel16.BackgroundImage = My.Resources.Resources.Backgroundimage_Setup
        Me.Guna2Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel16.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel16.BorderRadius = 22
        Me.Guna2Panel16.Controls.Add(Me.Btn_Setup_Notify)
        Me.Guna2Panel16.Controls.Add(Me.Guna2Panel17)
        Me.Guna2Panel16.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel16.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel16.Location = New System.Drawing.Point(2, 2)
        Me.Guna2Panel16.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel16.Name = "Guna2Panel16"
        Me.Guna2Panel16.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel16.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel16.Size = New System.Drawing.Size(394, 418)
        Me.Guna2Panel16.TabIndex = 10
        Me.Btn_Setup_Notify.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_Notify.BorderRadius = 6
        Me.Btn_Setup_Notify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Setup_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_Notify.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Setup_Notify.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Setup_Notify.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Setup_Notify.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_Notify.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_Notify.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_Notify.Location = New System.Drawing.Point(126, 332)
        Me.Btn_Setup_Notify.Name = "Btn_Setup_Notify"
        Me.Btn_Setup_Notify.ShadowDecoration.BorderRadius = 8
        Me.Btn_Setup_Notify.ShadowDecoration.Enabled = True
        Me.Btn_Setup_Notify.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_Notify.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_Notify.TabIndex = 11292
        Me.Btn_Setup_Notify.Text = "設定推播帳號"
        Me.Guna2Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel17.BorderRadius = 22
        Me.Guna2Panel17.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2Panel17.Controls.Add(Me.Guna2Panel18)
        Me.Guna2Panel17.CustomizableEdges.BottomLeft = False
        Me.Guna2Panel17.CustomizableEdges.BottomRight = False
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel17.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel17.Location = New System.Drawing.Point(7, 12)
        Me.Guna2Panel17.Name = "Guna2Panel17"
        Me.Guna2Panel17.Size = New System.Drawing.Size(376, 297)
        Me.Guna2Panel17.TabIndex = 1
        Me.Guna2Panel17.UseTransparentBackground = True
        Me.Guna2HtmlLabel18.AutoSize = False
        Me.Guna2HtmlLabel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel18.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel18.IsSelectionEnabled = False
        Me.Guna2HtmlLabel18.Location = New System.Drawing.Point(56, 156)
        Me.Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Me.Guna2HtmlLabel18.Size = New System.Drawing.Size(264, 135)
        Me.Guna2HtmlLabel18.TabIndex = 37
        Me.Guna2HtmlLabel18.Text = "簡訊功能，可以在您的行動裝置或平板取得即時監控狀況，當報價異常、訊號異常可第一時間獲得通知，支援2大通訊平台，不限帳戶數量還可設定個人或群組接收。"
        Me.Guna2HtmlLabel18.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel18.BorderRadius = 19
        Me.Guna2Panel18.Controls.Add(Me.RatingStar_Notify)
        Me.Guna2Panel18.Controls.Add(Me.ImgBtn_TG)
        Me.Guna2Panel18.Controls.Add(Me.ImgBtn_Line)
        Me.Guna2Panel18.Controls.Add(Me.Label15)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel18.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel18.Name = "Guna2Panel18"
        Me.Guna2Panel18.Size = New System.Drawing.Size(376, 150)
        Me.Guna2Panel18.TabIndex = 2
        Me.Guna2Transition2.SetDecoration(Me.RatingStar_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_Notify.Location = New System.Drawing.Point(146, 124)
        Me.RatingStar_Notify.Name = "RatingStar_Notify"
        Me.RatingStar_Notify.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_Notify.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_Notify.TabIndex = 11211
        Me.RatingStar_Notify.Value = 5.0!
        Me.ImgBtn_TG.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.ImgBtn_TG, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ImgBtn_TG, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ImgBtn_TG.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.ImgBtn_TG.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_TG.Image = CType(resources.GetObject("ImgBtn_TG.Image"), System.Drawing.Image)
        Me.ImgBtn_TG.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_TG.ImageRotate = 0!
        Me.ImgBtn_TG.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_TG.Location = New System.Drawing.Point(182, 29)
        Me.ImgBtn_TG.Name = "ImgBtn_TG"
        Me.ImgBtn_TG.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_TG.Size = New System.Drawing.Size(49, 59)
        Me.ImgBtn_TG.TabIndex = 11210
        Me.ImgBtn_TG.UseTransparentBackground = True
        Me.ImgBtn_Line.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.ImgBtn_Line, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ImgBtn_Line, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ImgBtn_Line.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.ImgBtn_Line.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_Line.Image = CType(resources.GetObject("ImgBtn_Line.Image"), System.Drawing.Image)
        Me.ImgBtn_Line.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_Line.ImageRotate = 0!
        Me.ImgBtn_Line.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_Line.Location = New System.Drawing.Point(148, 29)
        Me.ImgBtn_Line.Name = "ImgBtn_Line"
        Me.ImgBtn_Line.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImgBtn_Line.Size = New System.Drawing.Size(49, 59)
        Me.ImgBtn_Line.TabIndex = 11209
        Me.ImgBtn_Line.UseTransparentBackground = True
        Me.Guna2Transition1.SetDecoration(Me.Label15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(376, 26)
        Me.Label15.TabIndex = 11207
        Me.Label15.Text = "簡訊推播設定"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel23.BackgroundImage = My.Resources.Resources.Backgroundimage_Setup
        Me.Guna2Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel23.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel23.BorderRadius = 22
        Me.Guna2Panel23.Controls.Add(Me.Btn_Setup_Price)
        Me.Guna2Panel23.Controls.Add(Me.Guna2Panel24)
        Me.Guna2Panel23.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel23.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel23.Location = New System.Drawing.Point(400, 2)
        Me.Guna2Panel23.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel23.Name = "Guna2Panel23"
        Me.Guna2Panel23.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel23.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel23.Size = New System.Drawing.Size(394, 418)
        Me.Guna2Panel23.TabIndex = 12
        Me.Btn_Setup_Price.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_Price.BorderRadius = 6
        Me.Btn_Setup_Price.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Setup_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_Price.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Setup_Price.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Setup_Price.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Setup_Price.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_Price.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_Price.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_Price.Location = New System.Drawing.Point(128, 332)
        Me.Btn_Setup_Price.Name = "Btn_Setup_Price"
        Me.Btn_Setup_Price.ShadowDecoration.BorderRadius = 8
        Me.Btn_Setup_Price.ShadowDecoration.Enabled = True
        Me.Btn_Setup_Price.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_Price.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_Price.TabIndex = 11293
        Me.Btn_Setup_Price.Text = "設定報價監控"
        Me.Guna2Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel24.BorderRadius = 22
        Me.Guna2Panel24.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2Panel24.Controls.Add(Me.Guna2Panel25)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel24.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel24.Location = New System.Drawing.Point(7, 12)
        Me.Guna2Panel24.Name = "Guna2Panel24"
        Me.Guna2Panel24.Size = New System.Drawing.Size(376, 303)
        Me.Guna2Panel24.TabIndex = 1
        Me.Guna2Panel24.UseTransparentBackground = True
        Me.Guna2HtmlLabel20.AutoSize = False
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel20.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel20.IsSelectionEnabled = False
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(58, 156)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(264, 144)
        Me.Guna2HtmlLabel20.TabIndex = 38
        Me.Guna2HtmlLabel20.Text = "設定商品報價時段，依據設定時段對商品進行監控，當商品價格異常停滯未動，系統將警示提醒並簡訊通知。"
        Me.Guna2HtmlLabel20.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel25.BorderRadius = 19
        Me.Guna2Panel25.Controls.Add(Me.Guna2ImageButton3)
        Me.Guna2Panel25.Controls.Add(Me.RatingStar_Price)
        Me.Guna2Panel25.Controls.Add(Me.Label11)
        Me.Guna2Panel25.CustomizableEdges.BottomLeft = False
        Me.Guna2Panel25.CustomizableEdges.BottomRight = False
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel25.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel25.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel25.Name = "Guna2Panel25"
        Me.Guna2Panel25.Size = New System.Drawing.Size(376, 150)
        Me.Guna2Panel25.TabIndex = 2
        Me.Guna2ImageButton3.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton3.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton3.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton3.Image = CType(resources.GetObject("Guna2ImageButton3.Image"), System.Drawing.Image)
        Me.Guna2ImageButton3.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton3.ImageRotate = 0!
        Me.Guna2ImageButton3.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton3.Location = New System.Drawing.Point(165, 29)
        Me.Guna2ImageButton3.Name = "Guna2ImageButton3"
        Me.Guna2ImageButton3.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton3.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton3.TabIndex = 11211
        Me.Guna2ImageButton3.UseTransparentBackground = True
        Me.Guna2Transition2.SetDecoration(Me.RatingStar_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_Price.Location = New System.Drawing.Point(147, 124)
        Me.RatingStar_Price.Name = "RatingStar_Price"
        Me.RatingStar_Price.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_Price.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_Price.TabIndex = 11206
        Me.RatingStar_Price.Value = 5.0!
        Me.Guna2Transition1.SetDecoration(Me.Label11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(376, 26)
        Me.Label11.TabIndex = 11205
        Me.Label11.Text = "報價監控設定"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.BackgroundImage = My.Resources.Resources.Backgroundimage_Setup
        Me.Guna2Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel20.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.BorderRadius = 22
        Me.Guna2Panel20.Controls.Add(Me.Btn_Setup_signal)
        Me.Guna2Panel20.Controls.Add(Me.Guna2Panel21)
        Me.Guna2Panel20.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel20.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.Location = New System.Drawing.Point(798, 2)
        Me.Guna2Panel20.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel20.Name = "Guna2Panel20"
        Me.Guna2Panel20.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel20.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel20.Size = New System.Drawing.Size(394, 418)
        Me.Guna2Panel20.TabIndex = 14
        Me.Btn_Setup_signal.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_signal.BorderRadius = 6
        Me.Btn_Setup_signal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Setup_signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_signal.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Setup_signal.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Setup_signal.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Setup_signal.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_signal.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_signal.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_signal.Location = New System.Drawing.Point(128, 332)
        Me.Btn_Setup_signal.Name = "Btn_Setup_signal"
        Me.Btn_Setup_signal.ShadowDecoration.BorderRadius = 8
        Me.Btn_Setup_signal.ShadowDecoration.Enabled = True
        Me.Btn_Setup_signal.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_signal.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_signal.TabIndex = 11294
        Me.Btn_Setup_signal.Text = "設定訊號風控"
        Me.Guna2Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel21.BorderRadius = 22
        Me.Guna2Panel21.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2Panel21.Controls.Add(Me.Guna2Panel22)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel21.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel21.Location = New System.Drawing.Point(7, 12)
        Me.Guna2Panel21.Name = "Guna2Panel21"
        Me.Guna2Panel21.Size = New System.Drawing.Size(376, 303)
        Me.Guna2Panel21.TabIndex = 1
        Me.Guna2Panel21.UseTransparentBackground = True
        Me.Guna2HtmlLabel21.AutoSize = False
        Me.Guna2HtmlLabel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel21.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel21.IsSelectionEnabled = False
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(56, 156)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(264, 144)
        Me.Guna2HtmlLabel21.TabIndex = 38
        Me.Guna2HtmlLabel21.Text = "針對訊號來源設定風控機制，防止程式出現異常或其他錯誤設定導致下單錯誤，系統能在第一時間停止異常策略持續發送訊號並跳出警示與簡訊通知。"
        Me.Guna2HtmlLabel21.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel22.BorderRadius = 19
        Me.Guna2Panel22.Controls.Add(Me.Guna2ImageButton4)
        Me.Guna2Panel22.Controls.Add(Me.RatingStar_Signal)
        Me.Guna2Panel22.Controls.Add(Me.Label13)
        Me.Guna2Panel22.CustomizableEdges.BottomLeft = False
        Me.Guna2Panel22.CustomizableEdges.BottomRight = False
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel22.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel22.Name = "Guna2Panel22"
        Me.Guna2Panel22.Size = New System.Drawing.Size(376, 150)
        Me.Guna2Panel22.TabIndex = 2
        Me.Guna2ImageButton4.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton4.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton4.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Image = CType(resources.GetObject("Guna2ImageButton4.Image"), System.Drawing.Image)
        Me.Guna2ImageButton4.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton4.ImageRotate = 0!
        Me.Guna2ImageButton4.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Location = New System.Drawing.Point(165, 29)
        Me.Guna2ImageButton4.Name = "Guna2ImageButton4"
        Me.Guna2ImageButton4.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton4.TabIndex = 11212
        Me.Guna2ImageButton4.UseTransparentBackground = True
        Me.Guna2Transition2.SetDecoration(Me.RatingStar_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_Signal.Location = New System.Drawing.Point(146, 124)
        Me.RatingStar_Signal.Name = "RatingStar_Signal"
        Me.RatingStar_Signal.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_Signal.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_Signal.TabIndex = 11209
        Me.RatingStar_Signal.Value = 5.0!
        Me.Guna2Transition1.SetDecoration(Me.Label13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(0, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(376, 26)
        Me.Label13.TabIndex = 11208
        Me.Label13.Text = "訊號來源風控設定"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel26.BackgroundImage = CType(resources.GetObject("Guna2Panel26.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel26.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel26.BorderRadius = 22
        Me.Guna2Panel26.Controls.Add(Me.Btn_Setup_ScanTime)
        Me.Guna2Panel26.Controls.Add(Me.Guna2Panel31)
        Me.Guna2Panel26.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel26.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel26.Location = New System.Drawing.Point(1196, 2)
        Me.Guna2Panel26.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel26.Name = "Guna2Panel26"
        Me.Guna2Panel26.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel26.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel26.Size = New System.Drawing.Size(394, 418)
        Me.Guna2Panel26.TabIndex = 16
        Me.Btn_Setup_ScanTime.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_ScanTime.BorderRadius = 6
        Me.Btn_Setup_ScanTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Setup_ScanTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_ScanTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_ScanTime.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Setup_ScanTime.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Setup_ScanTime.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Setup_ScanTime.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_ScanTime.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_ScanTime.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Setup_ScanTime.Location = New System.Drawing.Point(127, 332)
        Me.Btn_Setup_ScanTime.Name = "Btn_Setup_ScanTime"
        Me.Btn_Setup_ScanTime.ShadowDecoration.BorderRadius = 8
        Me.Btn_Setup_ScanTime.ShadowDecoration.Enabled = True
        Me.Btn_Setup_ScanTime.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_ScanTime.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_ScanTime.TabIndex = 11295
        Me.Btn_Setup_ScanTime.Text = "設定掃描時間"
        Me.Guna2Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel31.BorderRadius = 22
        Me.Guna2Panel31.Controls.Add(Me.Guna2HtmlLabel23)
        Me.Guna2Panel31.Controls.Add(Me.Guna2Panel37)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel31.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel31.Location = New System.Drawing.Point(7, 12)
        Me.Guna2Panel31.Name = "Guna2Panel31"
        Me.Guna2Panel31.Size = New System.Drawing.Size(376, 300)
        Me.Guna2Panel31.TabIndex = 1
        Me.Guna2Panel31.UseTransparentBackground = True
        Me.Guna2HtmlLabel23.AutoSize = False
        Me.Guna2HtmlLabel23.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel23.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel23.IsSelectionEnabled = False
        Me.Guna2HtmlLabel23.Location = New System.Drawing.Point(56, 156)
        Me.Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Me.Guna2HtmlLabel23.Size = New System.Drawing.Size(264, 141)
        Me.Guna2HtmlLabel23.TabIndex = 38
        Me.Guna2HtmlLabel23.Text = "設定掃描訊號間隔時間，時間越短偵測頻率越高，越快速更新訊號變化，相對耗用資源越大，可從每0.01秒到最長1秒，預設0.5秒"
        Me.Guna2HtmlLabel23.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel37.BorderRadius = 19
        Me.Guna2Panel37.Controls.Add(Me.Guna2ImageButton6)
        Me.Guna2Panel37.Controls.Add(Me.RatingStar_ScanTime)
        Me.Guna2Panel37.Controls.Add(Me.Label12)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel37, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel37, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel37.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel37.Name = "Guna2Panel37"
        Me.Guna2Panel37.Size = New System.Drawing.Size(376, 150)
        Me.Guna2Panel37.TabIndex = 2
        Me.Guna2ImageButton6.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton6.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton6.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton6.Image = CType(resources.GetObject("Guna2ImageButton6.Image"), System.Drawing.Image)
        Me.Guna2ImageButton6.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton6.ImageRotate = 0!
        Me.Guna2ImageButton6.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton6.Location = New System.Drawing.Point(164, 29)
        Me.Guna2ImageButton6.Name = "Guna2ImageButton6"
        Me.Guna2ImageButton6.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton6.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton6.TabIndex = 11213
        Me.Guna2ImageButton6.UseTransparentBackground = True
        Me.Guna2Transition2.SetDecoration(Me.RatingStar_ScanTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_ScanTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_ScanTime.Location = New System.Drawing.Point(146, 124)
        Me.RatingStar_ScanTime.Name = "RatingStar_ScanTime"
        Me.RatingStar_ScanTime.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_ScanTime.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_ScanTime.TabIndex = 11208
        Me.RatingStar_ScanTime.Value = 3.0!
        Me.Guna2Transition1.SetDecoration(Me.Label12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(0, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(376, 26)
        Me.Label12.TabIndex = 11207
        Me.Label12.Text = "訊號掃描間隔時間"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel39.BackgroundImage = My.Resources.Resources.Backgroundimage_Setup
        Me.Guna2Panel39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel39.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel39.BorderRadius = 22
        Me.Guna2Panel39.Controls.Add(Me.Btn_Setup_Ring)
        Me.Guna2Panel39.Controls.Add(Me.Guna2Panel40)
        Me.Guna2Panel39.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel39, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel39, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel39.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel39.Location = New System.Drawing.Point(2, 424)
        Me.Guna2Panel39.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel39.Name = "Guna2Panel39"
        Me.Guna2Panel39.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel39.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel39.Size = New System.Drawing.Size(394, 418)
        Me.Guna2Panel39.TabIndex = 18
        Me.Btn_Setup_Ring.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_Ring.BorderRadius = 6
        Me.Btn_Setup_Ring.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
