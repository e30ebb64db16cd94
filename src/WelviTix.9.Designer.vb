Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Me.Btn_Client_ConnectStatus.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_ConnectStatus.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_ConnectStatus.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_ConnectStatus.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ConnectStatus.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ConnectStatus.Location = New System.Drawing.Point(597, 0)
        Me.Btn_Client_ConnectStatus.Name = "Btn_Client_ConnectStatus"
        Me.Btn_Client_ConnectStatus.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_ConnectStatus.Size = New System.Drawing.Size(79, 44)
        Me.Btn_Client_ConnectStatus.TabIndex = 751
        Me.Btn_Client_ConnectStatus.Text = "連線狀態"
        Me.Btn_Client_ConnectStatus.UseTransparentBackground = True
        Me.Btn_Client_Status.AutoRoundedCorners = True
        Me.Btn_Client_Status.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Status.BorderRadius = 21
        Me.Btn_Client_Status.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Status.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Status.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Status, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Status, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Status.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Status.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Status.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Status.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Status.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Status.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Status.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Status.Location = New System.Drawing.Point(518, 0)
        Me.Btn_Client_Status.Name = "Btn_Client_Status"
        Me.Btn_Client_Status.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Status.Size = New System.Drawing.Size(79, 44)
        Me.Btn_Client_Status.TabIndex = 750
        Me.Btn_Client_Status.Text = "會期狀態"
        Me.Btn_Client_Status.UseTransparentBackground = True
        Me.Btn_Client_Duedays.AutoRoundedCorners = True
        Me.Btn_Client_Duedays.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Duedays.BorderRadius = 21
        Me.Btn_Client_Duedays.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Duedays.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Duedays.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Duedays.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Duedays, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Duedays, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Duedays.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Duedays.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Duedays.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Duedays.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Duedays.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Duedays.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Duedays.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Duedays.Location = New System.Drawing.Point(442, 0)
        Me.Btn_Client_Duedays.Name = "Btn_Client_Duedays"
        Me.Btn_Client_Duedays.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Duedays.Size = New System.Drawing.Size(76, 44)
        Me.Btn_Client_Duedays.TabIndex = 749
        Me.Btn_Client_Duedays.Text = "剩餘天數"
        Me.Btn_Client_Duedays.UseTransparentBackground = True
        Me.Btn_Client_StopDay.AutoRoundedCorners = True
        Me.Btn_Client_StopDay.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_StopDay.BorderRadius = 21
        Me.Btn_Client_StopDay.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StopDay.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_StopDay.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_StopDay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_StopDay, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_StopDay, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_StopDay.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_StopDay.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StopDay.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_StopDay.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_StopDay.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StopDay.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_StopDay.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_StopDay.Location = New System.Drawing.Point(375, 0)
        Me.Btn_Client_StopDay.Name = "Btn_Client_StopDay"
        Me.Btn_Client_StopDay.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StopDay.Size = New System.Drawing.Size(67, 44)
        Me.Btn_Client_StopDay.TabIndex = 748
        Me.Btn_Client_StopDay.Text = "到期日"
        Me.Btn_Client_StopDay.UseTransparentBackground = True
        Me.Btn_Client_StartDay.AutoRoundedCorners = True
        Me.Btn_Client_StartDay.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_StartDay.BorderRadius = 21
        Me.Btn_Client_StartDay.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StartDay.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_StartDay.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_StartDay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_StartDay, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_StartDay, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_StartDay.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_StartDay.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StartDay.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_StartDay.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_StartDay.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StartDay.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_StartDay.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_StartDay.Location = New System.Drawing.Point(308, 0)
        Me.Btn_Client_StartDay.Name = "Btn_Client_StartDay"
        Me.Btn_Client_StartDay.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_StartDay.Size = New System.Drawing.Size(67, 44)
        Me.Btn_Client_StartDay.TabIndex = 747
        Me.Btn_Client_StartDay.Text = "開通日"
        Me.Btn_Client_StartDay.UseTransparentBackground = True
        Me.Btn_Client_Sub.AutoRoundedCorners = True
        Me.Btn_Client_Sub.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Sub.BorderRadius = 21
        Me.Btn_Client_Sub.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Sub.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Sub.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Sub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Sub, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Sub, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Sub.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Sub.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Sub.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Sub.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Sub.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Sub.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Sub.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Sub.Location = New System.Drawing.Point(232, 0)
        Me.Btn_Client_Sub.Name = "Btn_Client_Sub"
        Me.Btn_Client_Sub.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Sub.Size = New System.Drawing.Size(76, 44)
        Me.Btn_Client_Sub.TabIndex = 746
        Me.Btn_Client_Sub.Text = "訂閱方案"
        Me.Btn_Client_Sub.UseTransparentBackground = True
        Me.Btn_Client_Mail.AutoRoundedCorners = True
        Me.Btn_Client_Mail.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Mail.BorderRadius = 21
        Me.Btn_Client_Mail.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Mail.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Mail.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Mail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Mail, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Mail, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Mail.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Mail.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Mail.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Mail.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Mail.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Mail.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Mail.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Mail.Location = New System.Drawing.Point(174, 0)
        Me.Btn_Client_Mail.Name = "Btn_Client_Mail"
        Me.Btn_Client_Mail.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Mail.Size = New System.Drawing.Size(58, 44)
        Me.Btn_Client_Mail.TabIndex = 745
        Me.Btn_Client_Mail.Text = "信箱"
        Me.Btn_Client_Mail.UseTransparentBackground = True
        Me.Btn_Client_Phone.AutoRoundedCorners = True
        Me.Btn_Client_Phone.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Phone.BorderRadius = 21
        Me.Btn_Client_Phone.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Phone.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Phone.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Phone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Phone, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Phone, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Phone.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Phone.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Phone.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Phone.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Phone.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Phone.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Phone.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Phone.Location = New System.Drawing.Point(116, 0)
        Me.Btn_Client_Phone.Name = "Btn_Client_Phone"
        Me.Btn_Client_Phone.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Phone.Size = New System.Drawing.Size(58, 44)
        Me.Btn_Client_Phone.TabIndex = 744
        Me.Btn_Client_Phone.Text = "電話"
        Me.Btn_Client_Phone.UseTransparentBackground = True
        Me.Btn_Client_Name.AutoRoundedCorners = True
        Me.Btn_Client_Name.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Name.BorderRadius = 21
        Me.Btn_Client_Name.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Name.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Name.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Name, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Name, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Name.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Name.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Name.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Name.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Name.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Name.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Name.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Name.Location = New System.Drawing.Point(58, 0)
        Me.Btn_Client_Name.Name = "Btn_Client_Name"
        Me.Btn_Client_Name.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Name.Size = New System.Drawing.Size(58, 44)
        Me.Btn_Client_Name.TabIndex = 743
        Me.Btn_Client_Name.Text = "姓名"
        Me.Btn_Client_Name.UseTransparentBackground = True
        Me.Btn_Client_Account.AutoRoundedCorners = True
        Me.Btn_Client_Account.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Account.BorderRadius = 21
        Me.Btn_Client_Account.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Account.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Account.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Account.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Account.Dock = System.Windows.Forms.DockStyle.Left
        Me.Btn_Client_Account.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Account.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Client_Account.ForeColor = System.Drawing.Color.White
        Me.Btn_Client_Account.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Account.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!)
        Me.Btn_Client_Account.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Account.Location = New System.Drawing.Point(0, 0)
        Me.Btn_Client_Account.Name = "Btn_Client_Account"
        Me.Btn_Client_Account.PressedColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Client_Account.Size = New System.Drawing.Size(58, 44)
        Me.Btn_Client_Account.TabIndex = 742
        Me.Btn_Client_Account.Text = "帳號"
        Me.Btn_Client_Account.UseTransparentBackground = True
        Me.Guna2HScrollBar_Clinet.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_Clinet.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_Clinet, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HScrollBar_Clinet, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_Clinet.FillColor = System.Drawing.Color.Transparent
        Me.Guna2HScrollBar_Clinet.HighlightOnWheel = True
        Me.Guna2HScrollBar_Clinet.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HScrollBar_Clinet.InUpdate = False
        Me.Guna2HScrollBar_Clinet.LargeChange = 10
        Me.Guna2HScrollBar_Clinet.Location = New System.Drawing.Point(3, 651)
        Me.Guna2HScrollBar_Clinet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2HScrollBar_Clinet.Name = "Guna2HScrollBar_Clinet"
        Me.Guna2HScrollBar_Clinet.ScrollbarSize = 18
        Me.Guna2HScrollBar_Clinet.Size = New System.Drawing.Size(1567, 18)
        Me.Guna2HScrollBar_Clinet.TabIndex = 14
        Me.Guna2HScrollBar_Clinet.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HScrollBar_Clinet.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Light
        Me.Guna2VScrollBar_Client.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Client.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Client.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Client.HighlightOnWheel = True
        Me.Guna2VScrollBar_Client.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Client.InUpdate = False
        Me.Guna2VScrollBar_Client.LargeChange = 10
        Me.Guna2VScrollBar_Client.Location = New System.Drawing.Point(1569, 104)
        Me.Guna2VScrollBar_Client.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Guna2VScrollBar_Client.Name = "Guna2VScrollBar_Client"
        Me.Guna2VScrollBar_Client.ScrollbarSize = 17
        Me.Guna2VScrollBar_Client.Size = New System.Drawing.Size(17, 540)
        Me.Guna2VScrollBar_Client.TabIndex = 13
        Me.Guna2VScrollBar_Client.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Client.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Light
        Me.Guna2VScrollBar_Client.Value = 50
        Me.DataGridView_Client.AllowUserToAddRows = False
        Me.DataGridView_Client.AllowUserToDeleteRows = False
        Me.DataGridView_Client.AllowUserToResizeRows = False
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        Me.DataGridView_Client.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridView_Client.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Client.AutoGenerateColumns = False
        Me.DataGridView_Client.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Client.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView_Client.ColumnHeadersHeight = 40
        Me.DataGridView_Client.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn3, Me.DataGridViewTextBoxColumn39, Me.Column61, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn49, Me.DataGridViewImageColumn7, Me.Column55, Me.Column56, Me.Column57, Me.Column59, Me.Column58})
        Me.DataGridView_Client.DataSource = Me.BindingSource_Client
        Me.Guna2Transition2.SetDecoration(Me.DataGridView_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Client.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView_Client.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Client.Location = New System.Drawing.Point(0, 70)
        Me.DataGridView_Client.Name = "DataGridView_Client"
        Me.DataGridView_Client.ReadOnly = True
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Client.RowHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView_Client.RowHeadersVisible = False
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_Client.RowsDefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridView_Client.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Client.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Client.RowTemplate.Height = 36
        Me.DataGridView_Client.Size = New System.Drawing.Size(1591, 596)
        Me.DataGridView_Client.TabIndex = 0
        Me.DataGridView_Client.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_Client.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Client.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Client.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Client.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Client.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Client.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Client.ThemeStyle.ReadOnly = True
        Me.DataGridView_Client.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Client.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DataGridView_Client.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.RowsStyle.Height = 36
        Me.DataGridView_Client.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_Client.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        Me.Lab_Client_SelectQty.AutoSize = True
        Me.Lab_Client_SelectQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Lab_Client_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Client_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Client_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Client_SelectQty.ForeColor = System.Drawing.Color.White
        Me.Lab_Client_SelectQty.Location = New System.Drawing.Point(14, 29)
        Me.Lab_Client_SelectQty.Name = "Lab_Client_SelectQty"
        Me.Lab_Client_SelectQty.Size = New System.Drawing.Size(34, 17)
        Me.Lab_Client_SelectQty.TabIndex = 10
        Me.Lab_Client_SelectQty.Text = "選取"
        Me.Btn_Client_Online.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_Online.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Online.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Online.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Online.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Online, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Online, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Online.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Online.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Online.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_Online.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Online.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Online.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Online.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_Online.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_Online.Location = New System.Drawing.Point(121, 220)
        Me.Btn_Client_Online.Name = "Btn_Client_Online"
        Me.Btn_Client_Online.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Online.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Client_Online.TabIndex = 834
        Me.Btn_Client_Online.Text = "在線"
        Me.pnClientFlag.AutoRoundedCorners = True
        Me.pnClientFlag.BackColor = System.Drawing.Color.Transparent
        Me.pnClientFlag.BorderRadius = 2
        Me.Guna2Transition2.SetDecoration(Me.pnClientFlag, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.pnClientFlag, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnClientFlag.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnClientFlag.Location = New System.Drawing.Point(64, 258)
        Me.pnClientFlag.Name = "pnClientFlag"
        Me.pnClientFlag.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnClientFlag.ShadowDecoration.Depth = 14
        Me.pnClientFlag.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.pnClientFlag.Size = New System.Drawing.Size(16, 6)
        Me.pnClientFlag.TabIndex = 833
        Me.Btn_Client_ComingSoon.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_ComingSoon.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ComingSoon.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ComingSoon.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ComingSoon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_ComingSoon, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_ComingSoon, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_ComingSoon.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ComingSoon.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ComingSoon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_ComingSoon.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ComingSoon.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ComingSoon.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ComingSoon.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_ComingSoon.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_ComingSoon.Location = New System.Drawing.Point(487, 222)
        Me.Btn_Client_ComingSoon.Name = "Btn_Client_ComingSoon"
        Me.Btn_Client_ComingSoon.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ComingSoon.Size = New System.Drawing.Size(100, 38)
        Me.Btn_Client_ComingSoon.TabIndex = 832
        Me.Btn_Client_ComingSoon.Text = "即將到期"
        Me.Btn_Client_TimeOut.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_TimeOut.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeOut.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeOut.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_TimeOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_TimeOut, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_TimeOut, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_TimeOut.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeOut.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_TimeOut.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeOut.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_TimeOut.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_TimeOut.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_TimeOut.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_TimeOut.Location = New System.Drawing.Point(395, 220)
        Me.Btn_Client_TimeOut.Name = "Btn_Client_TimeOut"
        Me.Btn_Client_TimeOut.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_TimeOut.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Client_TimeOut.TabIndex = 831
        Me.Btn_Client_TimeOut.Text = "已到期"
        Me.Btn_Client_Offline.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_Offline.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Offline.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Offline.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Offline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_Offline, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_Offline, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_Offline.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Offline.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Offline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_Offline.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Offline.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_Offline.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_Offline.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_Offline.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_Offline.Location = New System.Drawing.Point(212, 220)
        Me.Btn_Client_Offline.Name = "Btn_Client_Offline"
        Me.Btn_Client_Offline.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_Offline.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Client_Offline.TabIndex = 830
        Me.Btn_Client_Offline.Text = "離線"
        Me.Btn_Client_ALL.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ALL.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Client_ALL.Checked = True
        Me.Btn_Client_ALL.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ALL.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ALL.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Client_ALL, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Client_ALL, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Client_ALL.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ALL.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ALL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Client_ALL.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ALL.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Client_ALL.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Btn_Client_ALL.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Client_ALL.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Client_ALL.Location = New System.Drawing.Point(30, 220)
        Me.Btn_Client_ALL.Name = "Btn_Client_ALL"
        Me.Btn_Client_ALL.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Client_ALL.Size = New System.Drawing.Size(86, 38)
        Me.Btn_Client_ALL.TabIndex = 829
        Me.Btn_Client_ALL.Text = "全部"
        Me.Btn_Client_ALL.UseTransparentBackground = True
        Me.FlowLayoutPanel_Client.Controls.Add(Me.Guna2Panel11)
        Me.FlowLayoutPanel_Client.Controls.Add(Me.Guna2Panel52)
        Me.FlowLayoutPanel_Client.Controls.Add(Me.Guna2Panel33)
        Me.FlowLayoutPanel_Client.Controls.Add(Me.Guna2Panel36)
        Me.FlowLayoutPanel_Client.Controls.Add(Me.Guna2Panel53)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Client.Location = New System.Drawing.Point(30, 86)
        Me.FlowLayoutPanel_Client.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.FlowLayoutPanel_Client.Name = "FlowLayoutPanel_Client"
        Me.FlowLayoutPanel_Client.Size = New System.Drawing.Size(1610, 134)
        Me.FlowLayoutPanel_Client.TabIndex = 740
        Me.Guna2Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel11.BackgroundImage = CType(resources.GetObject("Guna2Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel11.BorderRadius = 9
        Me.Guna2Panel11.Controls.Add(Me.ProgressBar_ValidQty)
        Me.Guna2Panel11.Controls.Add(Me.Guna2VSeparator2)
        Me.Guna2Panel11.Controls.Add(Me.TB_ValidQty)
        Me.Guna2Panel11.Controls.Add(Me.Lab_ValidQty)
        Me.Guna2Panel11.Controls.Add(Me.Guna2HtmlLabel100)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel11.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel11.Location = New System.Drawing.Point(4, 6)
        Me.Guna2Panel11.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Guna2Panel11.Name = "Guna2Panel11"
        Me.Guna2Panel11.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel11.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel11.Size = New System.Drawing.Size(312, 121)
        Me.Guna2Panel11.TabIndex = 824
        Me.Guna2Transition2.SetDecoration(Me.ProgressBar_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_ValidQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.ProgressBar_ValidQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressBar_ValidQty.ForeColor = System.Drawing.Color.White
        Me.ProgressBar_ValidQty.Location = New System.Drawing.Point(195, 18)
        Me.ProgressBar_ValidQty.Minimum = 0
        Me.ProgressBar_ValidQty.Name = "ProgressBar_ValidQty"
        Me.ProgressBar_ValidQty.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ProgressBar_ValidQty.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ProgressBar_ValidQty.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.ProgressBar_ValidQty.Size = New System.Drawing.Size(82, 82)
        Me.ProgressBar_ValidQty.TabIndex = 753
        Me.ProgressBar_ValidQty.UseTransparentBackground = True
        Me.ProgressBar_ValidQty.Value = 22
        Me.Guna2VSeparator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2VSeparator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2VSeparator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VSeparator2.FillColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Guna2VSeparator2.FillThickness = 2
        Me.Guna2VSeparator2.Location = New System.Drawing.Point(147, 28)
        Me.Guna2VSeparator2.Name = "Guna2VSeparator2"
        Me.Guna2VSeparator2.Size = New System.Drawing.Size(10, 67)
        Me.Guna2VSeparator2.TabIndex = 752
        Me.TB_ValidQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ValidQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_ValidQty.DefaultText = "有效帳戶  9/30"
        Me.TB_ValidQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_ValidQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_ValidQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ValidQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ValidQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ValidQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ValidQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_ValidQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ValidQty.IconLeftSize = New System.Drawing.Size(18, 18)
        Me.TB_ValidQty.Location = New System.Drawing.Point(10, 91)
        Me.TB_ValidQty.Name = "TB_ValidQty"
        Me.TB_ValidQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ValidQty.PlaceholderText = ""
        Me.TB_ValidQty.ReadOnly = True
        Me.TB_ValidQty.SelectedText = ""
        Me.TB_ValidQty.SelectionStart = 10
        Me.TB_ValidQty.Size = New System.Drawing.Size(131, 20)
        Me.TB_ValidQty.TabIndex = 718
        Me.Lab_ValidQty.AutoSize = False
        Me.Lab_ValidQty.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_ValidQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_ValidQty.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ValidQty.ForeColor = System.Drawing.Color.White
        Me.Lab_ValidQty.Location = New System.Drawing.Point(15, 28)
        Me.Lab_ValidQty.Name = "Lab_ValidQty"
        Me.Lab_ValidQty.Size = New System.Drawing.Size(108, 67)
        Me.Lab_ValidQty.TabIndex = 716
        Me.Lab_ValidQty.Text = "22"
        Me.Lab_ValidQty.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel100.AutoSize = False
        Me.Guna2HtmlLabel100.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel100, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel100, Guna.UI2.AnimatorNS.DecorationType.None)
    End Sub

End Class
