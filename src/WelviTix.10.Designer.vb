Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows 表單設計工具所需的程序
    '可以使用 Windows 表單設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.Guna2HtmlLabel100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel100.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel100.Location = New System.Drawing.Point(39, 11)
        Me.Guna2HtmlLabel100.Name = "Guna2HtmlLabel100"
        Me.Guna2HtmlLabel100.Size = New System.Drawing.Size(71, 15)
        Me.Guna2HtmlLabel100.TabIndex = 714
        Me.Guna2HtmlLabel100.Text = "未到期"
        Me.Guna2HtmlLabel100.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Guna2Panel52.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel52.BackgroundImage = CType(resources.GetObject("Guna2Panel52.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel52.BorderRadius = 9
        Me.Guna2Panel52.Controls.Add(Me.ProgressBar_OverTimeQty)
        Me.Guna2Panel52.Controls.Add(Me.Guna2VSeparator6)
        Me.Guna2Panel52.Controls.Add(Me.TB_OverTimeQty)
        Me.Guna2Panel52.Controls.Add(Me.Lab_OverTimeQty)
        Me.Guna2Panel52.Controls.Add(Me.Guna2HtmlLabel42)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel52, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel52, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel52.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel52.Location = New System.Drawing.Point(324, 6)
        Me.Guna2Panel52.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Guna2Panel52.Name = "Guna2Panel52"
        Me.Guna2Panel52.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel52.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel52.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel52.TabIndex = 828
        Me.Guna2Transition2.SetDecoration(Me.ProgressBar_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_OverTimeQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.ProgressBar_OverTimeQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBar_OverTimeQty.ForeColor = System.Drawing.Color.White
        Me.ProgressBar_OverTimeQty.Location = New System.Drawing.Point(195, 18)
        Me.ProgressBar_OverTimeQty.Minimum = 0
        Me.ProgressBar_OverTimeQty.Name = "ProgressBar_OverTimeQty"
        Me.ProgressBar_OverTimeQty.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ProgressBar_OverTimeQty.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProgressBar_OverTimeQty.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.ProgressBar_OverTimeQty.Size = New System.Drawing.Size(82, 82)
        Me.ProgressBar_OverTimeQty.TabIndex = 753
        Me.ProgressBar_OverTimeQty.UseTransparentBackground = True
        Me.ProgressBar_OverTimeQty.Value = 22
        Me.Guna2VSeparator6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator6.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator6.FillThickness = 2
        Me.Guna2VSeparator6.Location = New System.Drawing.Point(147, 28)
        Me.Guna2VSeparator6.Name = "Guna2VSeparator6"
        Me.Guna2VSeparator6.Size = New System.Drawing.Size(10, 67)
        Me.Guna2VSeparator6.TabIndex = 752
        Me.TB_OverTimeQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OverTimeQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OverTimeQty.DefaultText = "有效帳戶  9/30"
        Me.TB_OverTimeQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OverTimeQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OverTimeQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OverTimeQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OverTimeQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OverTimeQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OverTimeQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_OverTimeQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OverTimeQty.IconLeftSize = New System.Drawing.Size(18, 18)
        Me.TB_OverTimeQty.Location = New System.Drawing.Point(10, 91)
        Me.TB_OverTimeQty.Name = "TB_OverTimeQty"
        Me.TB_OverTimeQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OverTimeQty.PlaceholderText = ""
        Me.TB_OverTimeQty.ReadOnly = True
        Me.TB_OverTimeQty.SelectedText = ""
        Me.TB_OverTimeQty.SelectionStart = 10
        Me.TB_OverTimeQty.Size = New System.Drawing.Size(131, 20)
        Me.TB_OverTimeQty.TabIndex = 718
        Me.Lab_OverTimeQty.AutoSize = False
        Me.Lab_OverTimeQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_OverTimeQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OverTimeQty.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_OverTimeQty.ForeColor = System.Drawing.Color.White
        Me.Lab_OverTimeQty.Location = New System.Drawing.Point(15, 28)
        Me.Lab_OverTimeQty.Name = "Lab_OverTimeQty"
        Me.Lab_OverTimeQty.Size = New System.Drawing.Size(108, 67)
        Me.Lab_OverTimeQty.TabIndex = 716
        Me.Lab_OverTimeQty.Text = "22"
        Me.Lab_OverTimeQty.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel42.AutoSize = False
        Me.Guna2HtmlLabel42.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel42, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel42, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel42.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel42.Location = New System.Drawing.Point(39, 11)
        Me.Guna2HtmlLabel42.Name = "Guna2HtmlLabel42"
        Me.Guna2HtmlLabel42.Size = New System.Drawing.Size(71, 15)
        Me.Guna2HtmlLabel42.TabIndex = 714
        Me.Guna2HtmlLabel42.Text = "已到期"
        Me.Guna2HtmlLabel42.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Guna2Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel33.BackgroundImage = CType(resources.GetObject("Guna2Panel33.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel33.BorderRadius = 9
        Me.Guna2Panel33.Controls.Add(Me.TB_OnlineQty)
        Me.Guna2Panel33.Controls.Add(Me.ProgressBar_OnlineQty)
        Me.Guna2Panel33.Controls.Add(Me.Guna2VSeparator3)
        Me.Guna2Panel33.Controls.Add(Me.Lab_OnlineQty)
        Me.Guna2Panel33.Controls.Add(Me.Guna2HtmlLabel38)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel33.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel33.Location = New System.Drawing.Point(644, 6)
        Me.Guna2Panel33.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Guna2Panel33.Name = "Guna2Panel33"
        Me.Guna2Panel33.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel33.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel33.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel33.TabIndex = 825
        Me.TB_OnlineQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OnlineQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OnlineQty.DefaultText = "連線總數  9/30"
        Me.TB_OnlineQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OnlineQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OnlineQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OnlineQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OnlineQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OnlineQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OnlineQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_OnlineQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OnlineQty.IconLeftSize = New System.Drawing.Size(18, 18)
        Me.TB_OnlineQty.Location = New System.Drawing.Point(10, 91)
        Me.TB_OnlineQty.Name = "TB_OnlineQty"
        Me.TB_OnlineQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OnlineQty.PlaceholderText = ""
        Me.TB_OnlineQty.ReadOnly = True
        Me.TB_OnlineQty.SelectedText = ""
        Me.TB_OnlineQty.SelectionStart = 10
        Me.TB_OnlineQty.Size = New System.Drawing.Size(131, 20)
        Me.TB_OnlineQty.TabIndex = 754
        Me.Guna2Transition2.SetDecoration(Me.ProgressBar_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_OnlineQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.ProgressBar_OnlineQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBar_OnlineQty.ForeColor = System.Drawing.Color.White
        Me.ProgressBar_OnlineQty.Location = New System.Drawing.Point(195, 18)
        Me.ProgressBar_OnlineQty.Minimum = 0
        Me.ProgressBar_OnlineQty.Name = "ProgressBar_OnlineQty"
        Me.ProgressBar_OnlineQty.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ProgressBar_OnlineQty.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ProgressBar_OnlineQty.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.ProgressBar_OnlineQty.Size = New System.Drawing.Size(82, 82)
        Me.ProgressBar_OnlineQty.TabIndex = 753
        Me.ProgressBar_OnlineQty.UseTransparentBackground = True
        Me.ProgressBar_OnlineQty.Value = 56
        Me.Guna2VSeparator3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator3.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator3.FillThickness = 2
        Me.Guna2VSeparator3.Location = New System.Drawing.Point(147, 28)
        Me.Guna2VSeparator3.Name = "Guna2VSeparator3"
        Me.Guna2VSeparator3.Size = New System.Drawing.Size(10, 67)
        Me.Guna2VSeparator3.TabIndex = 752
        Me.Lab_OnlineQty.AutoSize = False
        Me.Lab_OnlineQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_OnlineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OnlineQty.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_OnlineQty.ForeColor = System.Drawing.Color.White
        Me.Lab_OnlineQty.Location = New System.Drawing.Point(15, 28)
        Me.Lab_OnlineQty.Name = "Lab_OnlineQty"
        Me.Lab_OnlineQty.Size = New System.Drawing.Size(108, 67)
        Me.Lab_OnlineQty.TabIndex = 716
        Me.Lab_OnlineQty.Text = "12"
        Me.Lab_OnlineQty.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel38.AutoSize = False
        Me.Guna2HtmlLabel38.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel38, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel38, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel38.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel38.Location = New System.Drawing.Point(3, 11)
        Me.Guna2HtmlLabel38.Name = "Guna2HtmlLabel38"
        Me.Guna2HtmlLabel38.Size = New System.Drawing.Size(121, 15)
        Me.Guna2HtmlLabel38.TabIndex = 714
        Me.Guna2HtmlLabel38.Text = "連線數"
        Me.Guna2HtmlLabel38.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Guna2Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel36.BackgroundImage = CType(resources.GetObject("Guna2Panel36.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel36.BorderRadius = 9
        Me.Guna2Panel36.Controls.Add(Me.TB_OfflineQty)
        Me.Guna2Panel36.Controls.Add(Me.ProgressBar_OfflineQty)
        Me.Guna2Panel36.Controls.Add(Me.Guna2VSeparator4)
        Me.Guna2Panel36.Controls.Add(Me.Lab_OfflineQty)
        Me.Guna2Panel36.Controls.Add(Me.Guna2HtmlLabel39)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel36.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel36.Location = New System.Drawing.Point(964, 6)
        Me.Guna2Panel36.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Guna2Panel36.Name = "Guna2Panel36"
        Me.Guna2Panel36.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel36.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel36.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel36.TabIndex = 826
        Me.TB_OfflineQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OfflineQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OfflineQty.DefaultText = "離線總數  9/30"
        Me.TB_OfflineQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OfflineQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OfflineQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OfflineQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OfflineQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OfflineQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OfflineQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_OfflineQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_OfflineQty.IconLeftSize = New System.Drawing.Size(18, 18)
        Me.TB_OfflineQty.Location = New System.Drawing.Point(10, 91)
        Me.TB_OfflineQty.Name = "TB_OfflineQty"
        Me.TB_OfflineQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OfflineQty.PlaceholderText = ""
        Me.TB_OfflineQty.ReadOnly = True
        Me.TB_OfflineQty.SelectedText = ""
        Me.TB_OfflineQty.SelectionStart = 10
        Me.TB_OfflineQty.Size = New System.Drawing.Size(131, 20)
        Me.TB_OfflineQty.TabIndex = 755
        Me.Guna2Transition2.SetDecoration(Me.ProgressBar_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_OfflineQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.ProgressBar_OfflineQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBar_OfflineQty.ForeColor = System.Drawing.Color.White
        Me.ProgressBar_OfflineQty.Location = New System.Drawing.Point(195, 18)
        Me.ProgressBar_OfflineQty.Minimum = 0
        Me.ProgressBar_OfflineQty.Name = "ProgressBar_OfflineQty"
        Me.ProgressBar_OfflineQty.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ProgressBar_OfflineQty.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProgressBar_OfflineQty.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.ProgressBar_OfflineQty.Size = New System.Drawing.Size(82, 82)
        Me.ProgressBar_OfflineQty.TabIndex = 753
        Me.ProgressBar_OfflineQty.UseTransparentBackground = True
        Me.ProgressBar_OfflineQty.Value = 77
        Me.Guna2VSeparator4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator4.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator4.FillThickness = 2
        Me.Guna2VSeparator4.Location = New System.Drawing.Point(147, 28)
        Me.Guna2VSeparator4.Name = "Guna2VSeparator4"
        Me.Guna2VSeparator4.Size = New System.Drawing.Size(10, 67)
        Me.Guna2VSeparator4.TabIndex = 752
        Me.Lab_OfflineQty.AutoSize = False
        Me.Lab_OfflineQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_OfflineQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OfflineQty.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_OfflineQty.ForeColor = System.Drawing.Color.White
        Me.Lab_OfflineQty.Location = New System.Drawing.Point(15, 28)
        Me.Lab_OfflineQty.Name = "Lab_OfflineQty"
        Me.Lab_OfflineQty.Size = New System.Drawing.Size(108, 67)
        Me.Lab_OfflineQty.TabIndex = 716
        Me.Lab_OfflineQty.Text = "33"
        Me.Lab_OfflineQty.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel39.AutoSize = False
        Me.Guna2HtmlLabel39.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel39, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel39, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel39.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel39.Location = New System.Drawing.Point(3, 11)
        Me.Guna2HtmlLabel39.Name = "Guna2HtmlLabel39"
        Me.Guna2HtmlLabel39.Size = New System.Drawing.Size(121, 15)
        Me.Guna2HtmlLabel39.TabIndex = 714
        Me.Guna2HtmlLabel39.Text = "離線數"
        Me.Guna2HtmlLabel39.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Guna2Panel53.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel53.BackgroundImage = CType(resources.GetObject("Guna2Panel53.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel53.BorderRadius = 9
        Me.Guna2Panel53.Controls.Add(Me.TB_DuedayQty)
        Me.Guna2Panel53.Controls.Add(Me.ProgressBar_DuedayQty)
        Me.Guna2Panel53.Controls.Add(Me.Guna2VSeparator5)
        Me.Guna2Panel53.Controls.Add(Me.Lab_DuedayQty)
        Me.Guna2Panel53.Controls.Add(Me.Guna2HtmlLabel41)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel53, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel53, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel53.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel53.Location = New System.Drawing.Point(1284, 6)
        Me.Guna2Panel53.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Guna2Panel53.Name = "Guna2Panel53"
        Me.Guna2Panel53.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel53.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel53.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel53.TabIndex = 827
        Me.TB_DuedayQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_DuedayQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_DuedayQty.DefaultText = "即將到期  9/30"
        Me.TB_DuedayQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_DuedayQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_DuedayQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_DuedayQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_DuedayQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_DuedayQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_DuedayQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_DuedayQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_DuedayQty.IconLeftSize = New System.Drawing.Size(18, 18)
        Me.TB_DuedayQty.Location = New System.Drawing.Point(10, 91)
        Me.TB_DuedayQty.Name = "TB_DuedayQty"
        Me.TB_DuedayQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_DuedayQty.PlaceholderText = ""
        Me.TB_DuedayQty.ReadOnly = True
        Me.TB_DuedayQty.SelectedText = ""
        Me.TB_DuedayQty.SelectionStart = 10
        Me.TB_DuedayQty.Size = New System.Drawing.Size(131, 20)
        Me.TB_DuedayQty.TabIndex = 755
        Me.Guna2Transition2.SetDecoration(Me.ProgressBar_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_DuedayQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.ProgressBar_DuedayQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBar_DuedayQty.ForeColor = System.Drawing.Color.White
        Me.ProgressBar_DuedayQty.Location = New System.Drawing.Point(195, 18)
        Me.ProgressBar_DuedayQty.Minimum = 0
        Me.ProgressBar_DuedayQty.Name = "ProgressBar_DuedayQty"
        Me.ProgressBar_DuedayQty.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ProgressBar_DuedayQty.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProgressBar_DuedayQty.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.ProgressBar_DuedayQty.Size = New System.Drawing.Size(82, 82)
        Me.ProgressBar_DuedayQty.TabIndex = 753
        Me.ProgressBar_DuedayQty.UseTransparentBackground = True
        Me.ProgressBar_DuedayQty.Value = 77
        Me.Guna2VSeparator5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator5.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator5.FillThickness = 2
        Me.Guna2VSeparator5.Location = New System.Drawing.Point(147, 28)
        Me.Guna2VSeparator5.Name = "Guna2VSeparator5"
        Me.Guna2VSeparator5.Size = New System.Drawing.Size(10, 67)
        Me.Guna2VSeparator5.TabIndex = 752
        Me.Lab_DuedayQty.AutoSize = False
        Me.Lab_DuedayQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_DuedayQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_DuedayQty.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DuedayQty.ForeColor = System.Drawing.Color.White
        Me.Lab_DuedayQty.Location = New System.Drawing.Point(15, 28)
        Me.Lab_DuedayQty.Name = "Lab_DuedayQty"
        Me.Lab_DuedayQty.Size = New System.Drawing.Size(108, 67)
        Me.Lab_DuedayQty.TabIndex = 716
        Me.Lab_DuedayQty.Text = "33"
        Me.Lab_DuedayQty.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel41.AutoSize = False
        Me.Guna2HtmlLabel41.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel41, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel41, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel41.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel41.Location = New System.Drawing.Point(3, 11)
        Me.Guna2HtmlLabel41.Name = "Guna2HtmlLabel41"
        Me.Guna2HtmlLabel41.Size = New System.Drawing.Size(121, 15)
        Me.Guna2HtmlLabel41.TabIndex = 714
        Me.Guna2HtmlLabel41.Text = "即將到期"
        Me.Guna2HtmlLabel41.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Guna2HtmlLabel35.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel35.IsSelectionEnabled = False
        Me.Guna2HtmlLabel35.Location = New System.Drawing.Point(104, 41)
        Me.Guna2HtmlLabel35.Name = "Guna2HtmlLabel35"
        Me.Guna2HtmlLabel35.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel35.TabIndex = 738
        Me.Guna2HtmlLabel35.Text = "訂閱清單"
        Me.Guna2HtmlLabel36.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel36.IsSelectionEnabled = False
        Me.Guna2HtmlLabel36.Location = New System.Drawing.Point(90, 41)
        Me.Guna2HtmlLabel36.Name = "Guna2HtmlLabel36"
        Me.Guna2HtmlLabel36.Size = New System.Drawing.Size(8, 17)
        Me.Guna2HtmlLabel36.TabIndex = 737
        Me.Guna2HtmlLabel36.Text = "/"
        Me.Guna2HtmlLabel37.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel37, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel37, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Guna2HtmlLabel37.IsSelectionEnabled = False
        Me.Guna2HtmlLabel37.Location = New System.Drawing.Point(33, 41)
        Me.Guna2HtmlLabel37.Name = "Guna2HtmlLabel37"
        Me.Guna2HtmlLabel37.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel37.TabIndex = 736
        Me.Guna2HtmlLabel37.Text = "監控面板"
        Me.Guna2Separator10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Separator10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator10.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator10.Location = New System.Drawing.Point(30, 70)
        Me.Guna2Separator10.Name = "Guna2Separator10"
        Me.Guna2Separator10.Size = New System.Drawing.Size(1594, 10)
        Me.Guna2Separator10.TabIndex = 735
        Me.Label20.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Label20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label20.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(24, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 31)
        Me.Label20.TabIndex = 734
        Me.Label20.Text = "訂閱清單"
        Me.Btn_Add_Client.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Client.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Client.BorderRadius = 6
        Me.Btn_Add_Client.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Client.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Add_Client.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.Btn_Add_Client.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Add_Client.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Client.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Add_Client.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Btn_Add_Client.Image = CType(resources.GetObject("Btn_Add_Client.Image"), System.Drawing.Image)
        Me.Btn_Add_Client.Location = New System.Drawing.Point(1394, 26)
        Me.Btn_Add_Client.Name = "Btn_Add_Client"
        Me.Btn_Add_Client.ShadowDecoration.BorderRadius = 11
        Me.Btn_Add_Client.ShadowDecoration.Enabled = True
        Me.Btn_Add_Client.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Add_Client.Size = New System.Drawing.Size(112, 32)
        Me.Btn_Add_Client.TabIndex = 739
        Me.Btn_Add_Client.Text = "建立訂閱"
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.Guna2Panel2
        Me.Guna2DragControl1.UseTransparentDrag = True
        Me.Guna2Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Panel2.Controls.Add(Me.Btn_OneOrder)
        Me.Guna2Panel2.Controls.Add(Me.Btn_ShowDueday)
        Me.Guna2Panel2.Controls.Add(Me.Cmb_Search)
        Me.Guna2Panel2.Controls.Add(Me.Guna2VSeparator1)
        Me.Guna2Panel2.Controls.Add(Me.TB_SerachStrategy)
        Me.Guna2Panel2.Controls.Add(Me.Btn_ShortCut)
        Me.Guna2Panel2.Controls.Add(Me.Btn_Msg)
        Me.Guna2Panel2.Controls.Add(Me.Btn_Notice)
        Me.Guna2Panel2.Controls.Add(Me.Btn_Close)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.Location = New System.Drawing.Point(256, 0)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.Size = New System.Drawing.Size(1664, 61)
        Me.Guna2Panel2.TabIndex = 4
        Me.Btn_ShowDueday.AutoRoundedCorners = True
        Me.Btn_ShowDueday.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ShowDueday.BorderRadius = 14
        Me.Btn_ShowDueday.Checked = True
        Me.Btn_ShowDueday.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Btn_ShowDueday.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_ShowDueday.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Guna2Transition2.SetDecoration(Me.Btn_ShowDueday, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ShowDueday, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ShowDueday.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Btn_ShowDueday.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_ShowDueday.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ShowDueday.ForeColor = System.Drawing.Color.White
        Me.Btn_ShowDueday.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_ShowDueday.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_ShowDueday.Location = New System.Drawing.Point(691, 19)
        Me.Btn_ShowDueday.Name = "Btn_ShowDueday"
        Me.Btn_ShowDueday.ShadowDecoration.BorderRadius = 14
        Me.Btn_ShowDueday.ShadowDecoration.Enabled = True
        Me.Btn_ShowDueday.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_ShowDueday.Size = New System.Drawing.Size(265, 30)
        Me.Btn_ShowDueday.TabIndex = 11362
        Me.Btn_ShowDueday.Text = "使用權限即將到期，剩餘天數 : 7"
        Me.Btn_ShowDueday.TextOffset = New System.Drawing.Point(1, 0)
        Me.Cmb_Search.BackColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.BorderColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.BorderThickness = 0
        Me.Cmb_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Cmb_Search, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Cmb_Search, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Cmb_Search.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_Search.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Search.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Search.FocusedColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.FocusedState.FillColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.Font = New System.Drawing.Font("微軟正黑體", 9.75!)
        Me.Cmb_Search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cmb_Search.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.HoverState.ForeColor = System.Drawing.Color.Transparent
        Me.Cmb_Search.ItemHeight = 22
        Me.Cmb_Search.Items.AddRange(New Object() {"商品", "策略", "狀態", "反向", "Max", "權重", "持倉", "帳號", "姓名", "電話", "信箱", "日誌"})
        Me.Cmb_Search.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_Search.ItemsAppearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Search.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cmb_Search.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Cmb_Search.ItemsAppearance.SelectedFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Search.ItemsAppearance.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_Search.Location = New System.Drawing.Point(42, 21)
        Me.Cmb_Search.Name = "Cmb_Search"
        Me.Cmb_Search.Size = New System.Drawing.Size(81, 28)
        Me.Cmb_Search.StartIndex = 1
        Me.Cmb_Search.TabIndex = 747
        Me.Cmb_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2VSeparator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator1.Location = New System.Drawing.Point(123, 25)
        Me.Guna2VSeparator1.Name = "Guna2VSeparator1"
        Me.Guna2VSeparator1.Size = New System.Drawing.Size(10, 22)
        Me.Guna2VSeparator1.TabIndex = 748
        Me.TB_SerachStrategy.BackColor = System.Drawing.Color.Transparent
        Me.TB_SerachStrategy.BorderColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SerachStrategy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_SerachStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_SerachStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_SerachStrategy.DefaultText = ""
        Me.TB_SerachStrategy.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_SerachStrategy.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_SerachStrategy.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SerachStrategy.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SerachStrategy.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SerachStrategy.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SerachStrategy.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SerachStrategy.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SerachStrategy.ForeColor = System.Drawing.Color.White
        Me.TB_SerachStrategy.HideSelection = False
        Me.TB_SerachStrategy.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SerachStrategy.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SerachStrategy.IconLeft = CType(resources.GetObject("TB_SerachStrategy.IconLeft"), System.Drawing.Image)
        Me.TB_SerachStrategy.IconLeftCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachStrategy.IconRightCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachStrategy.Location = New System.Drawing.Point(13, 19)
        Me.TB_SerachStrategy.Name = "TB_SerachStrategy"
        Me.TB_SerachStrategy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SerachStrategy.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.TB_SerachStrategy.PlaceholderText = "搜索關鍵字"
        Me.TB_SerachStrategy.SelectedText = ""
        Me.TB_SerachStrategy.ShadowDecoration.Depth = 25
        Me.TB_SerachStrategy.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 2, 4, 4)
        Me.TB_SerachStrategy.Size = New System.Drawing.Size(382, 32)
        Me.TB_SerachStrategy.TabIndex = 746
        Me.TB_SerachStrategy.TextOffset = New System.Drawing.Point(99, 0)
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Title, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Title, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.IsSelectionEnabled = False
        Me.Lab_Title.Location = New System.Drawing.Point(66, 34)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(129, 28)
        Me.Lab_Title.TabIndex = 0
        Me.Lab_Title.Text = "策略訂閱平台"
        Me.Guna2Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Panel6.Controls.Add(Me.Btn_Version)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel6, Guna.UI2.AnimatorNS.DecorationType.None)

    End Sub


End Class
