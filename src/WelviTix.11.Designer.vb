Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows 窗體設計工具所需的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Animation4 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim Animation3 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Dim DataGridViewCellStyle250 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle233 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Guna2Panel6
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2Panel6.Location = New System.Drawing.Point(0, 1030)
        Me.Guna2Panel6.Name = "Guna2Panel6"
        Me.Guna2Panel6.Size = New System.Drawing.Size(256, 50)
        Me.Guna2Panel6.TabIndex = 715
        '
        'Btn_Version
        '
        Me.Btn_Version.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Version, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Version, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Version.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Version.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Version.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Version.ForeColor = System.Drawing.Color.White
        Me.Btn_Version.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Version.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Version.Image = CType(resources.GetObject("Btn_Version.Image"), System.Drawing.Image)
        Me.Btn_Version.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Version.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Version.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Version.Name = "Btn_Version"
        Me.Btn_Version.Size = New System.Drawing.Size(256, 50)
        Me.Btn_Version.TabIndex = 716
        Me.Btn_Version.Text = "目前為最新版本"
        Me.Btn_Version.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Version.TextOffset = New System.Drawing.Point(4, 0)
        '
        'pnLogo
        '
        Me.pnLogo.BackColor = System.Drawing.Color.Transparent
        Me.pnLogo.Controls.Add(Me.Btn_Start)
        Me.pnLogo.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.pnLogo.Controls.Add(Me.Lab_Title)
        Me.Guna2Transition2.SetDecoration(Me.pnLogo, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnLogo, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnLogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLogo.Location = New System.Drawing.Point(0, 0)
        Me.pnLogo.Name = "pnLogo"
        Me.pnLogo.Size = New System.Drawing.Size(256, 128)
        Me.pnLogo.TabIndex = 0
        '
        'Btn_Start
        '
        Me.Btn_Start.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Start.AutoRoundedCorners = True
        Me.Btn_Start.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Start.BorderRadius = 17
        Me.Btn_Start.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Start.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Start.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Start.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Start.CheckedState.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        Me.Btn_Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Start, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Start, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Start.FillColor = System.Drawing.Color.White
        Me.Btn_Start.FillColor2 = System.Drawing.Color.White
        Me.Btn_Start.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start.ForeColor = System.Drawing.Color.Black
        Me.Btn_Start.Image = CType(resources.GetObject("Btn_Start.Image"), System.Drawing.Image)
        Me.Btn_Start.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_Start.Location = New System.Drawing.Point(17, 87)
        Me.Btn_Start.Name = "Btn_Start"
        Me.Btn_Start.ShadowDecoration.BorderRadius = 17
        Me.Btn_Start.ShadowDecoration.Enabled = True
        Me.Btn_Start.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Start.Size = New System.Drawing.Size(223, 36)
        Me.Btn_Start.TabIndex = 11473
        Me.Btn_Start.Text = "已停止監控"
        Me.Btn_Start.TextOffset = New System.Drawing.Point(-2, 0)
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox1.Image = CType(resources.GetObject("Guna2CirclePictureBox1.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(23, 30)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 4
        Me.Guna2CirclePictureBox1.TabStop = False
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(16, 16)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel2.TabIndex = 1
        Me.Guna2HtmlLabel2.Text = "Dashboard"
        '
        'pnDashboard
        '
        Me.pnDashboard.Controls.Add(Me.Btn_Monitor)
        Me.pnDashboard.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2Transition2.SetDecoration(Me.pnDashboard, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnDashboard, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnDashboard.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnDashboard.Location = New System.Drawing.Point(0, 0)
        Me.pnDashboard.Name = "pnDashboard"
        Me.pnDashboard.Size = New System.Drawing.Size(256, 84)
        Me.pnDashboard.TabIndex = 1
        '
        'Btn_Monitor
        '
        Me.Btn_Monitor.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Monitor.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Monitor.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Monitor, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Monitor, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Monitor.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Monitor.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Monitor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Monitor.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Monitor.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Monitor.Image = CType(resources.GetObject("Btn_Monitor.Image"), System.Drawing.Image)
        Me.Btn_Monitor.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Monitor.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Monitor.Location = New System.Drawing.Point(0, 39)
        Me.Btn_Monitor.Name = "Btn_Monitor"
        Me.Btn_Monitor.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Monitor.TabIndex = 708
        Me.Btn_Monitor.Text = "商品監控"
        Me.Btn_Monitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Monitor.TextOffset = New System.Drawing.Point(12, 0)
        '
        'pnStrategy
        '
        Me.pnStrategy.Controls.Add(Me.Guna2Separator11)
        Me.pnStrategy.Controls.Add(Me.Btn_Client)
        Me.pnStrategy.Controls.Add(Me.Guna2HtmlLabel40)
        Me.pnStrategy.Controls.Add(Me.Btn_ST_Group)
        Me.pnStrategy.Controls.Add(Me.Btn_ST_List)
        Me.Guna2Transition2.SetDecoration(Me.pnStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnStrategy.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnStrategy.Location = New System.Drawing.Point(0, 84)
        Me.pnStrategy.Name = "pnStrategy"
        Me.pnStrategy.Size = New System.Drawing.Size(256, 174)
        Me.pnStrategy.TabIndex = 710
        '
        'Guna2Separator11
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator11.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator11.Location = New System.Drawing.Point(16, 6)
        Me.Guna2Separator11.Name = "Guna2Separator11"
        Me.Guna2Separator11.Size = New System.Drawing.Size(240, 10)
        Me.Guna2Separator11.TabIndex = 711
        '
        'Btn_Client
        '
        Me.Btn_Client.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Client.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Client.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Client.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Client.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Client.Image = CType(resources.GetObject("Btn_Client.Image"), System.Drawing.Image)
        Me.Btn_Client.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client.Location = New System.Drawing.Point(0, 129)
        Me.Btn_Client.Name = "Btn_Client"
        Me.Btn_Client.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Client.TabIndex = 709
        Me.Btn_Client.Text = "訂閱清單"
        Me.Btn_Client.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client.TextOffset = New System.Drawing.Point(12, 0)
        '
        'Guna2HtmlLabel40
        '
        Me.Guna2HtmlLabel40.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel40.Location = New System.Drawing.Point(16, 18)
        Me.Guna2HtmlLabel40.Name = "Guna2HtmlLabel40"
        Me.Guna2HtmlLabel40.Size = New System.Drawing.Size(60, 17)
        Me.Guna2HtmlLabel40.TabIndex = 710
        Me.Guna2HtmlLabel40.Text = "Signaldata"
        '
        'Btn_ST_Group
        '
        Me.Btn_ST_Group.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_ST_Group.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_ST_Group.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_ST_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ST_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ST_Group.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_ST_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_ST_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_ST_Group.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_ST_Group.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_ST_Group.Image = CType(resources.GetObject("Btn_ST_Group.Image"), System.Drawing.Image)
        Me.Btn_ST_Group.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_ST_Group.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_ST_Group.Location = New System.Drawing.Point(0, 85)
        Me.Btn_ST_Group.Name = "Btn_ST_Group"
        Me.Btn_ST_Group.Size = New System.Drawing.Size(256, 44)
        Me.Btn_ST_Group.TabIndex = 709
        Me.Btn_ST_Group.Text = "群組清單"
        Me.Btn_ST_Group.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_ST_Group.TextOffset = New System.Drawing.Point(12, 0)
        '
        'Btn_ST_List
        '
        Me.Btn_ST_List.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_ST_List.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_ST_List.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_ST_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ST_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ST_List.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_ST_List.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_ST_List.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_ST_List.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_ST_List.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_ST_List.Image = CType(resources.GetObject("Btn_ST_List.Image"), System.Drawing.Image)
        Me.Btn_ST_List.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_ST_List.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_ST_List.Location = New System.Drawing.Point(0, 41)
        Me.Btn_ST_List.Name = "Btn_ST_List"
        Me.Btn_ST_List.Size = New System.Drawing.Size(256, 44)
        Me.Btn_ST_List.TabIndex = 708
        Me.Btn_ST_List.Text = "策略清單"
        Me.Btn_ST_List.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_ST_List.TextOffset = New System.Drawing.Point(12, 0)
        '
        'Btn_Od_System
        '
        Me.Btn_Od_System.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Od_System.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Od_System.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Od_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Od_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Od_System.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Od_System.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Od_System.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Btn_Od_System.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Od_System.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Od_System.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Od_System.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Od_System.Location = New System.Drawing.Point(0, 95)
        Me.Btn_Od_System.Name = "Btn_Od_System"
        Me.Btn_Od_System.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Od_System.TabIndex = 708
        Me.Btn_Od_System.Text = "軟體服務"
        Me.Btn_Od_System.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Od_System.TextOffset = New System.Drawing.Point(38, 0)
        '
        'Guna2Separator1
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator1.Location = New System.Drawing.Point(16, 6)
        Me.Guna2Separator1.Name = "Guna2Separator1"
        Me.Guna2Separator1.Size = New System.Drawing.Size(240, 10)
        Me.Guna2Separator1.TabIndex = 4
        '
        'Btn_Od_Signal
        '
        Me.Btn_Od_Signal.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Od_Signal.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Od_Signal.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Od_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Od_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Od_Signal.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Od_Signal.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Od_Signal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Btn_Od_Signal.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Od_Signal.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Od_Signal.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Od_Signal.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Od_Signal.Location = New System.Drawing.Point(0, 139)
        Me.Btn_Od_Signal.Name = "Btn_Od_Signal"
        Me.Btn_Od_Signal.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Od_Signal.TabIndex = 709
        Me.Btn_Od_Signal.Text = "策略服務"
        Me.Btn_Od_Signal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Od_Signal.TextOffset = New System.Drawing.Point(38, 0)
        '
        'pnOrders
        '
        Me.pnOrders.Controls.Add(Me.Guna2Separator1)
        Me.pnOrders.Controls.Add(Me.Btn_Od_Signal)
        Me.pnOrders.Controls.Add(Me.Btn_Od_System)
        Me.pnOrders.Controls.Add(Me.ImgBtn_Arrow3)
        Me.pnOrders.Controls.Add(Me.Btn_Orders)
        Me.pnOrders.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2Transition2.SetDecoration(Me.pnOrders, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnOrders, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnOrders.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnOrders.Location = New System.Drawing.Point(0, 258)
        Me.pnOrders.Name = "pnOrders"
        Me.pnOrders.Size = New System.Drawing.Size(256, 184)
        Me.pnOrders.TabIndex = 711
        '
        'ImgBtn_Arrow3
        '
        Me.ImgBtn_Arrow3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Arrow3.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Arrow3.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Arrow3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.ImgBtn_Arrow3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ImgBtn_Arrow3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ImgBtn_Arrow3.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_Arrow3.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Arrow3.Image = CType(resources.GetObject("ImgBtn_Arrow3.Image"), System.Drawing.Image)
        Me.ImgBtn_Arrow3.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_Arrow3.ImageRotate = 0!
        Me.ImgBtn_Arrow3.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_Arrow3.Location = New System.Drawing.Point(213, 51)
        Me.ImgBtn_Arrow3.Name = "ImgBtn_Arrow3"
        Me.ImgBtn_Arrow3.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Arrow3.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Arrow3.Size = New System.Drawing.Size(26, 38)
        Me.ImgBtn_Arrow3.TabIndex = 707
        Me.ImgBtn_Arrow3.UseTransparentBackground = True
        '
        'Btn_Orders
        '
        Me.Btn_Orders.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Orders, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Orders, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Orders.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Orders.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Orders.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Orders.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Orders.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Orders.Image = CType(resources.GetObject("Btn_Orders.Image"), System.Drawing.Image)
        Me.Btn_Orders.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Orders.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Orders.Location = New System.Drawing.Point(0, 51)
        Me.Btn_Orders.Name = "Btn_Orders"
        Me.Btn_Orders.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Orders.TabIndex = 2
        Me.Btn_Orders.Text = "商品訂閱"
        Me.Btn_Orders.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Orders.TextOffset = New System.Drawing.Point(12, 0)
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(16, 28)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(41, 17)
        Me.Guna2HtmlLabel4.TabIndex = 1
        Me.Guna2HtmlLabel4.Text = "Orders"
        '
        'Guna2Separator2
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator2.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator2.Location = New System.Drawing.Point(16, 2)
        Me.Guna2Separator2.Name = "Guna2Separator2"
        Me.Guna2Separator2.Size = New System.Drawing.Size(240, 10)
        Me.Guna2Separator2.TabIndex = 4
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(16, 24)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel3.TabIndex = 1
        Me.Guna2HtmlLabel3.Text = "Parameter"
        '
        'Guna2Panel5
        '
        Me.Guna2Panel5.Controls.Add(Me.Guna2Button3)
        Me.Guna2Panel5.Controls.Add(Me.Btn_Setup)
        Me.Guna2Panel5.Controls.Add(Me.Guna2Separator2)
        Me.Guna2Panel5.Controls.Add(Me.Btn_Logs)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel5.Location = New System.Drawing.Point(0, 442)
        Me.Guna2Panel5.Name = "Guna2Panel5"
        Me.Guna2Panel5.Size = New System.Drawing.Size(256, 190)
        Me.Guna2Panel5.TabIndex = 712
        '
        'Guna2Button3
        '
        Me.Guna2Button3.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Guna2Button3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button3.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button3.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Button3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Button3.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Button3.Image = CType(resources.GetObject("Guna2Button3.Image"), System.Drawing.Image)
        Me.Guna2Button3.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button3.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Guna2Button3.Location = New System.Drawing.Point(0, 135)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.Size = New System.Drawing.Size(256, 44)
        Me.Guna2Button3.TabIndex = 6
        Me.Guna2Button3.Text = "帳戶"
        Me.Guna2Button3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button3.TextOffset = New System.Drawing.Point(12, 0)
        Me.Guna2Button3.Visible = False
        '
        'Btn_Setup
        '
        Me.Btn_Setup.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Setup.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Setup.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Setup.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Setup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Setup.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Setup.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Setup.Image = CType(resources.GetObject("Btn_Setup.Image"), System.Drawing.Image)
        Me.Btn_Setup.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Setup.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Setup.Location = New System.Drawing.Point(0, 91)
        Me.Btn_Setup.Name = "Btn_Setup"
        Me.Btn_Setup.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Setup.TabIndex = 5
        Me.Btn_Setup.Text = "設定"
        Me.Btn_Setup.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Setup.TextOffset = New System.Drawing.Point(12, 0)
        '
        'Btn_Logs
        '
        Me.Btn_Logs.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Logs.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Logs.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Btn_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Logs, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Logs.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Logs.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Logs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Logs.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_Logs.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Logs.Image = CType(resources.GetObject("Btn_Logs.Image"), System.Drawing.Image)
        Me.Btn_Logs.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Logs.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Logs.Location = New System.Drawing.Point(0, 47)
        Me.Btn_Logs.Name = "Btn_Logs"
        Me.Btn_Logs.Size = New System.Drawing.Size(256, 44)
        Me.Btn_Logs.TabIndex = 2
        Me.Btn_Logs.Text = "日誌"
        Me.Btn_Logs.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Logs.TextOffset = New System.Drawing.Point(12, 0)
        '
        'pnMenu
        '
        Me.pnMenu.Controls.Add(Me.Guna2Panel5)
        Me.pnMenu.Controls.Add(Me.pnOrders)
        Me.pnMenu.Controls.Add(Me.pnStrategy)
        Me.pnMenu.Controls.Add(Me.pnDashboard)
        Me.Guna2Transition2.SetDecoration(Me.pnMenu, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnMenu, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMenu.Location = New System.Drawing.Point(0, 128)
        Me.pnMenu.Name = "pnMenu"
        Me.pnMenu.Size = New System.Drawing.Size(256, 902)
        Me.pnMenu.TabIndex = 718
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Controls.Add(Me.pnMenu)
        Me.Guna2Panel1.Controls.Add(Me.Guna2Panel6)
        Me.Guna2Panel1.Controls.Add(Me.pnLogo)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(256, 1080)
        Me.Guna2Panel1.TabIndex = 3
        '
        'Guna2Transition1
        '
        Me.Guna2Transition1.AnimationType = Guna.UI2.AnimatorNS.AnimationType.Transparent
        Me.Guna2Transition1.Cursor = Nothing
        Animation4.AnimateOnlyDifferences = True
        Animation4.BlindCoeff = CType(resources.GetObject("Animation4.BlindCoeff"), System.Drawing.PointF)
        Animation4.LeafCoeff = 0!
        Animation4.MaxTime = 1.0!
        Animation4.MinTime = 0!
        Animation4.MosaicCoeff = CType(resources.GetObject("Animation4.MosaicCoeff"), System.Drawing.PointF)
        Animation4.MosaicShift = CType(resources.GetObject("Animation4.MosaicShift"), System.Drawing.PointF)
        Animation4.MosaicSize = 0
        Animation4.Padding = New System.Windows.Forms.Padding(0)
        Animation4.RotateCoeff = 0!
        Animation4.RotateLimit = 0!
        Animation4.ScaleCoeff = CType(resources.GetObject("Animation4.ScaleCoeff"), System.Drawing.PointF)
        Animation4.SlideCoeff = CType(resources.GetObject("Animation4.SlideCoeff"), System.Drawing.PointF)
        Animation4.TimeCoeff = 0!
        Animation4.TransparencyCoeff = 1.0!
        Me.Guna2Transition1.DefaultAnimation = Animation4
        '
        'Guna2Transition2
        '
        Me.Guna2Transition2.AnimationType = Guna.UI2.AnimatorNS.AnimationType.Scale
        Me.Guna2Transition2.Cursor = Nothing
        Animation3.AnimateOnlyDifferences = True
        Animation3.BlindCoeff = CType(resources.GetObject("Animation3.BlindCoeff"), System.Drawing.PointF)
        Animation3.LeafCoeff = 0!
        Animation3.MaxTime = 1.0!
        Animation3.MinTime = 0!
        Animation3.MosaicCoeff = CType(resources.GetObject("Animation3.MosaicCoeff"), System.Drawing.PointF)
        Animation3.MosaicShift = CType(resources.GetObject("Animation3.MosaicShift"), System.Drawing.PointF)
        Animation3.MosaicSize = 0
        Animation3.Padding = New System.Windows.Forms.Padding(0)
        Animation3.RotateCoeff = 0!
        Animation3.RotateLimit = 0!
        Animation3.ScaleCoeff = CType(resources.GetObject("Animation3.ScaleCoeff"), System.Drawing.PointF)
        Animation3.SlideCoeff = CType(resources.GetObject("Animation3.SlideCoeff"), System.Drawing.PointF)
        Animation3.TimeCoeff = 0!
        Animation3.TransparencyCoeff = 0!
        Me.Guna2Transition2.DefaultAnimation = Animation3
        '
        'NotificationPaint_OrderMachine
        '
        Me.NotificationPaint_OrderMachine.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.MiddleRight
        Me.NotificationPaint_OrderMachine.BorderColor = System.Drawing.Color.Transparent
        Me.NotificationPaint_OrderMachine.BorderRadius = 8
        Me.NotificationPaint_OrderMachine.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NotificationPaint_OrderMachine.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationPaint_OrderMachine.Location = New System.Drawing.Point(219, 13)
        Me.NotificationPaint_OrderMachine.Offset = New System.Drawing.Point(-19, 0)
        Me.NotificationPaint_OrderMachine.TargetControl = Me.Btn_Client
        Me.NotificationPaint_OrderMachine.Visible = False
        '
        'Timer_Runing
        '
        Me.Timer_Runing.Interval = 1000
        '
        'NotificationPaint_Logo
        '
        Me.NotificationPaint_Logo.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.MiddleRight
        Me.NotificationPaint_Logo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_Logo.BorderRadius = 6
        Me.NotificationPaint_Logo.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_Logo.ForeColor = System.Drawing.Color.Black
        Me.NotificationPaint_Logo.Location = New System.Drawing.Point(194, 29)
        Me.NotificationPaint_Logo.Offset = New System.Drawing.Point(-16, -26)
        Me.NotificationPaint_Logo.Size = New System.Drawing.Size(46, 18)
        Me.NotificationPaint_Logo.TargetControl = Me.pnLogo
        Me.NotificationPaint_Logo.Text = "Broker"
        '
        'NotificationPaint_Ver
        '
        Me.NotificationPaint_Ver.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.MiddleRight
        Me.NotificationPaint_Ver.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.NotificationPaint_Ver.BorderRadius = 6
        Me.NotificationPaint_Ver.FillColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.NotificationPaint_Ver.ForeColor = System.Drawing.Color.Black
        Me.NotificationPaint_Ver.Location = New System.Drawing.Point(185, 16)
        Me.NotificationPaint_Ver.Offset = New System.Drawing.Point(-24, 0)
        Me.NotificationPaint_Ver.Size = New System.Drawing.Size(47, 18)
        Me.NotificationPaint_Ver.TargetControl = Me.Btn_Version
        Me.NotificationPaint_Ver.Text = "v4.0.17"
        '
        'NotificationPaint_New
        '
        Me.NotificationPaint_New.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.MiddleCenter
        Me.NotificationPaint_New.BorderColor = System.Drawing.Color.Transparent
        Me.NotificationPaint_New.BorderRadius = 6
        Me.NotificationPaint_New.FillColor = System.Drawing.Color.Transparent
        Me.NotificationPaint_New.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationPaint_New.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.NotificationPaint_New.Location = New System.Drawing.Point(215, 3)
        Me.NotificationPaint_New.Offset = New System.Drawing.Point(103, -6)
        Me.NotificationPaint_New.Size = New System.Drawing.Size(32, 32)
        Me.NotificationPaint_New.TargetControl = Me.Btn_Version
        Me.NotificationPaint_New.Text = "●"
        '
        'DragControl2
        '
        Me.DragControl2.ContainerControl = Me
        Me.DragControl2.DockIndicatorTransparencyValue = 0.6R
        Me.DragControl2.TargetControl = Me.Lab_Title
        Me.DragControl2.UseTransparentDrag = True
        '
        'Timer_GetDevieOrder
        '
        Me.Timer_GetDevieOrder.Interval = 3000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'BackgroundWorker_DelStrategy
        '
        Me.BackgroundWorker_DelStrategy.WorkerReportsProgress = True
        Me.BackgroundWorker_DelStrategy.WorkerSupportsCancellation = True
        '
        'BackgroundWorker_CancelStrategy
        '
        Me.BackgroundWorker_CancelStrategy.WorkerReportsProgress = True
        Me.BackgroundWorker_CancelStrategy.WorkerSupportsCancellation = True
        '
        'Timer_ReCheckConnect
        '
        Me.Timer_ReCheckConnect.Interval = 3000
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn1.DataPropertyName = "Img01"
        DataGridViewCellStyle250.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle250.NullValue = CType(resources.GetObject("DataGridViewCellStyle250.NullValue"), Object)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle250
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.MinimumWidth = 40
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.Width = 40
        '
        'Timer_ReturnGroupSignal
        '
        Me.Timer_ReturnGroupSignal.Interval = 8000
        '
        'Timer_SaveLog
        '
        Me.Timer_SaveLog.Interval = 2000
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn3.DataPropertyName = "選取Img"
        DataGridViewCellStyle233.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle233.NullValue = CType(resources.GetObject("DataGridViewCellStyle233.NullValue"), Object)
        Me.DataGridViewImageColumn3.DefaultCellStyle = DataGridViewCellStyle233
        Me.DataGridViewImageColumn3.HeaderText = ""
        Me.DataGridViewImageColumn3.Image = CType(resources.GetObject("DataGridViewImageColumn3.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn3.MinimumWidth = 40
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "選取"
        Me.DataGridViewTextBoxColumn39.HeaderText = "選取"
        Me.DataGridViewTextBoxColumn39.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'Column61
        '
        Me.Column61.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column61.DataPropertyName = "帳號"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column61.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column61.HeaderText = "帳號"
        Me.Column61.MinimumWidth = 145
        Me.Column61.Name = "Column61"
        Me.Column61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "姓名"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn40.HeaderText = "姓名"
        Me.DataGridViewTextBoxColumn40.MinimumWidth = 146
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "電話"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn41.HeaderText = "電話"
        Me.DataGridViewTextBoxColumn41.MinimumWidth = 145
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "信箱"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn42.HeaderText = "信箱"
        Me.DataGridViewTextBoxColumn42.MinimumWidth = 146
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "授權碼"
    End Sub

End Class
