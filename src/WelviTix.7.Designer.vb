Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Guna2Panel12.Location = New Point(0, 6)
        Guna2Panel12.Name = "Guna2Panel12"
        Guna2Panel12.Size = New Size(1591, 268)
        Guna2Panel12.TabIndex = 3
        Guna2VScrollBar_Price.BackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2VScrollBar_Price.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2VScrollBar_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_Price.FillColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2VScrollBar_Price.HighlightOnWheel = True
        Guna2VScrollBar_Price.HoverState.ThumbColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2VScrollBar_Price.InUpdate = False
        Guna2VScrollBar_Price.LargeChange = 10
        Guna2VScrollBar_Price.Location = New Point(1071, 8)
        Guna2VScrollBar_Price.Margin = New Padding(3, 5, 3, 5)
        Guna2VScrollBar_Price.Name = "Guna2VScrollBar_Price"
        Guna2VScrollBar_Price.ScrollbarSize = 14
        Guna2VScrollBar_Price.Size = New Size(14, 257)
        Guna2VScrollBar_Price.TabIndex = 728
        Guna2VScrollBar_Price.ThumbColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2VScrollBar_Price.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Slider
        Guna2VScrollBar_Price.Value = 50
        Guna2Transition1.SetDecoration(FlowLayoutPanel_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(FlowLayoutPanel_Price, Guna.UI2.AnimatorNS.DecorationType.None)
        FlowLayoutPanel_Price.Dock = DockStyle.Fill
        FlowLayoutPanel_Price.Location = New Point(0, 0)
        FlowLayoutPanel_Price.Name = "FlowLayoutPanel_Price"
        FlowLayoutPanel_Price.Size = New Size(1087, 268)
        FlowLayoutPanel_Price.TabIndex = 0
        Guna2Panel13.BorderRadius = 9
        Guna2Panel13.Controls.Add(pnChart1)
        Guna2Transition2.SetDecoration(Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel13.Dock = DockStyle.Right
        Guna2Panel13.Location = New Point(1087, 0)
        Guna2Panel13.Name = "Guna2Panel13"
        Guna2Panel13.Size = New Size(504, 268)
        Guna2Panel13.TabIndex = 1
        pnChart1.BackColor = Color.Transparent
        pnChart1.BorderRadius = 9
        pnChart1.Controls.Add(TabControl_Chart1)
        Guna2Transition2.SetDecoration(pnChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(pnChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        pnChart1.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pnChart1.Location = New Point(0, 3)
        pnChart1.Name = "pnChart1"
        pnChart1.Size = New Size(501, 248)
        pnChart1.TabIndex = 735
        TabControl_Chart1.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.BorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.CloseBtnColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.Controls.Add(Chart1)
        TabControl_Chart1.Controls.Add(Chart1_Empty)
        Guna2Transition2.SetDecoration(TabControl_Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(TabControl_Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        TabControl_Chart1.HeaderBackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.HeadSelectedBackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.HeadSelectedBorderColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TabControl_Chart1.IsShowCloseBtn = False
        TabControl_Chart1.ItemSize = New Size(48, 1)
        TabControl_Chart1.Location = New Point(4, 2)
        TabControl_Chart1.Name = "TabControl_Chart1"
        TabControl_Chart1.Padding = New Point(0, 0)
        TabControl_Chart1.SelectedIndex = 0
        TabControl_Chart1.Size = New Size(494, 244)
        TabControl_Chart1.TabIndex = 734
        TabControl_Chart1.UncloseTabIndexs = Nothing
        Chart1.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Chart1.Controls.Add(CartesianChart1)
        Chart1.Controls.Add(Guna2Panel28)
        Guna2Transition2.SetDecoration(Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Chart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Chart1.Location = New Point(4, 5)
        Chart1.Name = "Chart1"
        Chart1.Padding = New Padding(3)
        Chart1.Size = New Size(486, 235)
        Chart1.TabIndex = 1
        CartesianChart1.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition1.SetDecoration(CartesianChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(CartesianChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        CartesianChart1.Dock = DockStyle.Fill
        CartesianChart1.ForeColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        CartesianChart1.Location = New Point(3, 47)
        CartesianChart1.Name = "CartesianChart1"
        CartesianChart1.Size = New Size(480, 185)
        CartesianChart1.TabIndex = 0
        CartesianChart1.Text = "CartesianChart1"
        CartesianChart1.Visible = False
        Guna2Panel28.Controls.Add(Btn_Chart1)
        Guna2Panel28.Controls.Add(pnBtnChart1)
        Guna2Panel28.Controls.Add(Guna2HtmlLabel51)
        Guna2Transition2.SetDecoration(Guna2Panel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel28.Dock = DockStyle.Top
        Guna2Panel28.FillColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Panel28.Location = New Point(3, 3)
        Guna2Panel28.Name = "Guna2Panel28"
        Guna2Panel28.Size = New Size(480, 44)
        Guna2Panel28.TabIndex = 733
        pnBtnChart1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        pnBtnChart1.AutoRoundedCorners = True
        pnBtnChart1.BorderRadius = 21
        pnBtnChart1.Controls.Add(Btn_Chart1_Order)
        pnBtnChart1.Controls.Add(Btn_Chart1_Reverse)
        pnBtnChart1.Controls.Add(Btn_Chart1_Stop)
        pnBtnChart1.Controls.Add(Btn_Chart1_Off)
        pnBtnChart1.Controls.Add(Btn_Chart1_On)
        Guna2Transition2.SetDecoration(pnBtnChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(pnBtnChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        pnBtnChart1.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        pnBtnChart1.Location = New Point(135, 0)
        pnBtnChart1.Name = "pnBtnChart1"
        pnBtnChart1.Size = New Size(342, 44)
        pnBtnChart1.TabIndex = 734
        pnBtnChart1.Visible = False
        Btn_Chart1_Order.AutoRoundedCorners = True
        Btn_Chart1_Order.BackColor = Color.Transparent
        Btn_Chart1_Order.BorderRadius = 19
        Btn_Chart1_Order.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Chart1_Order.CheckedState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Order.CheckedState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Order.CheckedState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Order.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart1_Order, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Chart1_Order, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Chart1_Order.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Order.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Btn_Chart1_Order.ForeColor = Color.White
        Btn_Chart1_Order.HoverState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Order.HoverState.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Btn_Chart1_Order.HoverState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Order.Location = New Point(242, 2)
        Btn_Chart1_Order.Name = "Btn_Chart1_Order"
        Btn_Chart1_Order.Size = New Size(58, 40)
        Btn_Chart1_Order.TabIndex = 737
        Btn_Chart1_Order.Text = "訊號"
        Btn_Chart1_Order.UseTransparentBackground = True
        Btn_Chart1_Reverse.AutoRoundedCorners = True
        Btn_Chart1_Reverse.BackColor = Color.Transparent
        Btn_Chart1_Reverse.BorderRadius = 19
        Btn_Chart1_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Chart1_Reverse.CheckedState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Reverse.CheckedState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Reverse.CheckedState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Reverse.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart1_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Chart1_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Chart1_Reverse.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Reverse.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Btn_Chart1_Reverse.ForeColor = Color.White
        Btn_Chart1_Reverse.HoverState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Reverse.HoverState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Reverse.HoverState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Reverse.Location = New Point(182, 2)
        Btn_Chart1_Reverse.Name = "Btn_Chart1_Reverse"
        Btn_Chart1_Reverse.Size = New Size(58, 40)
        Btn_Chart1_Reverse.TabIndex = 736
        Btn_Chart1_Reverse.Text = "反向"
        Btn_Chart1_Reverse.UseTransparentBackground = True
        Btn_Chart1_Stop.AutoRoundedCorners = True
        Btn_Chart1_Stop.BackColor = Color.Transparent
        Btn_Chart1_Stop.BorderRadius = 19
        Btn_Chart1_Stop.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Chart1_Stop.CheckedState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Stop.CheckedState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Stop.CheckedState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Stop.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart1_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Chart1_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Chart1_Stop.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Stop.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Btn_Chart1_Stop.ForeColor = Color.White
        Btn_Chart1_Stop.HoverState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Stop.HoverState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Stop.HoverState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Stop.Location = New Point(125, 2)
        Btn_Chart1_Stop.Name = "Btn_Chart1_Stop"
        Btn_Chart1_Stop.Size = New Size(58, 40)
        Btn_Chart1_Stop.TabIndex = 735
        Btn_Chart1_Stop.Text = "停用"
        Btn_Chart1_Stop.UseTransparentBackground = True
        Btn_Chart1_Off.AutoRoundedCorners = True
        Btn_Chart1_Off.BackColor = Color.Transparent
        Btn_Chart1_Off.BorderRadius = 19
        Btn_Chart1_Off.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Chart1_Off.CheckedState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Off.CheckedState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Off.CheckedState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Off.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart1_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Chart1_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Chart1_Off.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Off.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Btn_Chart1_Off.ForeColor = Color.White
        Btn_Chart1_Off.HoverState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_Off.HoverState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_Off.HoverState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_Off.Location = New Point(65, 2)
        Btn_Chart1_Off.Name = "Btn_Chart1_Off"
        Btn_Chart1_Off.Size = New Size(58, 40)
        Btn_Chart1_Off.TabIndex = 734
        Btn_Chart1_Off.Text = "下架"
        Btn_Chart1_Off.UseTransparentBackground = True
        Btn_Chart1_On.AutoRoundedCorners = True
        Btn_Chart1_On.BackColor = Color.Transparent
        Btn_Chart1_On.BorderRadius = 19
        Btn_Chart1_On.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Chart1_On.CheckedState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_On.CheckedState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_On.CheckedState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_On.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Chart1_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Chart1_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Chart1_On.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_On.Font = New Font("微軟正黑體", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Btn_Chart1_On.ForeColor = Color.White
        Btn_Chart1_On.HoverState.FillColor = Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Btn_Chart1_On.HoverState.Font = New Font("微軟正黑體", 8.25F)
        Btn_Chart1_On.HoverState.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Chart1_On.Location = New Point(8, 2)
        Btn_Chart1_On.Name = "Btn_Chart1_On"
        Btn_Chart1_On.Size = New Size(58, 40)
        Btn_Chart1_On.TabIndex = 733
        Btn_Chart1_On.Text = "上架"
        Btn_Chart1_On.UseTransparentBackground = True
        Guna2HtmlLabel51.AutoSize = False
        Guna2HtmlLabel51.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel51.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel51.ForeColor = Color.White
        Guna2HtmlLabel51.Location = New Point(3, 5)
        Guna2HtmlLabel51.Name = "Guna2HtmlLabel51"
        Guna2HtmlLabel51.Size = New Size(125, 15)
        Guna2HtmlLabel51.TabIndex = 732
        Guna2HtmlLabel51.Text = "Current information"
        Guna2HtmlLabel51.TextAlignment = ContentAlignment.MiddleLeft
        Chart1_Empty.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Chart1_Empty.Controls.Add(Guna2Panel32)
        Guna2Transition2.SetDecoration(Chart1_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Chart1_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Chart1_Empty.Location = New Point(4, 5)
        Chart1_Empty.Name = "Chart1_Empty"
        Chart1_Empty.Size = New Size(486, 235)
        Chart1_Empty.TabIndex = 2
        Guna2Panel32.BorderColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2Panel32.BorderRadius = 9
        Guna2Panel32.BorderStyle = Drawing2D.DashStyle.Dash
        Guna2Panel32.BorderThickness = 2
        Guna2Panel32.Controls.Add(Guna2HtmlLabel45)
        Guna2Transition2.SetDecoration(Guna2Panel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel32.Dock = DockStyle.Fill
        Guna2Panel32.Location = New Point(0, 0)
        Guna2Panel32.Name = "Guna2Panel32"
        Guna2Panel32.Size = New Size(486, 235)
        Guna2Panel32.TabIndex = 1
        Guna2HtmlLabel45.AutoSize = False
        Guna2HtmlLabel45.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel45, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel45, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel45.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel45.ForeColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2HtmlLabel45.Location = New Point(146, 109)
        Guna2HtmlLabel45.Name = "Guna2HtmlLabel45"
        Guna2HtmlLabel45.Size = New Size(196, 15)
        Guna2HtmlLabel45.TabIndex = 722
        Guna2HtmlLabel45.Text = "No Signal"
        Guna2HtmlLabel45.TextAlignment = ContentAlignment.MiddleCenter
        Guna2Transition2.SetDecoration(pnBottom, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(pnBottom, Guna.UI2.AnimatorNS.DecorationType.None)
        pnBottom.Dock = DockStyle.Bottom
        pnBottom.Location = New Point(0, 861)
        pnBottom.Name = "pnBottom"
        pnBottom.Size = New Size(1591, 1)
        pnBottom.TabIndex = 2
        Guna2Transition2.SetDecoration(pnTop, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(pnTop, Guna.UI2.AnimatorNS.DecorationType.None)
        pnTop.Dock = DockStyle.Top
        pnTop.Location = New Point(0, 0)
        pnTop.Name = "pnTop"
        pnTop.Size = New Size(1591, 6)
        pnTop.TabIndex = 1
        Guna2Separator5.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Transition2.SetDecoration(Guna2Separator5, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Separator5, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator5.FillColor = Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Guna2Separator5.Location = New Point(30, 70)
        Guna2Separator5.Name = "Guna2Separator5"
        Guna2Separator5.Size = New Size(1594, 10)
        Guna2Separator5.TabIndex = 29
        Guna2HtmlLabel14.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel14.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel14.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel14.IsSelectionEnabled = False
        Guna2HtmlLabel14.Location = New Point(104, 41)
        Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Guna2HtmlLabel14.Size = New Size(51, 18)
        Guna2HtmlLabel14.TabIndex = 28
        Guna2HtmlLabel14.Text = "商品監控"
        Guna2HtmlLabel15.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel15.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel15.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel15.IsSelectionEnabled = False
        Guna2HtmlLabel15.Location = New Point(90, 41)
        Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Guna2HtmlLabel15.Size = New Size(8, 17)
        Guna2HtmlLabel15.TabIndex = 27
        Guna2HtmlLabel15.Text = "/"
        Guna2HtmlLabel16.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel16.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel16.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Guna2HtmlLabel16.IsSelectionEnabled = False
        Guna2HtmlLabel16.Location = New Point(33, 41)
        Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Guna2HtmlLabel16.Size = New Size(51, 18)
        Guna2HtmlLabel16.TabIndex = 26
        Guna2HtmlLabel16.Text = "監控面板"
        Label10.AutoSize = True
        Guna2Transition1.SetDecoration(Label10, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label10, Guna.UI2.AnimatorNS.DecorationType.None)
        Label10.Font = New Font("微軟正黑體", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label10.ForeColor = Color.White
        Label10.Location = New Point(24, 4)
        Label10.Name = "Label10"
        Label10.Size = New Size(110, 31)
        Label10.TabIndex = 25
        Label10.Text = "商品監控"
        Page_Account.Controls.Add(Btn_Divece_Reset)
        Page_Account.Controls.Add(Btn_Add_Device)
        Page_Account.Controls.Add(TabControl_Account)
        Page_Account.Controls.Add(Label2)
        Page_Account.Controls.Add(Guna2HtmlLabel34)
        Page_Account.Controls.Add(Guna2HtmlLabel33)
        Page_Account.Controls.Add(Guna2HtmlLabel1)
        Page_Account.Controls.Add(Guna2Separator9)
        Guna2Transition2.SetDecoration(Page_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Page_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Page_Account.Location = New Point(4, 5)
        Page_Account.Name = "Page_Account"
        Page_Account.Size = New Size(1656, 960)
        Page_Account.TabIndex = 5
        Btn_Divece_Reset.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Btn_Divece_Reset.BackColor = Color.Transparent
        Btn_Divece_Reset.BorderRadius = 6
        Btn_Divece_Reset.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Divece_Reset, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Divece_Reset, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Divece_Reset.FillColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Divece_Reset.FillColor2 = Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Btn_Divece_Reset.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold)
        Btn_Divece_Reset.ForeColor = Color.White
        Btn_Divece_Reset.HoverState.FillColor = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Divece_Reset.HoverState.FillColor2 = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Divece_Reset.Image = CType(resources.GetObject("Btn_Divece_Reset.Image"), Image)
        Btn_Divece_Reset.Location = New Point(1521, 23)
        Btn_Divece_Reset.Name = "Btn_Divece_Reset"
        Btn_Divece_Reset.ShadowDecoration.BorderRadius = 11
        Btn_Divece_Reset.ShadowDecoration.Enabled = True
        Btn_Divece_Reset.ShadowDecoration.Shadow = New Padding(3, 0, 3, 3)
        Btn_Divece_Reset.Size = New Size(103, 32)
        Btn_Divece_Reset.TabIndex = 844
        Btn_Divece_Reset.Text = "重新整理"
        Btn_Add_Device.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Btn_Add_Device.BackColor = Color.Transparent
        Btn_Add_Device.BorderRadius = 6
        Btn_Add_Device.Cursor = Cursors.Hand
        Guna2Transition2.SetDecoration(Btn_Add_Device, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Btn_Add_Device, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Add_Device.FillColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Btn_Add_Device.FillColor2 = Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Btn_Add_Device.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold)
        Btn_Add_Device.ForeColor = Color.White
        Btn_Add_Device.HoverState.FillColor = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Add_Device.HoverState.FillColor2 = Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Btn_Add_Device.Image = CType(resources.GetObject("Btn_Add_Device.Image"), Image)
        Btn_Add_Device.Location = New Point(1384, 23)
        Btn_Add_Device.Name = "Btn_Add_Device"
        Btn_Add_Device.ShadowDecoration.BorderRadius = 11
        Btn_Add_Device.ShadowDecoration.Enabled = True
        Btn_Add_Device.ShadowDecoration.Shadow = New Padding(3, 0, 3, 3)
        Btn_Add_Device.Size = New Size(131, 32)
        Btn_Add_Device.TabIndex = 843
        Btn_Add_Device.Text = "新增下單設備"
        Btn_Add_Device.TextOffset = New Point(-2, 0)
        TabControl_Account.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        TabControl_Account.BackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.BorderColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.CloseBtnColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.Controls.Add(帳戶空白)
        TabControl_Account.Controls.Add(帳戶監控)
        Guna2Transition2.SetDecoration(TabControl_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(TabControl_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        TabControl_Account.HeaderBackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.HeadSelectedBackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.HeadSelectedBorderColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        TabControl_Account.IsShowCloseBtn = False
        TabControl_Account.ItemSize = New Size(0, 1)
        TabControl_Account.Location = New Point(23, 92)
        TabControl_Account.Name = "TabControl_Account"
        TabControl_Account.SelectedIndex = 0
        TabControl_Account.Size = New Size(1614, 862)
        TabControl_Account.TabIndex = 842
        TabControl_Account.UncloseTabIndexs = Nothing
        帳戶空白.BackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        帳戶空白.Controls.Add(Guna2Panel8)
        Guna2Transition2.SetDecoration(帳戶空白, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(帳戶空白, Guna.UI2.AnimatorNS.DecorationType.None)
        帳戶空白.Location = New Point(4, 5)
        帳戶空白.Name = "帳戶空白"
        帳戶空白.Padding = New Padding(3)
        帳戶空白.Size = New Size(1606, 853)
        帳戶空白.TabIndex = 0
        Guna2Panel8.BackColor = Color.Transparent
        Guna2Panel8.BorderColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2Panel8.BorderRadius = 9
        Guna2Panel8.BorderStyle = Drawing2D.DashStyle.Dash
        Guna2Panel8.BorderThickness = 3
        Guna2Panel8.Controls.Add(Guna2HtmlLabel31)
        Guna2Panel8.CustomBorderThickness = New Padding(3)
        Guna2Transition2.SetDecoration(Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel8.Dock = DockStyle.Fill
        Guna2Panel8.Location = New Point(3, 3)
        Guna2Panel8.Name = "Guna2Panel8"
        Guna2Panel8.Size = New Size(1600, 847)
        Guna2Panel8.TabIndex = 1
        Guna2HtmlLabel31.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2HtmlLabel31.AutoSize = False
        Guna2HtmlLabel31.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel31.Font = New Font("微軟正黑體", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel31.ForeColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2HtmlLabel31.Location = New Point(3, 410)
        Guna2HtmlLabel31.Name = "Guna2HtmlLabel31"
        Guna2HtmlLabel31.Size = New Size(1595, 23)
        Guna2HtmlLabel31.TabIndex = 2
        Guna2HtmlLabel31.Text = "尚未建立下單設備"
        Guna2HtmlLabel31.TextAlignment = ContentAlignment.TopCenter
        帳戶監控.BackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        帳戶監控.Controls.Add(Guna2Panel9)
        Guna2Transition2.SetDecoration(帳戶監控, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(帳戶監控, Guna.UI2.AnimatorNS.DecorationType.None)
        帳戶監控.Location = New Point(4, 5)
        帳戶監控.Name = "帳戶監控"
        帳戶監控.Padding = New Padding(3)
        帳戶監控.Size = New Size(1606, 853)
        帳戶監控.TabIndex = 1
        Guna2Panel9.Controls.Add(Guna2VScrollBar_Account)
        Guna2Panel9.Controls.Add(FlowLayoutPanel_Account)
        Guna2Panel9.Controls.Add(FlowLayoutPanel_Broker)
        Guna2Transition2.SetDecoration(Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel9.Dock = DockStyle.Fill
        Guna2Panel9.Location = New Point(3, 3)
        Guna2Panel9.Name = "Guna2Panel9"
        Guna2Panel9.Size = New Size(1600, 847)
        Guna2Panel9.TabIndex = 0
        Guna2VScrollBar_Account.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Guna2VScrollBar_Account.BackColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2VScrollBar_Account.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2VScrollBar_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_Account.FillColor = Color.Transparent
        Guna2VScrollBar_Account.HighlightOnWheel = True
        Guna2VScrollBar_Account.HoverState.ThumbColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2VScrollBar_Account.InUpdate = False
        Guna2VScrollBar_Account.LargeChange = 10
        Guna2VScrollBar_Account.Location = New Point(1616, 57)
        Guna2VScrollBar_Account.Margin = New Padding(3, 4, 3, 4)
        Guna2VScrollBar_Account.Name = "Guna2VScrollBar_Account"
        Guna2VScrollBar_Account.ScrollbarSize = 18
        Guna2VScrollBar_Account.Size = New Size(18, 714)
        Guna2VScrollBar_Account.TabIndex = 840
        Guna2VScrollBar_Account.ThumbColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Guna2VScrollBar_Account.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Slider
        Guna2VScrollBar_Account.Value = 50
        Guna2Transition1.SetDecoration(FlowLayoutPanel_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(FlowLayoutPanel_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        FlowLayoutPanel_Account.Dock = DockStyle.Fill
        FlowLayoutPanel_Account.Location = New Point(0, 50)
        FlowLayoutPanel_Account.Name = "FlowLayoutPanel_Account"
        FlowLayoutPanel_Account.Size = New Size(1600, 797)
        FlowLayoutPanel_Account.TabIndex = 836
        Guna2Transition1.SetDecoration(FlowLayoutPanel_Broker, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(FlowLayoutPanel_Broker, Guna.UI2.AnimatorNS.DecorationType.None)
        FlowLayoutPanel_Broker.Dock = DockStyle.Top
        FlowLayoutPanel_Broker.Location = New Point(0, 0)
        FlowLayoutPanel_Broker.Name = "FlowLayoutPanel_Broker"
        FlowLayoutPanel_Broker.Size = New Size(1600, 50)
        FlowLayoutPanel_Broker.TabIndex = 841
        Label2.AutoSize = True
        Guna2Transition1.SetDecoration(Label2, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Label2, Guna.UI2.AnimatorNS.DecorationType.None)
        Label2.Font = New Font("微軟正黑體", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label2.ForeColor = Color.White
        Label2.Location = New Point(24, 4)
        Label2.Name = "Label2"
        Label2.Size = New Size(110, 31)
        Label2.TabIndex = 30
        Label2.Text = "帳戶監控"
        Guna2HtmlLabel34.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel34.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel34.ForeColor = Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Guna2HtmlLabel34.IsSelectionEnabled = False
        Guna2HtmlLabel34.Location = New Point(33, 41)
        Guna2HtmlLabel34.Name = "Guna2HtmlLabel34"
        Guna2HtmlLabel34.Size = New Size(51, 18)
        Guna2HtmlLabel34.TabIndex = 31
        Guna2HtmlLabel34.Text = "監控面板"
        Guna2HtmlLabel33.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel33.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel33.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel33.IsSelectionEnabled = False
        Guna2HtmlLabel33.Location = New Point(90, 41)
        Guna2HtmlLabel33.Name = "Guna2HtmlLabel33"
        Guna2HtmlLabel33.Size = New Size(8, 17)
        Guna2HtmlLabel33.TabIndex = 32
        Guna2HtmlLabel33.Text = "/"
        Guna2HtmlLabel1.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition2.SetDecoration(Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel1.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel1.ForeColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel1.IsSelectionEnabled = False
        Guna2HtmlLabel1.Location = New Point(104, 41)
        Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Guna2HtmlLabel1.Size = New Size(51, 18)
        Guna2HtmlLabel1.TabIndex = 33
        Guna2HtmlLabel1.Text = "帳戶監控"
        Guna2Separator9.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Transition2.SetDecoration(Guna2Separator9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Guna2Separator9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator9.FillColor = Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Guna2Separator9.Location = New Point(30, 70)
        Guna2Separator9.Name = "Guna2Separator9"
        Guna2Separator9.Size = New Size(1594, 10)
        Guna2Separator9.TabIndex = 34
        Page_ListST.Controls.Add(Btn_Update_StrategyList)
        Page_ListST.Controls.Add(Btn_Add_StrategyList)
        Page_ListST.Controls.Add(Guna2HtmlLabel7)
        Page_ListST.Controls.Add(Guna2HtmlLabel6)
        Page_ListST.Controls.Add(Guna2HtmlLabel5)
        Page_ListST.Controls.Add(MaterialSwitch1)
        Page_ListST.Controls.Add(Guna2GroupBox_StratetyList)
        Page_ListST.Controls.Add(Guna2Separator3)
        Page_ListST.Controls.Add(Label3)
        Guna2Transition2.SetDecoration(Page_ListST, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Transition1.SetDecoration(Page_ListST, Guna.UI2.AnimatorNS.DecorationType.None)
        Page_ListST.ForeColor = Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Page_ListST.Location = New Point(4, 5)
        Page_ListST.Name = "Page_ListST"
        Page_ListST.Padding = New Padding(3)
        Page_ListST.Size = New Size(1656, 960)
        Page_ListST.TabIndex = 1
        Btn_Add_StrategyList.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Btn_Add_StrategyList.BackColor = Color.Transparent
        Btn_Add_StrategyList.BorderRadius = 6
        Btn_Add_StrategyList.Cursor = Cursors.Hand
    End Sub
End Class
