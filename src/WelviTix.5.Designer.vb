Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターで変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Btn_List_Delete.Visible = False
        Btn_List_AddGroup.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_List_AddGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_List_AddGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_List_AddGroup, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_List_AddGroup, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_List_AddGroup.FillColor = System.Drawing.Color.Transparent
        Btn_List_AddGroup.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_List_AddGroup.ForeColor = System.Drawing.Color.White
        Btn_List_AddGroup.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_List_AddGroup.Image = CType(resources.GetObject("Btn_List_AddGroup.Image"), System.Drawing.Image)
        Btn_List_AddGroup.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_List_AddGroup.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_List_AddGroup.Location = New System.Drawing.Point(1484, 10)
        Btn_List_AddGroup.Name = "Btn_List_AddGroup"
        Btn_List_AddGroup.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_List_AddGroup.Size = New System.Drawing.Size(42, 42)
        Btn_List_AddGroup.TabIndex = 16
        Guna2HtmlToolTip1.SetToolTip(Btn_List_AddGroup, "建立群組")
        Btn_List_AddGroup.Visible = False
        Btn_List_SelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_List_SelectAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_List_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_List_SelectAll, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_List_SelectAll, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_List_SelectAll.FillColor = System.Drawing.Color.Transparent
        Btn_List_SelectAll.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_List_SelectAll.ForeColor = System.Drawing.Color.White
        Btn_List_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_List_SelectAll.Image = CType(resources.GetObject("Btn_List_SelectAll.Image"), System.Drawing.Image)
        Btn_List_SelectAll.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_List_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Btn_List_SelectAll.Location = New System.Drawing.Point(6, 68)
        Btn_List_SelectAll.Name = "Btn_List_SelectAll"
        Btn_List_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_List_SelectAll.Size = New System.Drawing.Size(42, 42)
        Btn_List_SelectAll.TabIndex = 15
        Guna2HtmlToolTip1.SetToolTip(Btn_List_SelectAll, "全部選取")
        Btn_List_Filter.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_List_Filter.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_List_Filter.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_List_Filter, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_List_Filter, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_List_Filter.FillColor = System.Drawing.Color.Transparent
        Btn_List_Filter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_List_Filter.ForeColor = System.Drawing.Color.White
        Btn_List_Filter.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_List_Filter.Image = CType(resources.GetObject("Btn_List_Filter.Image"), System.Drawing.Image)
        Btn_List_Filter.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_List_Filter.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_List_Filter.Location = New System.Drawing.Point(1532, 10)
        Btn_List_Filter.Name = "Btn_List_Filter"
        Btn_List_Filter.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_List_Filter.Size = New System.Drawing.Size(42, 42)
        Btn_List_Filter.TabIndex = 11
        Guna2HtmlToolTip1.SetToolTip(Btn_List_Filter, "排序")
        Btn_Client_Filter.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Client_Filter.BackColor = System.Drawing.Color.Transparent
        Btn_Client_Filter.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Client_Filter, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Client_Filter, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Client_Filter.FillColor = System.Drawing.Color.Transparent
        Btn_Client_Filter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Client_Filter.ForeColor = System.Drawing.Color.White
        Btn_Client_Filter.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Client_Filter.Image = CType(resources.GetObject("Btn_Client_Filter.Image"), System.Drawing.Image)
        Btn_Client_Filter.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Client_Filter.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_Client_Filter.Location = New System.Drawing.Point(1537, 16)
        Btn_Client_Filter.Name = "Btn_Client_Filter"
        Btn_Client_Filter.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Client_Filter.Size = New System.Drawing.Size(42, 42)
        Btn_Client_Filter.TabIndex = 11
        Guna2HtmlToolTip1.SetToolTip(Btn_Client_Filter, "排序")
        Btn_Client_Filter.UseTransparentBackground = True
        Btn_Client_SelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Client_SelectAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Client_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Client_SelectAll, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Client_SelectAll, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Client_SelectAll.FillColor = System.Drawing.Color.Transparent
        Btn_Client_SelectAll.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Client_SelectAll.ForeColor = System.Drawing.Color.White
        Btn_Client_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Client_SelectAll.Image = CType(resources.GetObject("Btn_Client_SelectAll.Image"), System.Drawing.Image)
        Btn_Client_SelectAll.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Client_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Btn_Client_SelectAll.Location = New System.Drawing.Point(6, 68)
        Btn_Client_SelectAll.Name = "Btn_Client_SelectAll"
        Btn_Client_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Client_SelectAll.Size = New System.Drawing.Size(42, 42)
        Btn_Client_SelectAll.TabIndex = 15
        Guna2HtmlToolTip1.SetToolTip(Btn_Client_SelectAll, "全部選取")
        Btn_ShortCut.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_ShortCut.CheckedState.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        Btn_ShortCut.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_ShortCut, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_ShortCut, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_ShortCut.FillColor = System.Drawing.Color.Transparent
        Btn_ShortCut.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_ShortCut.ForeColor = System.Drawing.Color.White
        Btn_ShortCut.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_ShortCut.Image = CType(resources.GetObject("Btn_ShortCut.Image"), System.Drawing.Image)
        Btn_ShortCut.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_ShortCut.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_ShortCut.Location = New System.Drawing.Point(1608, 7)
        Btn_ShortCut.Name = "Btn_ShortCut"
        Btn_ShortCut.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_ShortCut.Size = New System.Drawing.Size(42, 42)
        Btn_ShortCut.TabIndex = 25
        Guna2HtmlToolTip1.SetToolTip(Btn_ShortCut, "more...")
        Btn_Msg.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Msg.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Msg, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Msg, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Msg.FillColor = System.Drawing.Color.Transparent
        Btn_Msg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Msg.ForeColor = System.Drawing.Color.White
        Btn_Msg.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Msg.Image = CType(resources.GetObject("Btn_Msg.Image"), System.Drawing.Image)
        Btn_Msg.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Msg.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_Msg.Location = New System.Drawing.Point(1470, 7)
        Btn_Msg.Name = "Btn_Msg"
        Btn_Msg.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Msg.Size = New System.Drawing.Size(42, 42)
        Btn_Msg.TabIndex = 5
        Guna2HtmlToolTip1.SetToolTip(Btn_Msg, "群組通知")
        Btn_Notice.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Notice.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Notice, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Notice, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Notice.FillColor = System.Drawing.Color.Transparent
        Btn_Notice.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Notice.ForeColor = System.Drawing.Color.White
        Btn_Notice.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Notice.Image = CType(resources.GetObject("Btn_Notice.Image"), System.Drawing.Image)
        Btn_Notice.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Notice.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_Notice.Location = New System.Drawing.Point(1516, 7)
        Btn_Notice.Name = "Btn_Notice"
        Btn_Notice.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Notice.Size = New System.Drawing.Size(42, 42)
        Btn_Notice.TabIndex = 4
        Guna2HtmlToolTip1.SetToolTip(Btn_Notice, "異常通知")
        Btn_Close.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Close.CheckedState.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Close, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Close, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Close.FillColor = System.Drawing.Color.Transparent
        Btn_Close.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Close.ForeColor = System.Drawing.Color.White
        Btn_Close.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Close.Image = CType(resources.GetObject("Btn_Close.Image"), System.Drawing.Image)
        Btn_Close.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Close.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_Close.Location = New System.Drawing.Point(1562, 7)
        Btn_Close.Name = "Btn_Close"
        Btn_Close.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Close.Size = New System.Drawing.Size(42, 42)
        Btn_Close.TabIndex = 3
        Guna2HtmlToolTip1.SetToolTip(Btn_Close, "左鍵 : 登出 | 右鍵 : 最小化")
        Btn_OneOrder.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_OneOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_OneOrder, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_OneOrder, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_OneOrder.FillColor = System.Drawing.Color.Transparent
        Btn_OneOrder.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_OneOrder.ForeColor = System.Drawing.Color.White
        Btn_OneOrder.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_OneOrder.Image = CType(resources.GetObject("Btn_OneOrder.Image"), System.Drawing.Image)
        Btn_OneOrder.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_OneOrder.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_OneOrder.Location = New System.Drawing.Point(1427, 7)
        Btn_OneOrder.Name = "Btn_OneOrder"
        Btn_OneOrder.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_OneOrder.Size = New System.Drawing.Size(42, 42)
        Btn_OneOrder.TabIndex = 11363
        Guna2HtmlToolTip1.SetToolTip(Btn_OneOrder, "一鍵下單")
        Btn_Client_ReCheckConnect.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Client_ReCheckConnect.BackColor = System.Drawing.Color.Transparent
        Btn_Client_ReCheckConnect.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Client_ReCheckConnect, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Client_ReCheckConnect, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Client_ReCheckConnect.FillColor = System.Drawing.Color.Transparent
        Btn_Client_ReCheckConnect.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Client_ReCheckConnect.ForeColor = System.Drawing.Color.White
        Btn_Client_ReCheckConnect.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Client_ReCheckConnect.Image = CType(resources.GetObject("Btn_Client_ReCheckConnect.Image"), System.Drawing.Image)
        Btn_Client_ReCheckConnect.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Client_ReCheckConnect.ImageOffset = New System.Drawing.Point(1, 1)
        Btn_Client_ReCheckConnect.Location = New System.Drawing.Point(1487, 16)
        Btn_Client_ReCheckConnect.Name = "Btn_Client_ReCheckConnect"
        Btn_Client_ReCheckConnect.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_Client_ReCheckConnect.Size = New System.Drawing.Size(42, 42)
        Btn_Client_ReCheckConnect.TabIndex = 723
        Guna2HtmlToolTip1.SetToolTip(Btn_Client_ReCheckConnect, "重新確認連線")
        Btn_Client_ReCheckConnect.UseTransparentBackground = True
        Btn_Client_ReCheckConnect.Visible = False
        Btn_Update_StrategyList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Btn_Update_StrategyList.BackColor = System.Drawing.Color.Transparent
        Btn_Update_StrategyList.BorderRadius = 6
        Btn_Update_StrategyList.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Update_StrategyList, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Btn_Update_StrategyList, Guna.UI2.AnimatorNS.DecorationType.[None])
        Btn_Update_StrategyList.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Update_StrategyList.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Btn_Update_StrategyList.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Btn_Update_StrategyList.ForeColor = System.Drawing.Color.White
        Btn_Update_StrategyList.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Update_StrategyList.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Update_StrategyList.Image = CType(resources.GetObject("Btn_Update_StrategyList.Image"), System.Drawing.Image)
        Btn_Update_StrategyList.Location = New System.Drawing.Point(1521, 23)
        Btn_Update_StrategyList.Name = "Btn_Update_StrategyList"
        Btn_Update_StrategyList.ShadowDecoration.BorderRadius = 11
        Btn_Update_StrategyList.ShadowDecoration.Enabled = True
        Btn_Update_StrategyList.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Btn_Update_StrategyList.Size = New System.Drawing.Size(103, 32)
        Btn_Update_StrategyList.TabIndex = 733
        Btn_Update_StrategyList.Text = "重新整理"
        Guna2HtmlToolTip1.SetToolTip(Btn_Update_StrategyList, "--------------------<br>排除監控時段之設定，重新讀取策略資訊")
        NotificationPaint_MessagesNotice.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        NotificationPaint_MessagesNotice.BorderRadius = 8
        NotificationPaint_MessagesNotice.BorderThickness = 0
        NotificationPaint_MessagesNotice.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        NotificationPaint_MessagesNotice.Location = New System.Drawing.Point(22, 5)
        NotificationPaint_MessagesNotice.TargetControl = Btn_Notice
        NotificationPaint_MessagesNotice.Text = "99"
        NotificationPaint_Messages.BorderColor = System.Drawing.Color.Transparent
        NotificationPaint_Messages.BorderRadius = 8
        NotificationPaint_Messages.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        NotificationPaint_Messages.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotificationPaint_Messages.Location = New System.Drawing.Point(22, 5)
        NotificationPaint_Messages.TargetControl = Btn_Msg
        NotificationPaint_Messages.Text = "99"
        PnAccountHome.BackColor = System.Drawing.Color.Transparent
        PnAccountHome.Controls.Add(Tab_Home)
        PnAccountHome.Controls.Add(Guna2Panel7)
        Guna2Transition2.SetDecoration(PnAccountHome, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(PnAccountHome, Guna.UI2.AnimatorNS.DecorationType.[None])
        PnAccountHome.Dock = System.Windows.Forms.DockStyle.Fill
        PnAccountHome.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        PnAccountHome.Location = New System.Drawing.Point(256, 61)
        PnAccountHome.Name = "PnAccountHome"
        PnAccountHome.Size = New System.Drawing.Size(1664, 1019)
        PnAccountHome.TabIndex = 5
        Tab_Home.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Tab_Home.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Tab_Home.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Tab_Home.Controls.Add(Page_Monitor)
        Tab_Home.Controls.Add(Page_Account)
        Tab_Home.Controls.Add(Page_ListST)
        Tab_Home.Controls.Add(Page_GroupST)
        Tab_Home.Controls.Add(Page_Orders_System)
        Tab_Home.Controls.Add(Page_Orders_Signal)
        Tab_Home.Controls.Add(Page_Logs)
        Tab_Home.Controls.Add(Page_Setup)
        Tab_Home.Controls.Add(Page_Version)
        Tab_Home.Controls.Add(Page_Client)
        Tab_Home.Cursor = System.Windows.Forms.Cursors.Default
        Guna2Transition2.SetDecoration(Tab_Home, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Tab_Home, Guna.UI2.AnimatorNS.DecorationType.[None])
        Tab_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Tab_Home.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Tab_Home.HeadSelectedBackColor = System.Drawing.Color.Transparent
        Tab_Home.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Tab_Home.IsShowCloseBtn = False
        Tab_Home.ItemSize = New System.Drawing.Size(58, 1)
        Tab_Home.Location = New System.Drawing.Point(0, 0)
        Tab_Home.Name = "Tab_Home"
        Tab_Home.SelectedIndex = 0
        Tab_Home.Size = New System.Drawing.Size(1664, 969)
        Tab_Home.TabIndex = 717
        Tab_Home.UncloseTabIndexs = Nothing
        Page_Monitor.Controls.Add(pnMonitor_Body)
        Page_Monitor.Controls.Add(Guna2Separator5)
        Page_Monitor.Controls.Add(Guna2HtmlLabel14)
        Page_Monitor.Controls.Add(Guna2HtmlLabel15)
        Page_Monitor.Controls.Add(Guna2HtmlLabel16)
        Page_Monitor.Controls.Add(Label10)
        Guna2Transition2.SetDecoration(Page_Monitor, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Page_Monitor, Guna.UI2.AnimatorNS.DecorationType.[None])
        Page_Monitor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Page_Monitor.Location = New System.Drawing.Point(4, 5)
        Page_Monitor.Name = "Page_Monitor"
        Page_Monitor.Padding = New System.Windows.Forms.Padding(3)
        Page_Monitor.Size = New System.Drawing.Size(1656, 960)
        Page_Monitor.TabIndex = 0
        pnMonitor_Body.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        pnMonitor_Body.Controls.Add(Guna2Panel14)
        pnMonitor_Body.Controls.Add(Guna2Panel12)
        pnMonitor_Body.Controls.Add(pnBottom)
        pnMonitor_Body.Controls.Add(pnTop)
        Guna2Transition2.SetDecoration(pnMonitor_Body, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(pnMonitor_Body, Guna.UI2.AnimatorNS.DecorationType.[None])
        pnMonitor_Body.Location = New System.Drawing.Point(33, 86)
        pnMonitor_Body.Name = "pnMonitor_Body"
        pnMonitor_Body.Size = New System.Drawing.Size(1591, 862)
        pnMonitor_Body.TabIndex = 30
        Guna2Panel14.Controls.Add(pnChart2)
        Guna2Panel14.Controls.Add(Guna2Panel27)
        Guna2Transition2.SetDecoration(Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Guna2Panel14.Location = New System.Drawing.Point(0, 274)
        Guna2Panel14.Name = "Guna2Panel14"
        Guna2Panel14.Size = New System.Drawing.Size(1591, 587)
        Guna2Panel14.TabIndex = 4
        pnChart2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        pnChart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        pnChart2.BorderRadius = 9
        pnChart2.Controls.Add(TabControl_Chart2)
        Guna2Transition2.SetDecoration(pnChart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(pnChart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        pnChart2.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pnChart2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pnChart2.Location = New System.Drawing.Point(1087, 9)
        pnChart2.Name = "pnChart2"
        pnChart2.Size = New System.Drawing.Size(501, 571)
        pnChart2.TabIndex = 5
        TabControl_Chart2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        TabControl_Chart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.Controls.Add(Chart2)
        TabControl_Chart2.Controls.Add(Chart2_Empty)
        Guna2Transition2.SetDecoration(TabControl_Chart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(TabControl_Chart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        TabControl_Chart2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart2.IsShowCloseBtn = False
        TabControl_Chart2.ItemSize = New System.Drawing.Size(48, 1)
        TabControl_Chart2.Location = New System.Drawing.Point(4, 2)
        TabControl_Chart2.Name = "TabControl_Chart2"
        TabControl_Chart2.Padding = New System.Drawing.Point(0, 0)
        TabControl_Chart2.SelectedIndex = 0
        TabControl_Chart2.Size = New System.Drawing.Size(494, 566)
        TabControl_Chart2.TabIndex = 734
        TabControl_Chart2.UncloseTabIndexs = Nothing
        Chart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Chart2.Controls.Add(Guna2Panel_Chart2List)
        Chart2.Controls.Add(Guna2Panel30)
        Chart2.Controls.Add(Guna2Panel29)
        Guna2Transition2.SetDecoration(Chart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Chart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Chart2.Location = New System.Drawing.Point(4, 5)
        Chart2.Name = "Chart2"
        Chart2.Padding = New System.Windows.Forms.Padding(3)
        Chart2.Size = New System.Drawing.Size(486, 557)
        Chart2.TabIndex = 1
        Guna2Panel_Chart2List.Controls.Add(DataGridView_Monitor2)
        Guna2Panel_Chart2List.Controls.Add(Guna2VScrollBar_Monitor2)
        Guna2Transition2.SetDecoration(Guna2Panel_Chart2List, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Guna2Panel_Chart2List, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Panel_Chart2List.Dock = System.Windows.Forms.DockStyle.Fill
        Guna2Panel_Chart2List.Location = New System.Drawing.Point(3, 303)
        Guna2Panel_Chart2List.Name = "Guna2Panel_Chart2List"
        Guna2Panel_Chart2List.Size = New System.Drawing.Size(480, 251)
        Guna2Panel_Chart2List.TabIndex = 2
        DataGridView_Monitor2.AllowUserToAddRows = False
        DataGridView_Monitor2.AllowUserToDeleteRows = False
        DataGridView_Monitor2.AllowUserToResizeRows = False
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridView_Monitor2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        DataGridView_Monitor2.AutoGenerateColumns = False
        DataGridView_Monitor2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_Monitor2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        DataGridView_Monitor2.ColumnHeadersHeight = 40
        DataGridView_Monitor2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36})
        DataGridView_Monitor2.DataSource = BindingSource_Monitor_Strategy
        Guna2Transition2.SetDecoration(DataGridView_Monitor2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(DataGridView_Monitor2, Guna.UI2.AnimatorNS.DecorationType.[None])
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle31.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView_Monitor2.DefaultCellStyle = DataGridViewCellStyle31
        DataGridView_Monitor2.Dock = System.Windows.Forms.DockStyle.Fill
        DataGridView_Monitor2.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        DataGridView_Monitor2.Location = New System.Drawing.Point(0, 0)
        DataGridView_Monitor2.Name = "DataGridView_Monitor2"
        DataGridView_Monitor2.ReadOnly = True
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle32.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_Monitor2.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        DataGridView_Monitor2.RowHeadersVisible = False
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.White
        DataGridView_Monitor2.RowsDefaultCellStyle = DataGridViewCellStyle33
        DataGridView_Monitor2.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridView_Monitor2.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridView_Monitor2.RowTemplate.Height = 36
        DataGridView_Monitor2.Size = New System.Drawing.Size(480, 251)
        DataGridView_Monitor2.TabIndex = 21
        DataGridView_Monitor2.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        DataGridView_Monitor2.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        DataGridView_Monitor2.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        DataGridView_Monitor2.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        DataGridView_Monitor2.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        DataGridView_Monitor2.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridView_Monitor2.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView_Monitor2.ThemeStyle.HeaderStyle.Height = 40
        DataGridView_Monitor2.ThemeStyle.ReadOnly = True
        DataGridView_Monitor2.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridView_Monitor2.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridView_Monitor2.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_Monitor2.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.White
        DataGridView_Monitor2.ThemeStyle.RowsStyle.Height = 36
        DataGridView_Monitor2.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridView_Monitor2.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        DataGridViewTextBoxColumn6.DataPropertyName = "商品"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle34
        DataGridViewTextBoxColumn6.FillWeight = 57.32484!
        DataGridViewTextBoxColumn6.HeaderText = "商品"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        DataGridViewTextBoxColumn28.DataPropertyName = "策略數"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle35
        DataGridViewTextBoxColumn28.FillWeight = 57.32484!
        DataGridViewTextBoxColumn28.HeaderText = "策略數"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        DataGridViewTextBoxColumn30.DataPropertyName = "群組數"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle36
        DataGridViewTextBoxColumn30.FillWeight = 57.32484!
        DataGridViewTextBoxColumn30.HeaderText = "群組數"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.ReadOnly = True
        DataGridViewTextBoxColumn33.DataPropertyName = "最大口數"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle37
        DataGridViewTextBoxColumn33.FillWeight = 57.32484!
        DataGridViewTextBoxColumn33.HeaderText = "最大口數"
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        DataGridViewTextBoxColumn33.ReadOnly = True
        DataGridViewTextBoxColumn33.Visible = False
        DataGridViewTextBoxColumn35.DataPropertyName = "總口數"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle38
        DataGridViewTextBoxColumn35.FillWeight = 57.32484!
        DataGridViewTextBoxColumn35.HeaderText = "總口數"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.ReadOnly = True
        DataGridViewTextBoxColumn35.Visible = False
        DataGridViewTextBoxColumn36.DataPropertyName = "下單口數"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle39
        DataGridViewTextBoxColumn36.FillWeight = 57.32484!
        DataGridViewTextBoxColumn36.HeaderText = "下單口數"
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        DataGridViewTextBoxColumn36.ReadOnly = True
        DataGridViewTextBoxColumn36.Visible = False
        Guna2VScrollBar_Monitor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2VScrollBar_Monitor2.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_Monitor2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition2.SetDecoration(Guna2VScrollBar_Monitor2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2VScrollBar_Monitor2.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2VScrollBar_Monitor2.HighlightOnWheel = True
        Guna2VScrollBar_Monitor2.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2VScrollBar_Monitor2.InUpdate = False
        Guna2VScrollBar_Monitor2.LargeChange = 10
        Guna2VScrollBar_Monitor2.Location = New System.Drawing.Point(498, 37)
        Guna2VScrollBar_Monitor2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Guna2VScrollBar_Monitor2.Name = "Guna2VScrollBar_Monitor2"
        Guna2VScrollBar_Monitor2.ScrollbarSize = 14
        Guna2VScrollBar_Monitor2.Size = New System.Drawing.Size(14, 164)
        Guna2VScrollBar_Monitor2.TabIndex = 729
        Guna2VScrollBar_Monitor2.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2VScrollBar_Monitor2.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Guna2VScrollBar_Monitor2.Value = 50
        Guna2Panel30.Controls.Add(PieChart1)
        Guna2Transition2.SetDecoration(Guna2Panel30, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Guna2Panel30, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Guna2Panel30.Location = New System.Drawing.Point(3, 47)
        Guna2Panel30.Name = "Guna2Panel30"
        Guna2Panel30.Size = New System.Drawing.Size(480, 256)
        Guna2Panel30.TabIndex = 1
        PieChart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition2.SetDecoration(PieChart1, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(PieChart1, Guna.UI2.AnimatorNS.DecorationType.[None])
        PieChart1.Location = New System.Drawing.Point(93, 30)
        PieChart1.Name = "PieChart1"
        PieChart1.Size = New System.Drawing.Size(295, 193)
        PieChart1.TabIndex = 3
        PieChart1.Text = "PieChart1"
        Guna2Panel29.Controls.Add(Btn_Chart2)
        Guna2Panel29.Controls.Add(pnBtnChart2)
        Guna2Panel29.Controls.Add(Guna2HtmlLabel52)
        Guna2Transition2.SetDecoration(Guna2Panel29, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(Guna2Panel29, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Guna2Panel29.Location = New System.Drawing.Point(3, 3)
        Guna2Panel29.Name = "Guna2Panel29"
        Guna2Panel29.Size = New System.Drawing.Size(480, 44)
        Guna2Panel29.TabIndex = 0
        pnBtnChart2.AutoRoundedCorners = True
        pnBtnChart2.BorderRadius = 21
        pnBtnChart2.Controls.Add(Btn_Chart2_Order)
        pnBtnChart2.Controls.Add(Btn_Chart2_Reverse)
        pnBtnChart2.Controls.Add(Btn_Chart2_Stop)
        pnBtnChart2.Controls.Add(Btn_Chart2_Off)
        pnBtnChart2.Controls.Add(Btn_Chart2_On)
        Guna2Transition2.SetDecoration(pnBtnChart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        Guna2Transition1.SetDecoration(pnBtnChart2, Guna.UI2.AnimatorNS.DecorationType.[None])
        pnBtnChart2.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        pnBtnChart2.Location = New System.Drawing.Point(135, 0)
        pnBtnChart2.Name = "pnBtnChart2"
        pnBtnChart2.Size = New System.Drawing.Size(342, 44)
        pnBtnChart2.TabIndex = 735
        pnBtnChart2.Visible = False
        Btn_Chart2_Order.AutoRoundedCorners = True
        Btn_Chart2_Order.BackColor = System.Drawing.Color.Transparent
        Btn_Chart2_Order.BorderRadius = 19
        Btn_Chart2_Order.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Btn_Chart2_Order.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart2_Order.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Btn_Chart2_Order.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart2_Order.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart2_Order, Guna.UI2.AnimatorNS.DecorationType.[None])
    End Sub
End Class
