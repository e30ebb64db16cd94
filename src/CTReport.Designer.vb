Partial Class CTReport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_GroupName = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Days = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Sum_PF = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Sum_OnTable = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Sum_Ranking = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.ImgBtn_Close = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2VScrollBar_Report = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.DataGridView_Report = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.DataGridView_Report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Lab_GroupName)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Days)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Sum_PF)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Sum_OnTable)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Sum_Ranking)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.CustomBorderThickness = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1200, 92)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Lab_GroupName
        '
        Me.Lab_GroupName.AutoSize = False
        Me.Lab_GroupName.BackColor = System.Drawing.Color.Transparent
        Me.Lab_GroupName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_GroupName.ForeColor = System.Drawing.Color.White
        Me.Lab_GroupName.IsSelectionEnabled = False
        Me.Lab_GroupName.Location = New System.Drawing.Point(20, 10)
        Me.Lab_GroupName.Name = "Lab_GroupName"
        Me.Lab_GroupName.Size = New System.Drawing.Size(400, 30)
        Me.Lab_GroupName.TabIndex = 1
        Me.Lab_GroupName.Text = "群組"
        '
        'Lab_Days
        '
        Me.Lab_Days.AutoSize = False
        Me.Lab_Days.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Days.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Days.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Days.IsSelectionEnabled = False
        Me.Lab_Days.Location = New System.Drawing.Point(20, 56)
        Me.Lab_Days.Name = "Lab_Days"
        Me.Lab_Days.Size = New System.Drawing.Size(160, 24)
        Me.Lab_Days.TabIndex = 2
        Me.Lab_Days.Text = "天數 : "
        '
        'Lab_Sum_PF
        '
        Me.Lab_Sum_PF.AutoSize = False
        Me.Lab_Sum_PF.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Sum_PF.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Sum_PF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Sum_PF.IsSelectionEnabled = False
        Me.Lab_Sum_PF.Location = New System.Drawing.Point(190, 56)
        Me.Lab_Sum_PF.Name = "Lab_Sum_PF"
        Me.Lab_Sum_PF.Size = New System.Drawing.Size(230, 24)
        Me.Lab_Sum_PF.TabIndex = 3
        Me.Lab_Sum_PF.Text = "原績效合計 : "
        '
        'Lab_Sum_OnTable
        '
        Me.Lab_Sum_OnTable.AutoSize = False
        Me.Lab_Sum_OnTable.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Sum_OnTable.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Sum_OnTable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Sum_OnTable.IsSelectionEnabled = False
        Me.Lab_Sum_OnTable.Location = New System.Drawing.Point(430, 56)
        Me.Lab_Sum_OnTable.Name = "Lab_Sum_OnTable"
        Me.Lab_Sum_OnTable.Size = New System.Drawing.Size(230, 24)
        Me.Lab_Sum_OnTable.TabIndex = 4
        Me.Lab_Sum_OnTable.Text = "上架績效合計 : "
        '
        'Lab_Sum_Ranking
        '
        Me.Lab_Sum_Ranking.AutoSize = False
        Me.Lab_Sum_Ranking.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Sum_Ranking.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Sum_Ranking.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Sum_Ranking.IsSelectionEnabled = False
        Me.Lab_Sum_Ranking.Location = New System.Drawing.Point(670, 56)
        Me.Lab_Sum_Ranking.Name = "Lab_Sum_Ranking"
        Me.Lab_Sum_Ranking.Size = New System.Drawing.Size(230, 24)
        Me.Lab_Sum_Ranking.TabIndex = 5
        Me.Lab_Sum_Ranking.Text = "名次績效合計 : "
        '
        'ImgBtn_Close
        '
        Me.ImgBtn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Close.Image = Global.OblaVik.My.Resources.Resources.multiply_white_24px
        Me.ImgBtn_Close.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImgBtn_Close.Location = New System.Drawing.Point(1156, 8)
        Me.ImgBtn_Close.Name = "ImgBtn_Close"
        Me.ImgBtn_Close.Size = New System.Drawing.Size(32, 32)
        Me.ImgBtn_Close.TabIndex = 6
        '
        'Guna2VScrollBar_Report
        '
        Me.Guna2VScrollBar_Report.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar_Report.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2VScrollBar_Report.BorderRadius = 9
        Me.Guna2VScrollBar_Report.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Report.HighlightOnWheel = True
        Me.Guna2VScrollBar_Report.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2VScrollBar_Report.InUpdate = False
        Me.Guna2VScrollBar_Report.LargeChange = 10
        Me.Guna2VScrollBar_Report.Location = New System.Drawing.Point(1180, 132)
        Me.Guna2VScrollBar_Report.Name = "Guna2VScrollBar_Report"
        Me.Guna2VScrollBar_Report.ScrollbarSize = 18
        Me.Guna2VScrollBar_Report.Size = New System.Drawing.Size(18, 626)
        Me.Guna2VScrollBar_Report.TabIndex = 7
        Me.Guna2VScrollBar_Report.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2VScrollBar_Report.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        '
        'DataGridView_Report
        '
        Me.DataGridView_Report.AllowUserToAddRows = False
        Me.DataGridView_Report.AllowUserToDeleteRows = False
        Me.DataGridView_Report.AllowUserToResizeRows = False
        Me.DataGridView_Report.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Report.AutoGenerateColumns = False
        Me.DataGridView_Report.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Report.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Report.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Report.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Report.ColumnHeadersHeight = 40
        Me.DataGridView_Report.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_Report.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_Report.EnableHeadersVisualStyles = False
        Me.DataGridView_Report.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Report.Location = New System.Drawing.Point(2, 92)
        Me.DataGridView_Report.Name = "DataGridView_Report"
        Me.DataGridView_Report.ReadOnly = True
        Me.DataGridView_Report.RowHeadersVisible = False
        Me.DataGridView_Report.RowTemplate.Height = 36
        Me.DataGridView_Report.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Report.Size = New System.Drawing.Size(1196, 666)
        Me.DataGridView_Report.TabIndex = 8
        Me.DataGridView_Report.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_Report.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_Report.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Report.ThemeStyle.ReadOnly = True
        Me.DataGridView_Report.ThemeStyle.RowsStyle.Height = 36
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "日期"
        DataGridViewCellStyle3.Format = "yyyy/MM/dd"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column1.HeaderText = "日期"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "原績效"
        Me.Column2.HeaderText = "原績效"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "上架績效"
        Me.Column3.HeaderText = "上架績效"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "名次績效"
        Me.Column4.HeaderText = "名次績效"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'CTReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.Guna2VScrollBar_Report)
        Me.Controls.Add(Me.DataGridView_Report)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTReport"
        Me.Guna2Panel1.ResumeLayout(False)
        CType(Me.DataGridView_Report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_GroupName As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Days As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Sum_PF As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Sum_OnTable As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Sum_Ranking As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2VScrollBar_Report As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents DataGridView_Report As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
