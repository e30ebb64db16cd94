Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2_Order, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2_Order.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Order.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart2_Order.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2_Order.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Order.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Order.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Order.ImageSize = New System.Drawing.Size(1, 1)
        Me.Btn_Chart2_Order.Location = New System.Drawing.Point(242, 2)
        Me.Btn_Chart2_Order.Name = "Btn_Chart2_Order"
        Me.Btn_Chart2_Order.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Chart2_Order.TabIndex = 737
        Me.Btn_Chart2_Order.Text = "訊號"
        Me.Btn_Chart2_Order.UseTransparentBackground = True
        '
        'Btn_Chart2_Reverse
        '
        Me.Btn_Chart2_Reverse.AutoRoundedCorners = True
        Me.Btn_Chart2_Reverse.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Chart2_Reverse.BorderRadius = 19
        Me.Btn_Chart2_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Chart2_Reverse.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Reverse.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Reverse.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart2_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2_Reverse.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Reverse.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart2_Reverse.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2_Reverse.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Reverse.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Reverse.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Reverse.Location = New System.Drawing.Point(182, 2)
        Me.Btn_Chart2_Reverse.Name = "Btn_Chart2_Reverse"
        Me.Btn_Chart2_Reverse.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Chart2_Reverse.TabIndex = 736
        Me.Btn_Chart2_Reverse.Text = "反向"
        Me.Btn_Chart2_Reverse.UseTransparentBackground = True
        '
        'Btn_Chart2_Stop
        '
        Me.Btn_Chart2_Stop.AutoRoundedCorners = True
        Me.Btn_Chart2_Stop.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Chart2_Stop.BorderRadius = 19
        Me.Btn_Chart2_Stop.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Chart2_Stop.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Stop.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Stop.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart2_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2_Stop.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Stop.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart2_Stop.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2_Stop.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Stop.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Stop.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Stop.Location = New System.Drawing.Point(125, 2)
        Me.Btn_Chart2_Stop.Name = "Btn_Chart2_Stop"
        Me.Btn_Chart2_Stop.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Chart2_Stop.TabIndex = 735
        Me.Btn_Chart2_Stop.Text = "停用"
        Me.Btn_Chart2_Stop.UseTransparentBackground = True
        '
        'Btn_Chart2_Off
        '
        Me.Btn_Chart2_Off.AutoRoundedCorners = True
        Me.Btn_Chart2_Off.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Chart2_Off.BorderRadius = 19
        Me.Btn_Chart2_Off.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Chart2_Off.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Off.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Off.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart2_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2_Off.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Off.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart2_Off.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2_Off.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_Off.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_Off.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_Off.Location = New System.Drawing.Point(65, 2)
        Me.Btn_Chart2_Off.Name = "Btn_Chart2_Off"
        Me.Btn_Chart2_Off.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Chart2_Off.TabIndex = 734
        Me.Btn_Chart2_Off.Text = "下架"
        Me.Btn_Chart2_Off.UseTransparentBackground = True
        '
        'Btn_Chart2_On
        '
        Me.Btn_Chart2_On.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Chart2_On.AutoRoundedCorners = True
        Me.Btn_Chart2_On.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Chart2_On.BorderRadius = 19
        Me.Btn_Chart2_On.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Chart2_On.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_On.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_On.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_On.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Chart2_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Chart2_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Chart2_On.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_On.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Chart2_On.ForeColor = System.Drawing.Color.White
        Me.Btn_Chart2_On.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Chart2_On.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Chart2_On.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Chart2_On.Location = New System.Drawing.Point(8, 2)
        Me.Btn_Chart2_On.Name = "Btn_Chart2_On"
        Me.Btn_Chart2_On.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Chart2_On.TabIndex = 733
        Me.Btn_Chart2_On.Text = "上架"
        Me.Btn_Chart2_On.UseTransparentBackground = True
        '
        'Guna2HtmlLabel52
        '
        Me.Guna2HtmlLabel52.AutoSize = False
        Me.Guna2HtmlLabel52.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel52, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel52, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel52.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel52.Location = New System.Drawing.Point(3, 5)
        Me.Guna2HtmlLabel52.Name = "Guna2HtmlLabel52"
        Me.Guna2HtmlLabel52.Size = New System.Drawing.Size(125, 15)
        Me.Guna2HtmlLabel52.TabIndex = 733
        Me.Guna2HtmlLabel52.Text = "Data analysis"
        Me.Guna2HtmlLabel52.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chart2_Empty
        '
        Me.Chart2_Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Chart2_Empty.Controls.Add(Me.Guna2Panel15)
        Me.Guna2Transition2.SetDecoration(Me.Chart2_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Chart2_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Chart2_Empty.Location = New System.Drawing.Point(4, 5)
        Me.Chart2_Empty.Name = "Chart2_Empty"
        Me.Chart2_Empty.Size = New System.Drawing.Size(486, 557)
        Me.Chart2_Empty.TabIndex = 2
        '
        'Guna2Panel15
        '
        Me.Guna2Panel15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2Panel15.BorderRadius = 9
        Me.Guna2Panel15.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel15.BorderThickness = 2
        Me.Guna2Panel15.Controls.Add(Me.Guna2HtmlLabel27)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel15.Name = "Guna2Panel15"
        Me.Guna2Panel15.Size = New System.Drawing.Size(486, 557)
        Me.Guna2Panel15.TabIndex = 1
        '
        'Guna2HtmlLabel27
        '
        Me.Guna2HtmlLabel27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Guna2HtmlLabel27.AutoSize = False
        Me.Guna2HtmlLabel27.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel27.Location = New System.Drawing.Point(147, 255)
        Me.Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Me.Guna2HtmlLabel27.Size = New System.Drawing.Size(196, 15)
        Me.Guna2HtmlLabel27.TabIndex = 722
        Me.Guna2HtmlLabel27.Text = "No Signal"
        Me.Guna2HtmlLabel27.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel27
        '
        Me.Guna2Panel27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel27.BorderRadius = 9
        Me.Guna2Panel27.Controls.Add(Me.TabControl_MonitorTable)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel27.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel27.Location = New System.Drawing.Point(3, 9)
        Me.Guna2Panel27.Name = "Guna2Panel27"
        Me.Guna2Panel27.Size = New System.Drawing.Size(1064, 571)
        Me.Guna2Panel27.TabIndex = 4
        '
        'TabControl_MonitorTable
        '
        Me.TabControl_MonitorTable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_MonitorTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.Controls.Add(Me.Table1)
        Me.TabControl_MonitorTable.Controls.Add(Me.Table1_Empty)
        Me.Guna2Transition2.SetDecoration(Me.TabControl_MonitorTable, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TabControl_MonitorTable, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControl_MonitorTable.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TabControl_MonitorTable.IsShowCloseBtn = False
        Me.TabControl_MonitorTable.ItemSize = New System.Drawing.Size(48, 1)
        Me.TabControl_MonitorTable.Location = New System.Drawing.Point(4, 2)
        Me.TabControl_MonitorTable.Name = "TabControl_MonitorTable"
        Me.TabControl_MonitorTable.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl_MonitorTable.SelectedIndex = 0
        Me.TabControl_MonitorTable.Size = New System.Drawing.Size(1057, 566)
        Me.TabControl_MonitorTable.TabIndex = 734
        Me.TabControl_MonitorTable.UncloseTabIndexs = Nothing
        '
        'Table1
        '
        Me.Table1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Table1.Controls.Add(Me.Guna2Panel_MonitorList)
        Me.Table1.Controls.Add(Me.Guna2Panel34)
        Me.Guna2Transition2.SetDecoration(Me.Table1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Table1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Table1.Location = New System.Drawing.Point(4, 5)
        Me.Table1.Name = "Table1"
        Me.Table1.Padding = New System.Windows.Forms.Padding(3)
        Me.Table1.Size = New System.Drawing.Size(1049, 557)
        Me.Table1.TabIndex = 1
        '
        'Guna2Panel_MonitorList
        '
        Me.Guna2Panel_MonitorList.Controls.Add(Me.DataGridView_Monitor1)
        Me.Guna2Panel_MonitorList.Controls.Add(Me.Guna2VScrollBar_Monitor1)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel_MonitorList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel_MonitorList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel_MonitorList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel_MonitorList.Location = New System.Drawing.Point(3, 47)
        Me.Guna2Panel_MonitorList.Name = "Guna2Panel_MonitorList"
        Me.Guna2Panel_MonitorList.Size = New System.Drawing.Size(1043, 507)
        Me.Guna2Panel_MonitorList.TabIndex = 22
        '
        'DataGridView_Monitor1
        '
        Me.DataGridView_Monitor1.AllowUserToAddRows = False
        Me.DataGridView_Monitor1.AllowUserToDeleteRows = False
        Me.DataGridView_Monitor1.AllowUserToResizeRows = False
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        Me.DataGridView_Monitor1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView_Monitor1.AutoGenerateColumns = False
        Me.DataGridView_Monitor1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle43.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Monitor1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView_Monitor1.ColumnHeadersHeight = 40
        Me.DataGridView_Monitor1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn29, Me.Column48, Me.Column49, Me.Column50, Me.Column51, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.Column54, Me.DataGridViewImageColumn4, Me.DataGridViewImageColumn5, Me.DataGridViewImageColumn6})
        Me.DataGridView_Monitor1.DataSource = Me.BindingSource_Monitor_Strategy
        Me.Guna2Transition2.SetDecoration(Me.DataGridView_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Monitor1.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView_Monitor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_Monitor1.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Monitor1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_Monitor1.Name = "DataGridView_Monitor1"
        Me.DataGridView_Monitor1.ReadOnly = True
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle45.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Monitor1.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridView_Monitor1.RowHeadersVisible = False
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_Monitor1.RowsDefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridView_Monitor1.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Monitor1.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Monitor1.RowTemplate.Height = 36
        Me.DataGridView_Monitor1.Size = New System.Drawing.Size(1043, 507)
        Me.DataGridView_Monitor1.TabIndex = 20
        Me.DataGridView_Monitor1.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_Monitor1.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Monitor1.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Monitor1.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Monitor1.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Monitor1.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Monitor1.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Monitor1.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Monitor1.ThemeStyle.ReadOnly = True
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.Height = 36
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Monitor1.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "商品"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn11.FillWeight = 57.32484!
        Me.DataGridViewTextBoxColumn11.HeaderText = "商品"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "報價"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn19.HeaderText = "報價"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "昨日收盤價"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn27.FillWeight = 57.32484!
        Me.DataGridViewTextBoxColumn27.HeaderText = "昨日收盤價"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "策略數"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn26.FillWeight = 57.32484!
        Me.DataGridViewTextBoxColumn26.HeaderText = "策略數"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "群組數"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn29.FillWeight = 57.32484!
        Me.DataGridViewTextBoxColumn29.HeaderText = "群組數"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'Column48
        '
        Me.Column48.DataPropertyName = "上架數"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column48.DefaultCellStyle = DataGridViewCellStyle52
        Me.Column48.HeaderText = "上架"
        Me.Column48.Name = "Column48"
        Me.Column48.ReadOnly = True
        Me.Column48.ToolTipText = "上架策略數量"
        Me.Column48.Visible = False
        '
        'Column49
        '
        Me.Column49.DataPropertyName = "下架數"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column49.DefaultCellStyle = DataGridViewCellStyle53
        Me.Column49.HeaderText = "下架"
        Me.Column49.Name = "Column49"
        Me.Column49.ReadOnly = True
        Me.Column49.ToolTipText = "下架策略數量"
        Me.Column49.Visible = False
        '
        'Column50
        '
        Me.Column50.DataPropertyName = "停用數"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column50.DefaultCellStyle = DataGridViewCellStyle54
        Me.Column50.HeaderText = "停用"
        Me.Column50.Name = "Column50"
        Me.Column50.ReadOnly = True
        Me.Column50.ToolTipText = "停用策略數量"
        Me.Column50.Visible = False
        '
        'Column51
        '
        Me.Column51.DataPropertyName = "反向數"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column51.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column51.HeaderText = "反向"
        Me.Column51.Name = "Column51"
        Me.Column51.ReadOnly = True
        Me.Column51.ToolTipText = "反向下單策略數量"
        Me.Column51.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "最大口數"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle56
        Me.DataGridViewTextBoxColumn31.HeaderText = "最大口數"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.ToolTipText = "最大持有契約數量"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "總口數"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle57
        Me.DataGridViewTextBoxColumn32.HeaderText = "總口數"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.ToolTipText = "合計上架策略持倉數量"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "下單口數"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridViewTextBoxColumn34.HeaderText = "下單口數"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.ToolTipText = "下單口數 = 總口數 * 獲利權重 * 回檔權重 * 績效權重"
        '
        'Column54
        '
        Me.Column54.DataPropertyName = "總損益"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Column54.DefaultCellStyle = DataGridViewCellStyle59
        Me.Column54.HeaderText = "總損益"
        Me.Column54.Name = "Column54"
        Me.Column54.ReadOnly = True
        Me.Column54.ToolTipText = "持倉未實現損益"
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewImageColumn4.DataPropertyName = "獲利Img"
        Me.DataGridViewImageColumn4.FillWeight = 200.0!
        Me.DataGridViewImageColumn4.HeaderText = "獲利%"
        Me.DataGridViewImageColumn4.MinimumWidth = 160
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.ReadOnly = True
        Me.DataGridViewImageColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn4.Width = 160
        '
        'DataGridViewImageColumn5
        '
        Me.DataGridViewImageColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewImageColumn5.DataPropertyName = "回檔Img"
        Me.DataGridViewImageColumn5.FillWeight = 200.0!
        Me.DataGridViewImageColumn5.HeaderText = "回檔%"
        Me.DataGridViewImageColumn5.MinimumWidth = 160
        Me.DataGridViewImageColumn5.Name = "DataGridViewImageColumn5"
        Me.DataGridViewImageColumn5.ReadOnly = True
        Me.DataGridViewImageColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn5.Width = 160
        '
        'DataGridViewImageColumn6
        '
        Me.DataGridViewImageColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewImageColumn6.DataPropertyName = "交易時段Img"
        Me.DataGridViewImageColumn6.FillWeight = 57.32484!
        Me.DataGridViewImageColumn6.HeaderText = "狀態"
        Me.DataGridViewImageColumn6.MinimumWidth = 70
        Me.DataGridViewImageColumn6.Name = "DataGridViewImageColumn6"
        Me.DataGridViewImageColumn6.ReadOnly = True
        Me.DataGridViewImageColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn6.Width = 70
        '
        'Guna2VScrollBar_Monitor1
        '
        Me.Guna2VScrollBar_Monitor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Monitor1.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Monitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Monitor1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Monitor1.HighlightOnWheel = True
        Me.Guna2VScrollBar_Monitor1.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Monitor1.InUpdate = False
        Me.Guna2VScrollBar_Monitor1.LargeChange = 10
        Me.Guna2VScrollBar_Monitor1.Location = New System.Drawing.Point(1061, 24)
        Me.Guna2VScrollBar_Monitor1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Monitor1.Name = "Guna2VScrollBar_Monitor1"
        Me.Guna2VScrollBar_Monitor1.ScrollbarSize = 14
        Me.Guna2VScrollBar_Monitor1.Size = New System.Drawing.Size(14, 257)
        Me.Guna2VScrollBar_Monitor1.TabIndex = 729
        Me.Guna2VScrollBar_Monitor1.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Monitor1.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Dark
        Me.Guna2VScrollBar_Monitor1.Value = 50
        '
        'Guna2Panel34
        '
        Me.Guna2Panel34.Controls.Add(Me.Btn_Monitor1)
        Me.Guna2Panel34.Controls.Add(Me.pnBtnMonitor1)
        Me.Guna2Panel34.Controls.Add(Me.Guna2HtmlLabel53)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel34.Location = New System.Drawing.Point(3, 3)
        Me.Guna2Panel34.Name = "Guna2Panel34"
        Me.Guna2Panel34.Size = New System.Drawing.Size(1043, 44)
        Me.Guna2Panel34.TabIndex = 21
        '
        'pnBtnMonitor1
        '
        Me.pnBtnMonitor1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnBtnMonitor1.AutoRoundedCorners = True
        Me.pnBtnMonitor1.BorderRadius = 21
        Me.pnBtnMonitor1.Controls.Add(Me.Btn_Monitor_Reverse)
        Me.pnBtnMonitor1.Controls.Add(Me.Btn_Monitor_Stop)
        Me.pnBtnMonitor1.Controls.Add(Me.Btn_Monitor_Off)
        Me.pnBtnMonitor1.Controls.Add(Me.Btn_Monitor_On)
        Me.Guna2Transition2.SetDecoration(Me.pnBtnMonitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnBtnMonitor1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnBtnMonitor1.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.pnBtnMonitor1.Location = New System.Drawing.Point(756, 0)
        Me.pnBtnMonitor1.Name = "pnBtnMonitor1"
        Me.pnBtnMonitor1.Size = New System.Drawing.Size(285, 44)
        Me.pnBtnMonitor1.TabIndex = 738
        Me.pnBtnMonitor1.Visible = False
        '
        'Btn_Monitor_Reverse
        '
        Me.Btn_Monitor_Reverse.AutoRoundedCorners = True
        Me.Btn_Monitor_Reverse.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Monitor_Reverse.BorderRadius = 19
        Me.Btn_Monitor_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Monitor_Reverse.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Reverse.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Reverse.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor_Reverse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor_Reverse.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Reverse.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Monitor_Reverse.ForeColor = System.Drawing.Color.White
        Me.Btn_Monitor_Reverse.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Reverse.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Reverse.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Reverse.Location = New System.Drawing.Point(182, 2)
        Me.Btn_Monitor_Reverse.Name = "Btn_Monitor_Reverse"
        Me.Btn_Monitor_Reverse.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Monitor_Reverse.TabIndex = 736
        Me.Btn_Monitor_Reverse.Text = "反向"
        Me.Btn_Monitor_Reverse.UseTransparentBackground = True
        '
        'Btn_Monitor_Stop
        '
        Me.Btn_Monitor_Stop.AutoRoundedCorners = True
        Me.Btn_Monitor_Stop.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Monitor_Stop.BorderRadius = 19
        Me.Btn_Monitor_Stop.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Monitor_Stop.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Stop.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Stop.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor_Stop, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor_Stop.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Stop.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Monitor_Stop.ForeColor = System.Drawing.Color.White
        Me.Btn_Monitor_Stop.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Stop.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Stop.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Stop.Location = New System.Drawing.Point(125, 2)
        Me.Btn_Monitor_Stop.Name = "Btn_Monitor_Stop"
        Me.Btn_Monitor_Stop.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Monitor_Stop.TabIndex = 735
        Me.Btn_Monitor_Stop.Text = "停用"
        Me.Btn_Monitor_Stop.UseTransparentBackground = True
        '
        'Btn_Monitor_Off
        '
        Me.Btn_Monitor_Off.AutoRoundedCorners = True
        Me.Btn_Monitor_Off.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Monitor_Off.BorderRadius = 19
        Me.Btn_Monitor_Off.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Monitor_Off.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Off.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Off.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor_Off, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor_Off.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Off.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Monitor_Off.ForeColor = System.Drawing.Color.White
        Me.Btn_Monitor_Off.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_Off.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_Off.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_Off.Location = New System.Drawing.Point(65, 2)
        Me.Btn_Monitor_Off.Name = "Btn_Monitor_Off"
        Me.Btn_Monitor_Off.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Monitor_Off.TabIndex = 734
        Me.Btn_Monitor_Off.Text = "下架"
        Me.Btn_Monitor_Off.UseTransparentBackground = True
        '
        'Btn_Monitor_On
        '
        Me.Btn_Monitor_On.AutoRoundedCorners = True
        Me.Btn_Monitor_On.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Monitor_On.BorderRadius = 19
        Me.Btn_Monitor_On.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Monitor_On.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_On.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_On.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_On.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor_On, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor_On.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_On.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Monitor_On.ForeColor = System.Drawing.Color.White
        Me.Btn_Monitor_On.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Monitor_On.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Monitor_On.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Monitor_On.Location = New System.Drawing.Point(8, 2)
        Me.Btn_Monitor_On.Name = "Btn_Monitor_On"
        Me.Btn_Monitor_On.Size = New System.Drawing.Size(58, 40)
        Me.Btn_Monitor_On.TabIndex = 733
        Me.Btn_Monitor_On.Text = "上架"
        Me.Btn_Monitor_On.UseTransparentBackground = True
        '
        'Guna2HtmlLabel53
        '
        Me.Guna2HtmlLabel53.AutoSize = False
        Me.Guna2HtmlLabel53.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel53, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel53, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel53.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel53.Location = New System.Drawing.Point(3, 5)
        Me.Guna2HtmlLabel53.Name = "Guna2HtmlLabel53"
        Me.Guna2HtmlLabel53.Size = New System.Drawing.Size(125, 15)
        Me.Guna2HtmlLabel53.TabIndex = 733
        Me.Guna2HtmlLabel53.Text = "Performance"
        Me.Guna2HtmlLabel53.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Table1_Empty
        '
        Me.Table1_Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Table1_Empty.Controls.Add(Me.Guna2Panel35)
        Me.Guna2Transition2.SetDecoration(Me.Table1_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Table1_Empty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Table1_Empty.Location = New System.Drawing.Point(4, 5)
        Me.Table1_Empty.Name = "Table1_Empty"
        Me.Table1_Empty.Size = New System.Drawing.Size(1049, 557)
        Me.Table1_Empty.TabIndex = 2
        '
        'Guna2Panel35
        '
        Me.Guna2Panel35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2Panel35.BorderRadius = 9
        Me.Guna2Panel35.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel35.BorderThickness = 2
        Me.Guna2Panel35.Controls.Add(Me.Guna2HtmlLabel28)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel35.Name = "Guna2Panel35"
        Me.Guna2Panel35.Size = New System.Drawing.Size(1049, 557)
        Me.Guna2Panel35.TabIndex = 1
        '
        'Guna2HtmlLabel28
        '
        Me.Guna2HtmlLabel28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Guna2HtmlLabel28.AutoSize = False
        Me.Guna2HtmlLabel28.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel28.Location = New System.Drawing.Point(423, 255)
        Me.Guna2HtmlLabel28.Name = "Guna2HtmlLabel28"
        Me.Guna2HtmlLabel28.Size = New System.Drawing.Size(196, 15)
        Me.Guna2HtmlLabel28.TabIndex = 722
        Me.Guna2HtmlLabel28.Text = "No Signal"
        Me.Guna2HtmlLabel28.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel12
        '
        Me.Guna2Panel12.Controls.Add(Me.Guna2VScrollBar_Price)
        Me.Guna2Panel12.Controls.Add(Me.FlowLayoutPanel_Price)
        Me.Guna2Panel12.Controls.Add(Me.Guna2Panel13)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel12.Dock = System.Windows.Forms.DockStyle.Top
    End Sub

End Class
