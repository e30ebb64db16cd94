Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel29, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel29, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel29.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel29.IsSelectionEnabled = False
        Me.Guna2HtmlLabel29.Location = New System.Drawing.Point(57, 163)
        Me.Guna2HtmlLabel29.Name = "Guna2HtmlLabel29"
        Me.Guna2HtmlLabel29.Size = New System.Drawing.Size(264, 43)
        Me.Guna2HtmlLabel29.TabIndex = 41
        Me.Guna2HtmlLabel29.Text = "透過自動傳送異常診斷資料，以協助 WelviTix 改善其品質與服務"
        Me.Guna2HtmlLabel29.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel47.BorderRadius = 19
        Me.Guna2Panel47.Controls.Add(Me.RatingStar_ErrorReturn)
        Me.Guna2Panel47.Controls.Add(Me.Guna2ImageButton10)
        Me.Guna2Panel47.Controls.Add(Me.Label14)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel47, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel47, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel47.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel47.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel47.Name = "Guna2Panel47"
        Me.Guna2Panel47.Size = New System.Drawing.Size(376, 150)
        Me.Guna2Panel47.TabIndex = 2
        Me.Guna2Transition2.SetDecoration(Me.RatingStar_ErrorReturn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_ErrorReturn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_ErrorReturn.Location = New System.Drawing.Point(146, 124)
        Me.RatingStar_ErrorReturn.Name = "RatingStar_ErrorReturn"
        Me.RatingStar_ErrorReturn.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_ErrorReturn.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_ErrorReturn.TabIndex = 11215
        Me.RatingStar_ErrorReturn.Value = 5.0!
        Me.Guna2ImageButton10.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton10.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton10.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Image = CType(resources.GetObject("Guna2ImageButton10.Image"), System.Drawing.Image)
        Me.Guna2ImageButton10.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton10.ImageRotate = 0!
        Me.Guna2ImageButton10.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Location = New System.Drawing.Point(165, 29)
        Me.Guna2ImageButton10.Name = "Guna2ImageButton10"
        Me.Guna2ImageButton10.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton10.TabIndex = 11214
        Me.Guna2ImageButton10.UseTransparentBackground = True
        Me.Guna2Transition1.SetDecoration(Me.Label14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(0, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 26)
        Me.Label14.TabIndex = 11213
        Me.Label14.Text = "診斷異常回傳設定"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2Transition1.SetDecoration(Me.Label19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label19.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(69, 337)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(182, 21)
        Me.Label19.TabIndex = 11214
        Me.Label19.Text = "協助改進其產品與服務"
        Me.Guna2VScrollBar_Setup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar_Setup.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Setup.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Setup.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Setup.HighlightOnWheel = True
        Me.Guna2VScrollBar_Setup.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Setup.InUpdate = False
        Me.Guna2VScrollBar_Setup.LargeChange = 10
        Me.Guna2VScrollBar_Setup.Location = New System.Drawing.Point(1620, 3)
        Me.Guna2VScrollBar_Setup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_Setup.Name = "Guna2VScrollBar_Setup"
        Me.Guna2VScrollBar_Setup.ScrollbarSize = 14
        Me.Guna2VScrollBar_Setup.Size = New System.Drawing.Size(14, 39)
        Me.Guna2VScrollBar_Setup.TabIndex = 728
        Me.Guna2VScrollBar_Setup.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2VScrollBar_Setup.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2Separator7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator7.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator7.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator7.Name = "Guna2Separator7"
        Me.Guna2Separator7.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator7.TabIndex = 37
        Me.Guna2HtmlLabel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel17.IsSelectionEnabled = False
        Me.Guna2HtmlLabel17.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Me.Guna2HtmlLabel17.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel17.TabIndex = 36
        Me.Guna2HtmlLabel17.Text = "系統設定"
        Me.Label8.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(24, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 31)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "設定"
        Me.Page_Logs.Controls.Add(Me.Btn_Log_Apply)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_ClientSub)
        Me.Page_Logs.Controls.Add(Me.Guna2GroupBox4)
        Me.Page_Logs.Controls.Add(Me.pnLogFlag)
        Me.Page_Logs.Controls.Add(Me.DateTimePicker_Log)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_Error)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_Group)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_Strategy)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_System)
        Me.Page_Logs.Controls.Add(Me.Btn_Log_ALL)
        Me.Page_Logs.Controls.Add(Me.Guna2Separator6)
        Me.Page_Logs.Controls.Add(Me.Guna2HtmlLabel19)
        Me.Page_Logs.Controls.Add(Me.Label1)
        Me.Page_Logs.Controls.Add(Me.Btn_LogUpload)
        Me.Guna2Transition2.SetDecoration(Me.Page_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Logs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Page_Logs.Location = New System.Drawing.Point(4, 5)
        Me.Page_Logs.Name = "Page_Logs"
        Me.Page_Logs.Padding = New System.Windows.Forms.Padding(3)
        Me.Page_Logs.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Logs.TabIndex = 3
        Me.Btn_Log_Apply.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Apply.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Apply.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Apply.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Apply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Apply, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Apply, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Apply.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Apply.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Apply.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Apply.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Apply.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Apply.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Apply.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_Apply.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_Apply.Location = New System.Drawing.Point(584, 91)
        Me.Btn_Log_Apply.Name = "Btn_Log_Apply"
        Me.Btn_Log_Apply.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Apply.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_Apply.TabIndex = 822
        Me.Btn_Log_Apply.Text = "註冊"
        Me.Btn_Log_ClientSub.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_ClientSub.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ClientSub.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ClientSub.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_ClientSub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_ClientSub, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ClientSub, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ClientSub.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ClientSub.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ClientSub.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_ClientSub.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ClientSub.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ClientSub.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_ClientSub.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_ClientSub.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_ClientSub.Location = New System.Drawing.Point(492, 91)
        Me.Btn_Log_ClientSub.Name = "Btn_Log_ClientSub"
        Me.Btn_Log_ClientSub.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ClientSub.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_ClientSub.TabIndex = 821
        Me.Btn_Log_ClientSub.Text = "訂閱"
        Me.Guna2GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Guna2GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox4.BorderRadius = 9
        Me.Guna2GroupBox4.Controls.Add(Me.Guna2HScrollBar_Logs)
        Me.Guna2GroupBox4.Controls.Add(Me.Guna2VScrollBar_Logs)
        Me.Guna2GroupBox4.Controls.Add(Me.DataGridView_Logs)
        Me.Guna2GroupBox4.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox4.CustomBorderThickness = New System.Windows.Forms.Padding(0, 60, 0, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2GroupBox4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox4.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2GroupBox4.Location = New System.Drawing.Point(30, 145)
        Me.Guna2GroupBox4.Name = "Guna2GroupBox4"
        Me.Guna2GroupBox4.ShadowDecoration.BorderRadius = 14
        Me.Guna2GroupBox4.ShadowDecoration.Depth = 3
        Me.Guna2GroupBox4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4, 4, 10, 10)
        Me.Guna2GroupBox4.Size = New System.Drawing.Size(1594, 792)
        Me.Guna2GroupBox4.TabIndex = 35
        Me.Guna2HScrollBar_Logs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Guna2HScrollBar_Logs.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_Logs.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HScrollBar_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_Logs.FillColor = System.Drawing.Color.Transparent
        Me.Guna2HScrollBar_Logs.HighlightOnWheel = True
        Me.Guna2HScrollBar_Logs.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HScrollBar_Logs.InUpdate = False
        Me.Guna2HScrollBar_Logs.LargeChange = 10
        Me.Guna2HScrollBar_Logs.Location = New System.Drawing.Point(3, 795)
        Me.Guna2HScrollBar_Logs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2HScrollBar_Logs.Name = "Guna2HScrollBar_Logs"
        Me.Guna2HScrollBar_Logs.ScrollbarSize = 18
        Me.Guna2HScrollBar_Logs.Size = New System.Drawing.Size(1567, 18)
        Me.Guna2HScrollBar_Logs.TabIndex = 14
        Me.Guna2HScrollBar_Logs.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_Logs.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Logs.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Logs.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Logs.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Logs.HighlightOnWheel = True
        Me.Guna2VScrollBar_Logs.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Logs.InUpdate = False
        Me.Guna2VScrollBar_Logs.LargeChange = 10
        Me.Guna2VScrollBar_Logs.Location = New System.Drawing.Point(1599, 62)
        Me.Guna2VScrollBar_Logs.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Logs.Name = "Guna2VScrollBar_Logs"
        Me.Guna2VScrollBar_Logs.ScrollbarSize = 21
        Me.Guna2VScrollBar_Logs.Size = New System.Drawing.Size(21, 892)
        Me.Guna2VScrollBar_Logs.TabIndex = 13
        Me.Guna2VScrollBar_Logs.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Logs.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Logs.Value = 50
        Me.DataGridView_Logs.AllowUserToAddRows = False
        Me.DataGridView_Logs.AllowUserToDeleteRows = False
        Me.DataGridView_Logs.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        Me.DataGridView_Logs.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView_Logs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Logs.AutoGenerateColumns = False
        Me.DataGridView_Logs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Logs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView_Logs.ColumnHeadersHeight = 40
        Me.DataGridView_Logs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
        Me.DataGridView_Logs.DataSource = Me.BindingSource_Log
        Me.Guna2Transition2.SetDecoration(Me.DataGridView_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Logs.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView_Logs.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Logs.Location = New System.Drawing.Point(0, 7)
        Me.DataGridView_Logs.Name = "DataGridView_Logs"
        Me.DataGridView_Logs.ReadOnly = True
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Logs.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView_Logs.RowHeadersVisible = False
        Me.DataGridView_Logs.RowHeadersWidth = 26
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_Logs.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView_Logs.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Logs.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Logs.RowTemplate.Height = 26
        Me.DataGridView_Logs.Size = New System.Drawing.Size(1593, 777)
        Me.DataGridView_Logs.TabIndex = 0
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Logs.ThemeStyle.ReadOnly = True
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.LightGray
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.Height = 26
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "日期"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn7.FillWeight = 65.65144!
        Me.DataGridViewTextBoxColumn7.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 50
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "時間"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn8.FillWeight = 65.65144!
        Me.DataGridViewTextBoxColumn8.HeaderText = "時間"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "類別"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn37.FillWeight = 65.65144!
        Me.DataGridViewTextBoxColumn37.HeaderText = "類別"
        Me.DataGridViewTextBoxColumn37.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn37.Width = 50
        Me.DataGridViewTextBoxColumn38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "訊息"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle28.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn38.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn38.HeaderText = ""
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pnLogFlag.AutoRoundedCorners = True
        Me.pnLogFlag.BackColor = System.Drawing.Color.Transparent
        Me.pnLogFlag.BorderRadius = 2
        Me.Guna2Transition2.SetDecoration(Me.pnLogFlag, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnLogFlag, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnLogFlag.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnLogFlag.Location = New System.Drawing.Point(67, 129)
        Me.pnLogFlag.Name = "pnLogFlag"
        Me.pnLogFlag.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnLogFlag.ShadowDecoration.Depth = 14
        Me.pnLogFlag.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.pnLogFlag.Size = New System.Drawing.Size(16, 6)
        Me.pnLogFlag.TabIndex = 819
        Me.DateTimePicker_Log.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker_Log.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.DateTimePicker_Log.BorderRadius = 6
        Me.DateTimePicker_Log.BorderThickness = 1
        Me.DateTimePicker_Log.Checked = True
        Me.Guna2Transition2.SetDecoration(Me.DateTimePicker_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DateTimePicker_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DateTimePicker_Log.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.DateTimePicker_Log.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker_Log.ForeColor = System.Drawing.Color.White
        Me.DateTimePicker_Log.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.DateTimePicker_Log.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DateTimePicker_Log.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DateTimePicker_Log.Location = New System.Drawing.Point(1341, 23)
        Me.DateTimePicker_Log.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker_Log.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker_Log.Name = "DateTimePicker_Log"
        Me.DateTimePicker_Log.Size = New System.Drawing.Size(174, 32)
        Me.DateTimePicker_Log.TabIndex = 817
        Me.DateTimePicker_Log.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateTimePicker_Log.Value = New Date(2021, 7, 6, 0, 0, 0, 0)
        Me.Btn_Log_Error.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Error.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Error.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Error.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Error, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Error, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Error.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Error.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Error.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Error.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Error.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_Error.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_Error.Location = New System.Drawing.Point(401, 91)
        Me.Btn_Log_Error.Name = "Btn_Log_Error"
        Me.Btn_Log_Error.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_Error.TabIndex = 734
        Me.Btn_Log_Error.Text = "異常"
        Me.Btn_Log_Group.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Group.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Group.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Group.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Group.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Group.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Group.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Group.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Group.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Group.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_Group.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_Group.Location = New System.Drawing.Point(309, 91)
        Me.Btn_Log_Group.Name = "Btn_Log_Group"
        Me.Btn_Log_Group.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Group.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_Group.TabIndex = 722
        Me.Btn_Log_Group.Text = "群組"
        Me.Btn_Log_Strategy.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Strategy.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Strategy.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Strategy.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Strategy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Strategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Strategy.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Strategy.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Strategy.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Strategy.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Strategy.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_Strategy.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_Strategy.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_Strategy.Location = New System.Drawing.Point(217, 91)
        Me.Btn_Log_Strategy.Name = "Btn_Log_Strategy"
        Me.Btn_Log_Strategy.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Strategy.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_Strategy.TabIndex = 721
        Me.Btn_Log_Strategy.Text = "策略"
        Me.Btn_Log_System.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_System.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_System.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_System.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_System.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_System.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_System.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_System.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_System.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_System.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_System.Location = New System.Drawing.Point(125, 91)
        Me.Btn_Log_System.Name = "Btn_Log_System"
        Me.Btn_Log_System.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_System.TabIndex = 720
        Me.Btn_Log_System.Text = "系統"
        Me.Btn_Log_ALL.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ALL.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_ALL.Checked = True
        Me.Btn_Log_ALL.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ALL.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ALL.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_ALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_ALL, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ALL, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ALL.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ALL.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ALL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_ALL.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ALL.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ALL.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Log_ALL.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Log_ALL.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Log_ALL.Location = New System.Drawing.Point(33, 91)
        Me.Btn_Log_ALL.Name = "Btn_Log_ALL"
        Me.Btn_Log_ALL.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ALL.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Log_ALL.TabIndex = 719
        Me.Btn_Log_ALL.Text = "全部"
        Me.Btn_Log_ALL.UseTransparentBackground = True
        Me.Guna2Separator6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator6.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator6.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator6.Name = "Guna2Separator6"
        Me.Guna2Separator6.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator6.TabIndex = 34
        Me.Guna2HtmlLabel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel19.IsSelectionEnabled = False
        Me.Guna2HtmlLabel19.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Me.Guna2HtmlLabel19.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel19.TabIndex = 31
        Me.Guna2HtmlLabel19.Text = "日誌紀錄"
        Me.Label1.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(24, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 31)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "日誌"
        Me.Btn_LogUpload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_LogUpload.BackColor = System.Drawing.Color.Transparent
        Me.Btn_LogUpload.BorderRadius = 6
        Me.Btn_LogUpload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_LogUpload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_LogUpload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_LogUpload.FillColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_LogUpload.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Btn_LogUpload.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_LogUpload.ForeColor = System.Drawing.Color.Black
        Me.Btn_LogUpload.Image = CType(resources.GetObject("Btn_LogUpload.Image"), System.Drawing.Image)
        Me.Btn_LogUpload.Location = New System.Drawing.Point(1521, 23)
        Me.Btn_LogUpload.Name = "Btn_LogUpload"
        Me.Btn_LogUpload.ShadowDecoration.BorderRadius = 11
        Me.Btn_LogUpload.ShadowDecoration.Enabled = True
        Me.Btn_LogUpload.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_LogUpload.Size = New System.Drawing.Size(103, 32)
        Me.Btn_LogUpload.TabIndex = 820
        Me.Btn_LogUpload.Text = "上傳Log"
        Me.Label7.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(157, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 32)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Order Signal"
        Me.Page_Orders_Signal.Controls.Add(Me.Label7)
        Me.Guna2Transition2.SetDecoration(Me.Page_Orders_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Page_Orders_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Page_Orders_Signal.Location = New System.Drawing.Point(4, 5)
        Me.Page_Orders_Signal.Name = "Page_Orders_Signal"
        Me.Page_Orders_Signal.Size = New System.Drawing.Size(1656, 960)
        Me.Page_Orders_Signal.TabIndex = 8
        Me.Label6.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(157, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 32)
        Me.Label6.TabIndex = 5
    End Sub

End Class
