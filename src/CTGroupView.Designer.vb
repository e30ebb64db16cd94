Partial Class CTGroupView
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_Group = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Module = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Symb = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_RankingItem = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_RankingType = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_RankingNo = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_SelectAll = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Lab_List_SelectQty = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Sort_All = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_On = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Off = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_StopUsed = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Reverse = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Unbind = New Guna.UI2.WinForms.Guna2Button()
        Me.ImgBtn_Close = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.DataGridView_List = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer_GroupView = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.DataGridView_List, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Lab_Group)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Module)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Symb)
        Me.Guna2Panel1.Controls.Add(Me.Lab_RankingItem)
        Me.Guna2Panel1.Controls.Add(Me.Lab_RankingType)
        Me.Guna2Panel1.Controls.Add(Me.Lab_RankingNo)
        Me.Guna2Panel1.Controls.Add(Me.Btn_SelectAll)
        Me.Guna2Panel1.Controls.Add(Me.Lab_List_SelectQty)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Sort_All)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Sort_On)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Sort_Off)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Sort_StopUsed)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Sort_Reverse)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Unbind)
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
        'Lab_Group
        '
        Me.Lab_Group.AutoSize = False
        Me.Lab_Group.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Group.ForeColor = System.Drawing.Color.White
        Me.Lab_Group.IsSelectionEnabled = False
        Me.Lab_Group.Location = New System.Drawing.Point(20, 12)
        Me.Lab_Group.Name = "Lab_Group"
        Me.Lab_Group.Size = New System.Drawing.Size(170, 24)
        Me.Lab_Group.TabIndex = 1
        Me.Lab_Group.Text = "群組 : "
        '
        'Lab_Module
        '
        Me.Lab_Module.AutoSize = False
        Me.Lab_Module.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Module.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Module.ForeColor = System.Drawing.Color.White
        Me.Lab_Module.IsSelectionEnabled = False
        Me.Lab_Module.Location = New System.Drawing.Point(200, 12)
        Me.Lab_Module.Name = "Lab_Module"
        Me.Lab_Module.Size = New System.Drawing.Size(170, 24)
        Me.Lab_Module.TabIndex = 2
        Me.Lab_Module.Text = "模組 : "
        '
        'Lab_Symb
        '
        Me.Lab_Symb.AutoSize = False
        Me.Lab_Symb.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Symb.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Symb.ForeColor = System.Drawing.Color.White
        Me.Lab_Symb.IsSelectionEnabled = False
        Me.Lab_Symb.Location = New System.Drawing.Point(380, 12)
        Me.Lab_Symb.Name = "Lab_Symb"
        Me.Lab_Symb.Size = New System.Drawing.Size(170, 24)
        Me.Lab_Symb.TabIndex = 3
        Me.Lab_Symb.Text = "商品 : "
        '
        'Lab_RankingItem
        '
        Me.Lab_RankingItem.AutoSize = False
        Me.Lab_RankingItem.BackColor = System.Drawing.Color.Transparent
        Me.Lab_RankingItem.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_RankingItem.ForeColor = System.Drawing.Color.White
        Me.Lab_RankingItem.IsSelectionEnabled = False
        Me.Lab_RankingItem.Location = New System.Drawing.Point(560, 12)
        Me.Lab_RankingItem.Name = "Lab_RankingItem"
        Me.Lab_RankingItem.Size = New System.Drawing.Size(170, 24)
        Me.Lab_RankingItem.TabIndex = 4
        Me.Lab_RankingItem.Text = "排序 : "
        '
        'Lab_RankingType
        '
        Me.Lab_RankingType.AutoSize = False
        Me.Lab_RankingType.BackColor = System.Drawing.Color.Transparent
        Me.Lab_RankingType.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_RankingType.ForeColor = System.Drawing.Color.White
        Me.Lab_RankingType.IsSelectionEnabled = False
        Me.Lab_RankingType.Location = New System.Drawing.Point(740, 12)
        Me.Lab_RankingType.Name = "Lab_RankingType"
        Me.Lab_RankingType.Size = New System.Drawing.Size(170, 24)
        Me.Lab_RankingType.TabIndex = 5
        Me.Lab_RankingType.Text = "方式 : "
        '
        'Lab_RankingNo
        '
        Me.Lab_RankingNo.AutoSize = False
        Me.Lab_RankingNo.BackColor = System.Drawing.Color.Transparent
        Me.Lab_RankingNo.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_RankingNo.ForeColor = System.Drawing.Color.White
        Me.Lab_RankingNo.IsSelectionEnabled = False
        Me.Lab_RankingNo.Location = New System.Drawing.Point(920, 12)
        Me.Lab_RankingNo.Name = "Lab_RankingNo"
        Me.Lab_RankingNo.Size = New System.Drawing.Size(170, 24)
        Me.Lab_RankingNo.TabIndex = 6
        Me.Lab_RankingNo.Text = "名次 : "
        '
        'Btn_Sort_All
        '
        Me.Btn_Sort_All.BorderRadius = 6
        Me.Btn_Sort_All.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Sort_All.Checked = True
        Me.Btn_Sort_All.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Sort_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_All.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Sort_All.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_All.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_All.Location = New System.Drawing.Point(210, 50)
        Me.Btn_Sort_All.Name = "Btn_Sort_All"
        Me.Btn_Sort_All.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Sort_All.TabIndex = 9
        Me.Btn_Sort_All.Text = "全部"
        '
        'Btn_Sort_On
        '
        Me.Btn_Sort_On.BorderRadius = 6
        Me.Btn_Sort_On.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Sort_On.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Sort_On.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_On.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Sort_On.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_On.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_On.Location = New System.Drawing.Point(312, 50)
        Me.Btn_Sort_On.Name = "Btn_Sort_On"
        Me.Btn_Sort_On.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Sort_On.TabIndex = 10
        Me.Btn_Sort_On.Text = "上架"
        '
        'Btn_Sort_Off
        '
        Me.Btn_Sort_Off.BorderRadius = 6
        Me.Btn_Sort_Off.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Sort_Off.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Sort_Off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Off.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Sort_Off.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Off.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Off.Location = New System.Drawing.Point(414, 50)
        Me.Btn_Sort_Off.Name = "Btn_Sort_Off"
        Me.Btn_Sort_Off.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Sort_Off.TabIndex = 11
        Me.Btn_Sort_Off.Text = "下架"
        '
        'Btn_Sort_StopUsed
        '
        Me.Btn_Sort_StopUsed.BorderRadius = 6
        Me.Btn_Sort_StopUsed.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Sort_StopUsed.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Sort_StopUsed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_StopUsed.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Sort_StopUsed.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_StopUsed.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_StopUsed.Location = New System.Drawing.Point(516, 50)
        Me.Btn_Sort_StopUsed.Name = "Btn_Sort_StopUsed"
        Me.Btn_Sort_StopUsed.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Sort_StopUsed.TabIndex = 12
        Me.Btn_Sort_StopUsed.Text = "停用"
        '
        'Btn_Sort_Reverse
        '
        Me.Btn_Sort_Reverse.BorderRadius = 6
        Me.Btn_Sort_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Sort_Reverse.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Sort_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Reverse.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Sort_Reverse.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Reverse.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Reverse.Location = New System.Drawing.Point(618, 50)
        Me.Btn_Sort_Reverse.Name = "Btn_Sort_Reverse"
        Me.Btn_Sort_Reverse.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Sort_Reverse.TabIndex = 13
        Me.Btn_Sort_Reverse.Text = "反向"
        '
        'Btn_SelectAll
        '
        Me.Btn_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SelectAll.FillColor = System.Drawing.Color.Transparent
        Me.Btn_SelectAll.Image = Global.OblaVik.My.Resources.Resources.checkbox_blank_line
        Me.Btn_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_SelectAll.Location = New System.Drawing.Point(16, 50)
        Me.Btn_SelectAll.Name = "Btn_SelectAll"
        Me.Btn_SelectAll.Size = New System.Drawing.Size(32, 32)
        Me.Btn_SelectAll.TabIndex = 7
        '
        'Lab_List_SelectQty
        '
        Me.Lab_List_SelectQty.AutoSize = False
        Me.Lab_List_SelectQty.BackColor = System.Drawing.Color.Transparent
        Me.Lab_List_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_List_SelectQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_List_SelectQty.IsSelectionEnabled = False
        Me.Lab_List_SelectQty.Location = New System.Drawing.Point(54, 54)
        Me.Lab_List_SelectQty.Name = "Lab_List_SelectQty"
        Me.Lab_List_SelectQty.Size = New System.Drawing.Size(140, 24)
        Me.Lab_List_SelectQty.TabIndex = 8
        Me.Lab_List_SelectQty.Text = "選取"
        '
        'Btn_Unbind
        '
        Me.Btn_Unbind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Unbind.BorderRadius = 6
        Me.Btn_Unbind.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Unbind.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Unbind.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Unbind.ForeColor = System.Drawing.Color.White
        Me.Btn_Unbind.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Unbind.Location = New System.Drawing.Point(1020, 48)
        Me.Btn_Unbind.Name = "Btn_Unbind"
        Me.Btn_Unbind.Size = New System.Drawing.Size(121, 36)
        Me.Btn_Unbind.TabIndex = 14
        Me.Btn_Unbind.Text = "解除綁定"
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
        Me.ImgBtn_Close.TabIndex = 15
        '
        'DataGridView_List
        '
        Me.DataGridView_List.AllowUserToAddRows = False
        Me.DataGridView_List.AllowUserToDeleteRows = False
        Me.DataGridView_List.AllowUserToResizeRows = False
        Me.DataGridView_List.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_List.AutoGenerateColumns = False
        Me.DataGridView_List.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_List.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_List.ColumnHeadersHeight = 40
        Me.DataGridView_List.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37, Me.Column38})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_List.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_List.EnableHeadersVisualStyles = False
        Me.DataGridView_List.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_List.Location = New System.Drawing.Point(2, 92)
        Me.DataGridView_List.Name = "DataGridView_List"
        Me.DataGridView_List.ReadOnly = True
        Me.DataGridView_List.RowHeadersVisible = False
        Me.DataGridView_List.RowTemplate.Height = 36
        Me.DataGridView_List.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_List.Size = New System.Drawing.Size(1196, 666)
        Me.DataGridView_List.TabIndex = 1
        Me.DataGridView_List.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.DataGridView_List.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_List.ThemeStyle.ReadOnly = True
        Me.DataGridView_List.ThemeStyle.RowsStyle.Height = 36
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "選取Img"
        Me.Column1.HeaderText = ""
        Me.Column1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "選取"
        Me.Column2.HeaderText = "選取"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "商品"
        Me.Column3.HeaderText = "商品"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "名次"
        Me.Column4.HeaderText = "名次"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "策略"
        Me.Column5.HeaderText = "策略"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "上下架Img"
        Me.Column6.HeaderText = "狀態"
        Me.Column6.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "上下架"
        Me.Column7.HeaderText = "上下架"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "停用"
        Me.Column8.HeaderText = "停用"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "反向Img"
        Me.Column9.HeaderText = "反向"
        Me.Column9.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "反向"
        Me.Column10.HeaderText = "反向"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Visible = False
        '
        'Column11
        '
        Me.Column11.DataPropertyName = "Max"
        Me.Column11.HeaderText = "Max_INI"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Visible = False
        '
        'Column12
        '
        Me.Column12.DataPropertyName = "Maxexp"
        Me.Column12.HeaderText = "Max"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        Me.Column13.DataPropertyName = "權重"
        Me.Column13.HeaderText = "權重"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column14
        '
        Me.Column14.DataPropertyName = "持倉"
        Me.Column14.HeaderText = "持倉_INI"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Visible = False
        '
        'Column15
        '
        Me.Column15.DataPropertyName = "持倉exp"
        Me.Column15.HeaderText = "持倉"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column16
        '
        Me.Column16.DataPropertyName = "進場日"
        Me.Column16.HeaderText = "進場日"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'Column17
        '
        Me.Column17.DataPropertyName = "均價"
        Me.Column17.HeaderText = "均價"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column18
        '
        Me.Column18.DataPropertyName = "損益"
        Me.Column18.HeaderText = "損益"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column19
        '
        Me.Column19.DataPropertyName = "勝率"
        Me.Column19.HeaderText = "勝率"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column20
        '
        Me.Column20.DataPropertyName = "盈虧比"
        Me.Column20.HeaderText = "盈虧比"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column21
        '
        Me.Column21.DataPropertyName = "期望值"
        Me.Column21.HeaderText = "期望值"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        '
        'Column22
        '
        Me.Column22.DataPropertyName = "Kelly值"
        Me.Column22.HeaderText = "Kelly值"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column23
        '
        Me.Column23.DataPropertyName = "Risk值"
        Me.Column23.HeaderText = "Risk值"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column24
        '
        Me.Column24.DataPropertyName = "評價值"
        Me.Column24.HeaderText = "評價值"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column25
        '
        Me.Column25.DataPropertyName = "淨利"
        Me.Column25.HeaderText = "淨利"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'Column26
        '
        Me.Column26.DataPropertyName = "回檔"
        Me.Column26.HeaderText = "回檔"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        '
        'Column27
        '
        Me.Column27.DataPropertyName = "MDD"
        Me.Column27.HeaderText = "MDD"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        '
        'Column28
        '
        Me.Column28.DataPropertyName = "RDD"
        Me.Column28.HeaderText = "RDD"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        '
        'Column29
        '
        Me.Column29.DataPropertyName = "自訂1"
        Me.Column29.HeaderText = "自訂1"
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        '
        'Column30
        '
        Me.Column30.DataPropertyName = "自訂2"
        Me.Column30.HeaderText = "自訂2"
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        '
        'Column31
        '
        Me.Column31.DataPropertyName = "自訂3"
        Me.Column31.HeaderText = "自訂3"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        '
        'Column32
        '
        Me.Column32.DataPropertyName = "自訂4"
        Me.Column32.HeaderText = "自訂4"
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        '
        'Column33
        '
        Me.Column33.DataPropertyName = "自訂5"
        Me.Column33.HeaderText = "自訂5"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        '
        'Column34
        '
        Me.Column34.DataPropertyName = "自訂6"
        Me.Column34.HeaderText = "自訂6"
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        '
        'Column35
        '
        Me.Column35.DataPropertyName = "自訂7"
        Me.Column35.HeaderText = "自訂7"
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        '
        'Column36
        '
        Me.Column36.DataPropertyName = "自訂8"
        Me.Column36.HeaderText = "自訂8"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        '
        'Column37
        '
        Me.Column37.DataPropertyName = "自訂9"
        Me.Column37.HeaderText = "自訂9"
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        '
        'Column38
        '
        Me.Column38.DataPropertyName = "自訂10"
        Me.Column38.HeaderText = "自訂10"
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        '
        'Timer_GroupView
        '
        Me.Timer_GroupView.Interval = 1000
        '
        'CTGroupView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.DataGridView_List)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTGroupView"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTGroupView"
        Me.Guna2Panel1.ResumeLayout(False)
        CType(Me.DataGridView_List, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Group As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Module As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Symb As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_RankingItem As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_RankingType As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_RankingNo As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_SelectAll As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Lab_List_SelectQty As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Sort_All As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_On As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Off As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_StopUsed As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Unbind As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents DataGridView_List As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer_GroupView As System.Windows.Forms.Timer
End Class
