Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    'NOTE: 下列程序是 Windows Form 設計工具所需的
    'NOTE: 可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelviTix))
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn43.HeaderText = "授權碼"
        Me.DataGridViewTextBoxColumn43.MinimumWidth = 135
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "訂閱方案"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridViewTextBoxColumn44.HeaderText = "訂閱方案"
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 146
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "開通日"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridViewTextBoxColumn45.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn45.HeaderText = "開通日"
        Me.DataGridViewTextBoxColumn45.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "到期日"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridViewTextBoxColumn46.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn46.HeaderText = "到期日"
        Me.DataGridViewTextBoxColumn46.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "版本"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridViewTextBoxColumn47.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn47.HeaderText = "版本"
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "PortID"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewTextBoxColumn48.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn48.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "剩餘天數"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn61.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn61.HeaderText = "剩餘"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "即將到期"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn60.HeaderText = "即將到期"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "會期狀態"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn49.HeaderText = "會期狀態"
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewImageColumn7
        '
        Me.DataGridViewImageColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn7.DataPropertyName = "會期狀態Img"
        Me.DataGridViewImageColumn7.HeaderText = "會期狀態"
        Me.DataGridViewImageColumn7.MinimumWidth = 90
        Me.DataGridViewImageColumn7.Name = "DataGridViewImageColumn7"
        Me.DataGridViewImageColumn7.ReadOnly = True
        Me.DataGridViewImageColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn7.Width = 90
        '
        'Column55
        '
        Me.Column55.DataPropertyName = "連線狀態"
        Me.Column55.HeaderText = "連線狀態"
        Me.Column55.Name = "Column55"
        Me.Column55.ReadOnly = True
        Me.Column55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column55.Visible = False
        '
        'Column56
        '
        Me.Column56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column56.DataPropertyName = "連線狀態Img"
        Me.Column56.HeaderText = "連線狀態"
        Me.Column56.MinimumWidth = 90
        Me.Column56.Name = "Column56"
        Me.Column56.ReadOnly = True
        Me.Column56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column56.Width = 90
        '
        'Column57
        '
        Me.Column57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column57.DataPropertyName = "編輯"
        Me.Column57.HeaderText = "編輯"
        Me.Column57.MinimumWidth = 50
        Me.Column57.Name = "Column57"
        Me.Column57.ReadOnly = True
        Me.Column57.Width = 50
        '
        'Column59
        '
        Me.Column59.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column59.DataPropertyName = "複製"
        Me.Column59.HeaderText = "複製"
        Me.Column59.MinimumWidth = 50
        Me.Column59.Name = "Column59"
        Me.Column59.ReadOnly = True
        Me.Column59.Width = 50
        '
        'Column58
        '
        Me.Column58.DataPropertyName = "DateCode"
        Me.Column58.HeaderText = "DateCode"
        Me.Column58.Name = "Column58"
        Me.Column58.ReadOnly = True
        Me.Column58.Visible = False
        '
        'WelviTix
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1920, 1080)
        Me.Controls.Add(Me.PnAccountHome)
        Me.Controls.Add(Me.Guna2Panel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.Guna2Transition2.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WelviTix"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CT策略訂閱平台Broker"
        Me.Guna2Panel7.ResumeLayout(False)
        Me.Page_Setup.ResumeLayout(False)
        Me.Page_Setup.PerformLayout()
        Me.Guna2Panel_Setup.ResumeLayout(False)
        Me.Guna2Panel_Setup.PerformLayout()
        Me.FlowLayoutPanel_Setup.ResumeLayout(False)
        Me.Guna2Panel16.ResumeLayout(False)
        Me.Guna2Panel17.ResumeLayout(False)
        Me.Guna2Panel18.ResumeLayout(False)
        Me.Guna2Panel23.ResumeLayout(False)
        Me.Guna2Panel24.ResumeLayout(False)
        Me.Guna2Panel25.ResumeLayout(False)
        Me.Guna2Panel20.ResumeLayout(False)
        Me.Guna2Panel21.ResumeLayout(False)
        Me.Guna2Panel22.ResumeLayout(False)
        Me.Guna2Panel26.ResumeLayout(False)
        Me.Guna2Panel31.ResumeLayout(False)
        Me.Guna2Panel37.ResumeLayout(False)
        Me.Guna2Panel39.ResumeLayout(False)
        Me.Guna2Panel40.ResumeLayout(False)
        Me.Guna2Panel41.ResumeLayout(False)
        Me.Guna2Panel48.ResumeLayout(False)
        Me.Guna2Panel49.ResumeLayout(False)
        Me.Guna2Panel50.ResumeLayout(False)
        Me.Guna2Panel42.ResumeLayout(False)
        Me.pn_Weights.ResumeLayout(False)
        Me.pn_Weights.PerformLayout()
        Me.Guna2Panel43.ResumeLayout(False)
        Me.Guna2Panel44.ResumeLayout(False)
        Me.Guna2Panel54.ResumeLayout(False)
        Me.Guna2Panel55.ResumeLayout(False)
        Me.Guna2Panel55.PerformLayout()
        Me.Guna2Panel56.ResumeLayout(False)
        Me.Guna2Panel57.ResumeLayout(False)
        Me.Guna2Panel45.ResumeLayout(False)
        Me.Guna2Panel51.ResumeLayout(False)
        Me.Guna2Panel51.PerformLayout()
        Me.Guna2Panel46.ResumeLayout(False)
        Me.Guna2Panel47.ResumeLayout(False)
        Me.Page_Logs.ResumeLayout(False)
        Me.Page_Logs.PerformLayout()
        Me.Guna2GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView_Logs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Page_Orders_Signal.ResumeLayout(False)
        Me.Page_Orders_Signal.PerformLayout()
        Me.Page_Version.ResumeLayout(False)
        Me.Page_Version.PerformLayout()
        Me.Page_GroupST.ResumeLayout(False)
        Me.Page_GroupST.PerformLayout()
        Me.Tab_Group.ResumeLayout(False)
        Me.TabPage_GP1.ResumeLayout(False)
        Me.Guna2GroupBox3.ResumeLayout(False)
        Me.Guna2GroupBox3.PerformLayout()
        Me.Guna2Panel10.ResumeLayout(False)
        Me.TabPage_GP2.ResumeLayout(False)
        Me.TabPage_GP2.PerformLayout()
        Me.pnGroup_Fill.ResumeLayout(False)
        Me.Guna2GroupBox_GroupList.ResumeLayout(False)
        Me.Guna2GroupBox_GroupList.PerformLayout()
        CType(Me.DataGridView_Group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnGroup_Top.ResumeLayout(False)
        Me.pnGroup_Group.ResumeLayout(False)
        Me.FlowLayoutPanel_Group.ResumeLayout(False)
        Me.Guna2Panel38.ResumeLayout(False)
        Me.Guna2Panel19.ResumeLayout(False)
        Me.pnGroup_Symb.ResumeLayout(False)
        Me.Guna2Panel4.ResumeLayout(False)
        Me.Guna2Panel3.ResumeLayout(False)
        Me.Page_Orders_System.ResumeLayout(False)
        Me.Page_Orders_System.PerformLayout()
        Me.PnAccountHome.ResumeLayout(False)
        Me.Tab_Home.ResumeLayout(False)
        Me.Page_Monitor.ResumeLayout(False)
        Me.Page_Monitor.PerformLayout()
        Me.pnMonitor_Body.ResumeLayout(False)
        Me.Guna2Panel14.ResumeLayout(False)
        Me.pnChart2.ResumeLayout(False)
        Me.TabControl_Chart2.ResumeLayout(False)
        Me.Chart2.ResumeLayout(False)
        Me.Guna2Panel_Chart2List.ResumeLayout(False)
        CType(Me.DataGridView_Monitor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Monitor_Strategy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel30.ResumeLayout(False)
        Me.Guna2Panel29.ResumeLayout(False)
        Me.pnBtnChart2.ResumeLayout(False)
        Me.Chart2_Empty.ResumeLayout(False)
        Me.Guna2Panel15.ResumeLayout(False)
        Me.Guna2Panel27.ResumeLayout(False)
        Me.TabControl_MonitorTable.ResumeLayout(False)
        Me.Table1.ResumeLayout(False)
        Me.Guna2Panel_MonitorList.ResumeLayout(False)
        CType(Me.DataGridView_Monitor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel34.ResumeLayout(False)
        Me.pnBtnMonitor1.ResumeLayout(False)
        Me.Table1_Empty.ResumeLayout(False)
        Me.Guna2Panel35.ResumeLayout(False)
        Me.Guna2Panel12.ResumeLayout(False)
        Me.Guna2Panel13.ResumeLayout(False)
        Me.pnChart1.ResumeLayout(False)
        Me.TabControl_Chart1.ResumeLayout(False)
        Me.Chart1.ResumeLayout(False)
        Me.Guna2Panel28.ResumeLayout(False)
        Me.pnBtnChart1.ResumeLayout(False)
        Me.Chart1_Empty.ResumeLayout(False)
        Me.Guna2Panel32.ResumeLayout(False)
        Me.Page_Account.ResumeLayout(False)
        Me.Page_Account.PerformLayout()
        Me.TabControl_Account.ResumeLayout(False)
        Me.帳戶空白.ResumeLayout(False)
        Me.Guna2Panel8.ResumeLayout(False)
        Me.帳戶監控.ResumeLayout(False)
        Me.Guna2Panel9.ResumeLayout(False)
        Me.Page_ListST.ResumeLayout(False)
        Me.Page_ListST.PerformLayout()
        Me.Guna2GroupBox_StratetyList.ResumeLayout(False)
        Me.Guna2GroupBox_StratetyList.PerformLayout()
        CType(Me.DataGridView_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Page_Client.ResumeLayout(False)
        Me.Page_Client.PerformLayout()
        Me.Guna2GroupBox_Client.ResumeLayout(False)
        Me.Guna2GroupBox_Client.PerformLayout()
        Me.pnClientSort.ResumeLayout(False)
        CType(Me.DataGridView_Client, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Client, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel_Client.ResumeLayout(False)
        Me.Guna2Panel11.ResumeLayout(False)
        Me.Guna2Panel52.ResumeLayout(False)
        Me.Guna2Panel33.ResumeLayout(False)
        Me.Guna2Panel36.ResumeLayout(False)
        Me.Guna2Panel53.ResumeLayout(False)
        Me.Guna2Panel2.ResumeLayout(False)
        Me.Guna2Panel6.ResumeLayout(False)
        Me.pnLogo.ResumeLayout(False)
        Me.pnLogo.PerformLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnDashboard.ResumeLayout(False)
        Me.pnDashboard.PerformLayout()
        Me.pnStrategy.ResumeLayout(False)
        Me.pnStrategy.PerformLayout()
        Me.pnOrders.ResumeLayout(False)
        Me.pnOrders.PerformLayout()
        Me.Guna2Panel5.ResumeLayout(False)
        Me.Guna2Panel5.PerformLayout()
        Me.pnMenu.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log_Filter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
