Partial Class CTBackup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_Title = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.DataGridView_Backup = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn_ReBackup = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.DataGridView_Backup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderRadius = 12
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.DataGridView_Backup)
        Me.Guna2Panel1.Controls.Add(Me.Btn_ReBackup)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Cancel)
        Me.Guna2Panel1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(367, 460)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Lab_Title
        '
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.Location = New System.Drawing.Point(20, 16)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(200, 22)
        Me.Lab_Title.TabIndex = 0
        Me.Lab_Title.Text = "設定檔備份"
        '
        'DataGridView_Backup
        '
        Me.DataGridView_Backup.AllowUserToAddRows = False
        Me.DataGridView_Backup.AllowUserToDeleteRows = False
        Me.DataGridView_Backup.AutoGenerateColumns = False
        Me.DataGridView_Backup.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Backup.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Backup.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Backup.ColumnHeadersHeight = 40
        Me.DataGridView_Backup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Date, Me.Column_Time})
        Me.DataGridView_Backup.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Backup.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Backup.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView_Backup.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.DataGridView_Backup.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Backup.Location = New System.Drawing.Point(20, 52)
        Me.DataGridView_Backup.MultiSelect = False
        Me.DataGridView_Backup.Name = "DataGridView_Backup"
        Me.DataGridView_Backup.ReadOnly = True
        Me.DataGridView_Backup.RowHeadersVisible = False
        Me.DataGridView_Backup.RowTemplate.Height = 26
        Me.DataGridView_Backup.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Backup.Size = New System.Drawing.Size(327, 330)
        Me.DataGridView_Backup.TabIndex = 1
        '
        'Column_Date
        '
        Me.Column_Date.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_Date.DataPropertyName = "日期"
        Me.Column_Date.HeaderText = "日期"
        Me.Column_Date.Name = "Column_Date"
        '
        'Column_Time
        '
        Me.Column_Time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_Time.DataPropertyName = "時間"
        Me.Column_Time.HeaderText = "時間"
        Me.Column_Time.Name = "Column_Time"
        '
        'Btn_ReBackup
        '
        Me.Btn_ReBackup.BorderRadius = 6
        Me.Btn_ReBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ReBackup.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_ReBackup.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup.ForeColor = System.Drawing.Color.White
        Me.Btn_ReBackup.Location = New System.Drawing.Point(53, 402)
        Me.Btn_ReBackup.Name = "Btn_ReBackup"
        Me.Btn_ReBackup.Size = New System.Drawing.Size(121, 38)
        Me.Btn_ReBackup.TabIndex = 2
        Me.Btn_ReBackup.Text = "還原備份"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Cancel.BorderRadius = 6
        Me.Btn_Cancel.BorderThickness = 1
        Me.Btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel.Location = New System.Drawing.Point(196, 402)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel.TabIndex = 3
        Me.Btn_Cancel.Text = "取消"
        '
        'CTBackup
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(367, 460)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTBackup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTBackup"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.DataGridView_Backup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents DataGridView_Backup As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Column_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn_ReBackup As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2Button
End Class
