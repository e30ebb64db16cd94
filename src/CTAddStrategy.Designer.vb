Partial Class CTAddStrategy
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
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_Title = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.ImgBtn_Close = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_SelectAll = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Lab_List_SelectQty = New System.Windows.Forms.Label()
        Me.DataGridView_AddList = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Btn_Add_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Add_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Column_Select = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_Strategy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Symb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.DataGridView_AddList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Btn_SelectAll)
        Me.Guna2Panel1.Controls.Add(Me.Lab_List_SelectQty)
        Me.Guna2Panel1.Controls.Add(Me.DataGridView_AddList)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Add_OK)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Add_Cancel)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(385, 560)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Lab_Title
        '
        Me.Lab_Title.AutoSize = False
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.IsSelectionEnabled = False
        Me.Lab_Title.Location = New System.Drawing.Point(16, 12)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(200, 22)
        Me.Lab_Title.TabIndex = 1
        Me.Lab_Title.Text = "新增策略"
        '
        'ImgBtn_Close
        '
        Me.ImgBtn_Close.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Close.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Close.Image = Global.OblaVik.My.Resources.Resources.multiply_white_24px
        Me.ImgBtn_Close.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgBtn_Close.Location = New System.Drawing.Point(343, 8)
        Me.ImgBtn_Close.Name = "ImgBtn_Close"
        Me.ImgBtn_Close.PressedState.ImageSize = New System.Drawing.Size(14, 14)
        Me.ImgBtn_Close.Size = New System.Drawing.Size(30, 30)
        Me.ImgBtn_Close.TabIndex = 2
        Me.ImgBtn_Close.UseTransparentBackground = True
        '
        'Btn_SelectAll
        '
        Me.Btn_SelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SelectAll.FillColor = System.Drawing.Color.Transparent
        Me.Btn_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_SelectAll.Image = Global.OblaVik.My.Resources.Resources.checkbox_blank_line
        Me.Btn_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_SelectAll.Location = New System.Drawing.Point(10, 44)
        Me.Btn_SelectAll.Name = "Btn_SelectAll"
        Me.Btn_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_SelectAll.Size = New System.Drawing.Size(42, 42)
        Me.Btn_SelectAll.TabIndex = 3
        '
        'Lab_List_SelectQty
        '
        Me.Lab_List_SelectQty.AutoSize = True
        Me.Lab_List_SelectQty.BackColor = System.Drawing.Color.Transparent
        Me.Lab_List_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_List_SelectQty.ForeColor = System.Drawing.Color.White
        Me.Lab_List_SelectQty.Location = New System.Drawing.Point(56, 56)
        Me.Lab_List_SelectQty.Name = "Lab_List_SelectQty"
        Me.Lab_List_SelectQty.TabIndex = 4
        Me.Lab_List_SelectQty.Text = "選取"
        '
        'DataGridView_AddList
        '
        Me.DataGridView_AddList.AllowUserToAddRows = False
        Me.DataGridView_AddList.AllowUserToDeleteRows = False
        Me.DataGridView_AddList.AllowUserToResizeRows = False
        Me.DataGridView_AddList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_AddList.ColumnHeadersHeight = 40
        Me.DataGridView_AddList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Select, Me.Column_Strategy, Me.Column_Symb})
        Me.DataGridView_AddList.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.DefaultCellStyle.ForeColor = System.Drawing.Color.LightGray
        Me.DataGridView_AddList.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_AddList.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_AddList.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_AddList.EnableHeadersVisualStyles = False
        Me.DataGridView_AddList.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_AddList.Location = New System.Drawing.Point(10, 92)
        Me.DataGridView_AddList.MultiSelect = False
        Me.DataGridView_AddList.Name = "DataGridView_AddList"
        Me.DataGridView_AddList.ReadOnly = True
        Me.DataGridView_AddList.RowHeadersVisible = False
        Me.DataGridView_AddList.RowTemplate.Height = 36
        Me.DataGridView_AddList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_AddList.Size = New System.Drawing.Size(365, 400)
        Me.DataGridView_AddList.TabIndex = 5
        Me.DataGridView_AddList.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_AddList.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_AddList.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_AddList.ThemeStyle.ReadOnly = True
        Me.DataGridView_AddList.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_AddList.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.LightGray
        Me.DataGridView_AddList.ThemeStyle.RowsStyle.Height = 36
        Me.DataGridView_AddList.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.DataGridView_AddList.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        '
        'Btn_Add_OK
        '
        Me.Btn_Add_OK.Animated = True
        Me.Btn_Add_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_OK.BorderRadius = 6
        Me.Btn_Add_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Add_OK.Location = New System.Drawing.Point(53, 508)
        Me.Btn_Add_OK.Name = "Btn_Add_OK"
        Me.Btn_Add_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_OK.TabIndex = 6
        Me.Btn_Add_OK.Text = "新增"
        '
        'Btn_Add_Cancel
        '
        Me.Btn_Add_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Add_Cancel.BorderRadius = 6
        Me.Btn_Add_Cancel.BorderThickness = 1
        Me.Btn_Add_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add_Cancel.Location = New System.Drawing.Point(210, 508)
        Me.Btn_Add_Cancel.Name = "Btn_Add_Cancel"
        Me.Btn_Add_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add_Cancel.TabIndex = 7
        Me.Btn_Add_Cancel.Text = "取消"
        '
        'Column_Select
        '
        Me.Column_Select.HeaderText = ""
        Me.Column_Select.Name = "Column_Select"
        Me.Column_Select.ReadOnly = True
        Me.Column_Select.Width = 40
        '
        'Column_Strategy
        '
        Me.Column_Strategy.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_Strategy.HeaderText = "策略"
        Me.Column_Strategy.Name = "Column_Strategy"
        Me.Column_Strategy.ReadOnly = True
        '
        'Column_Symb
        '
        Me.Column_Symb.HeaderText = "商品"
        Me.Column_Symb.Name = "Column_Symb"
        Me.Column_Symb.ReadOnly = True
        Me.Column_Symb.Width = 100
        '
        'CTAddStrategy
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(385, 560)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTAddStrategy"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTAddStrategy"
        CType(Me.DataGridView_AddList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_SelectAll As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Lab_List_SelectQty As System.Windows.Forms.Label
    Friend WithEvents DataGridView_AddList As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Btn_Add_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Column_Select As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_Strategy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_Symb As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
