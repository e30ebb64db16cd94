Partial Class CTAddGroupRule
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
        Me.Lab_Module = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.ImgBtn_Close = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_SortTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Sort = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Sort = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_SortNo = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_SortNo = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_SortItem = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Cmb_SortItem = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Lab_SortType = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Cmb_SortType = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Lab_SortGap = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_SortGap = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TimeTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Time1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Time1 = New MaterialSkin.Controls.MaterialSwitch()
        Me.TB_Time1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Time2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Time2 = New MaterialSkin.Controls.MaterialSwitch()
        Me.TB_Time2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Time3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Time3 = New MaterialSkin.Controls.MaterialSwitch()
        Me.TB_Time3 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Winter = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Winter = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_QuoteTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Quote = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Quote = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_QuoteMinute = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_QuoteMinute = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_PFTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_PF = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_PF = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_PFWeights = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_PFWeights = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Profit = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Profit = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_ProfitAdd = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_ProfitAdd = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_ProfitTarget = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitTarget = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitMultiple = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitMultiple = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitMax = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitMax = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitMin = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitMin = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitWeights = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitWeights = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_ProfitGap = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_ProfitGap = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TurtleTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Turtle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Turtle = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_TurtleAdd = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_TurtleAdd = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_TurtleTarget = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_TurtleTarget = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TurtleMultiple = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_TurtleMultiple = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TurtleMax = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_TurtleMax = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TurtleMin = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_TurtleMin = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_TurtleWeights = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_TurtleWeights = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Module)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Lab_SortTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Sort)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Sort)
        Me.Guna2Panel1.Controls.Add(Me.Lab_SortNo)
        Me.Guna2Panel1.Controls.Add(Me.TB_SortNo)
        Me.Guna2Panel1.Controls.Add(Me.Lab_SortItem)
        Me.Guna2Panel1.Controls.Add(Me.Cmb_SortItem)
        Me.Guna2Panel1.Controls.Add(Me.Lab_SortType)
        Me.Guna2Panel1.Controls.Add(Me.Cmb_SortType)
        Me.Guna2Panel1.Controls.Add(Me.Lab_SortGap)
        Me.Guna2Panel1.Controls.Add(Me.TB_SortGap)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TimeTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Time1)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Time1)
        Me.Guna2Panel1.Controls.Add(Me.TB_Time1)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Time2)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Time2)
        Me.Guna2Panel1.Controls.Add(Me.TB_Time2)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Time3)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Time3)
        Me.Guna2Panel1.Controls.Add(Me.TB_Time3)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Winter)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Winter)
        Me.Guna2Panel1.Controls.Add(Me.Lab_QuoteTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Quote)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Quote)
        Me.Guna2Panel1.Controls.Add(Me.Lab_QuoteMinute)
        Me.Guna2Panel1.Controls.Add(Me.TB_QuoteMinute)
        Me.Guna2Panel1.Controls.Add(Me.Lab_PFTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_PF)
        Me.Guna2Panel1.Controls.Add(Me.Switch_PF)
        Me.Guna2Panel1.Controls.Add(Me.Lab_PFWeights)
        Me.Guna2Panel1.Controls.Add(Me.TB_PFWeights)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Profit)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Profit)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitAdd)
        Me.Guna2Panel1.Controls.Add(Me.Switch_ProfitAdd)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitTarget)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitTarget)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitMultiple)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitMultiple)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitMax)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitMax)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitMin)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitMin)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitWeights)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitWeights)
        Me.Guna2Panel1.Controls.Add(Me.Lab_ProfitGap)
        Me.Guna2Panel1.Controls.Add(Me.TB_ProfitGap)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Turtle)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Turtle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleAdd)
        Me.Guna2Panel1.Controls.Add(Me.Switch_TurtleAdd)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleTarget)
        Me.Guna2Panel1.Controls.Add(Me.TB_TurtleTarget)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleMultiple)
        Me.Guna2Panel1.Controls.Add(Me.TB_TurtleMultiple)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleMax)
        Me.Guna2Panel1.Controls.Add(Me.TB_TurtleMax)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleMin)
        Me.Guna2Panel1.Controls.Add(Me.TB_TurtleMin)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TurtleWeights)
        Me.Guna2Panel1.Controls.Add(Me.TB_TurtleWeights)
        Me.Guna2Panel1.Controls.Add(Me.Btn_OK)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Cancel)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(720, 596)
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
        Me.Lab_Title.Text = "監控規則"
        '
        'Lab_Module
        '
        Me.Lab_Module.AutoSize = False
        Me.Lab_Module.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Module.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Module.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Module.IsSelectionEnabled = False
        Me.Lab_Module.Location = New System.Drawing.Point(230, 12)
        Me.Lab_Module.Name = "Lab_Module"
        Me.Lab_Module.Size = New System.Drawing.Size(300, 22)
        Me.Lab_Module.TabIndex = 2
        Me.Lab_Module.Text = "模組 : "
        '
        'ImgBtn_Close
        '
        Me.ImgBtn_Close.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Close.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Close.Image = Global.OblaVik.My.Resources.Resources.multiply_white_24px
        Me.ImgBtn_Close.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgBtn_Close.Location = New System.Drawing.Point(683, 8)
        Me.ImgBtn_Close.Name = "ImgBtn_Close"
        Me.ImgBtn_Close.PressedState.ImageSize = New System.Drawing.Size(14, 14)
        Me.ImgBtn_Close.Size = New System.Drawing.Size(30, 30)
        Me.ImgBtn_Close.TabIndex = 3
        Me.ImgBtn_Close.UseTransparentBackground = True
        '
        'Lab_SortTitle
        '
        Me.Lab_SortTitle.AutoSize = False
        Me.Lab_SortTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SortTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SortTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_SortTitle.IsSelectionEnabled = False
        Me.Lab_SortTitle.Location = New System.Drawing.Point(16, 48)
        Me.Lab_SortTitle.Name = "Lab_SortTitle"
        Me.Lab_SortTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_SortTitle.TabIndex = 4
        Me.Lab_SortTitle.Text = "名次排序"
        '
        'Lab_Sort
        '
        Me.Lab_Sort.AutoSize = False
        Me.Lab_Sort.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Sort.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Sort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Sort.IsSelectionEnabled = False
        Me.Lab_Sort.Location = New System.Drawing.Point(28, 84)
        Me.Lab_Sort.Name = "Lab_Sort"
        Me.Lab_Sort.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Sort.TabIndex = 5
        Me.Lab_Sort.Text = "排序開關"
        '
        'Switch_Sort
        '
        Me.Switch_Sort.Depth = 0
        Me.Switch_Sort.Location = New System.Drawing.Point(124, 76)
        Me.Switch_Sort.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Sort.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Sort.Name = "Switch_Sort"
        Me.Switch_Sort.Ripple = True
        Me.Switch_Sort.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Sort.TabIndex = 6
        Me.Switch_Sort.UseVisualStyleBackColor = True
        '
        'Lab_SortNo
        '
        Me.Lab_SortNo.AutoSize = False
        Me.Lab_SortNo.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SortNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SortNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_SortNo.IsSelectionEnabled = False
        Me.Lab_SortNo.Location = New System.Drawing.Point(198, 84)
        Me.Lab_SortNo.Name = "Lab_SortNo"
        Me.Lab_SortNo.Size = New System.Drawing.Size(100, 22)
        Me.Lab_SortNo.TabIndex = 7
        Me.Lab_SortNo.Text = "名次"
        '
        'TB_SortNo
        '
        Me.TB_SortNo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_SortNo.BorderRadius = 6
        Me.TB_SortNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SortNo.DefaultText = ""
        Me.TB_SortNo.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SortNo.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SortNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_SortNo.ForeColor = System.Drawing.Color.White
        Me.TB_SortNo.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SortNo.Location = New System.Drawing.Point(300, 78)
        Me.TB_SortNo.Name = "TB_SortNo"
        Me.TB_SortNo.Size = New System.Drawing.Size(60, 32)
        Me.TB_SortNo.TabIndex = 8
        '
        'Lab_SortItem
        '
        Me.Lab_SortItem.AutoSize = False
        Me.Lab_SortItem.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SortItem.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SortItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_SortItem.IsSelectionEnabled = False
        Me.Lab_SortItem.Location = New System.Drawing.Point(28, 124)
        Me.Lab_SortItem.Name = "Lab_SortItem"
        Me.Lab_SortItem.Size = New System.Drawing.Size(100, 22)
        Me.Lab_SortItem.TabIndex = 9
        Me.Lab_SortItem.Text = "排序項目"
        '
        'Cmb_SortItem
        '
        Me.Cmb_SortItem.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Cmb_SortItem.BorderRadius = 6
        Me.Cmb_SortItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_SortItem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_SortItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SortItem.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_SortItem.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortItem.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortItem.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_SortItem.ForeColor = System.Drawing.Color.White
        Me.Cmb_SortItem.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortItem.ItemHeight = 30
        Me.Cmb_SortItem.Items.AddRange(New Object() {"損益", "勝率", "盈虧比", "期望值", "Kelly值", "Risk值", "評價值", "淨利", "回檔", "MDD", "RDD", "自訂1", "自訂2", "自訂3", "自訂4", "自訂5", "自訂6", "自訂7", "自訂8", "自訂9", "自訂10"})
        Me.Cmb_SortItem.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_SortItem.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_SortItem.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Cmb_SortItem.Location = New System.Drawing.Point(130, 118)
        Me.Cmb_SortItem.Name = "Cmb_SortItem"
        Me.Cmb_SortItem.Size = New System.Drawing.Size(230, 32)
        Me.Cmb_SortItem.StartIndex = 0
        Me.Cmb_SortItem.TabIndex = 10
        '
        'Lab_SortType
        '
        Me.Lab_SortType.AutoSize = False
        Me.Lab_SortType.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SortType.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SortType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_SortType.IsSelectionEnabled = False
        Me.Lab_SortType.Location = New System.Drawing.Point(28, 164)
        Me.Lab_SortType.Name = "Lab_SortType"
        Me.Lab_SortType.Size = New System.Drawing.Size(100, 22)
        Me.Lab_SortType.TabIndex = 11
        Me.Lab_SortType.Text = "排序方式"
        '
        'Cmb_SortType
        '
        Me.Cmb_SortType.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Cmb_SortType.BorderRadius = 6
        Me.Cmb_SortType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_SortType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_SortType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SortType.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_SortType.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortType.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortType.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_SortType.ForeColor = System.Drawing.Color.White
        Me.Cmb_SortType.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_SortType.ItemHeight = 30
        Me.Cmb_SortType.Items.AddRange(New Object() {"由大至小", "由小至大"})
        Me.Cmb_SortType.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_SortType.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_SortType.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Cmb_SortType.Location = New System.Drawing.Point(130, 158)
        Me.Cmb_SortType.Name = "Cmb_SortType"
        Me.Cmb_SortType.Size = New System.Drawing.Size(230, 32)
        Me.Cmb_SortType.StartIndex = 0
        Me.Cmb_SortType.TabIndex = 12
        '
        'Lab_SortGap
        '
        Me.Lab_SortGap.AutoSize = False
        Me.Lab_SortGap.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SortGap.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SortGap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_SortGap.IsSelectionEnabled = False
        Me.Lab_SortGap.Location = New System.Drawing.Point(28, 204)
        Me.Lab_SortGap.Name = "Lab_SortGap"
        Me.Lab_SortGap.Size = New System.Drawing.Size(100, 22)
        Me.Lab_SortGap.TabIndex = 13
        Me.Lab_SortGap.Text = "更新間隔(分)"
        '
        'TB_SortGap
        '
        Me.TB_SortGap.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_SortGap.BorderRadius = 6
        Me.TB_SortGap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SortGap.DefaultText = ""
        Me.TB_SortGap.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_SortGap.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SortGap.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_SortGap.ForeColor = System.Drawing.Color.White
        Me.TB_SortGap.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_SortGap.Location = New System.Drawing.Point(130, 198)
        Me.TB_SortGap.Name = "TB_SortGap"
        Me.TB_SortGap.Size = New System.Drawing.Size(60, 32)
        Me.TB_SortGap.TabIndex = 14
        '
        'Lab_TimeTitle
        '
        Me.Lab_TimeTitle.AutoSize = False
        Me.Lab_TimeTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TimeTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TimeTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_TimeTitle.IsSelectionEnabled = False
        Me.Lab_TimeTitle.Location = New System.Drawing.Point(16, 244)
        Me.Lab_TimeTitle.Name = "Lab_TimeTitle"
        Me.Lab_TimeTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_TimeTitle.TabIndex = 15
        Me.Lab_TimeTitle.Text = "交易時段"
        '
        'Lab_Time1
        '
        Me.Lab_Time1.AutoSize = False
        Me.Lab_Time1.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Time1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Time1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Time1.IsSelectionEnabled = False
        Me.Lab_Time1.Location = New System.Drawing.Point(28, 286)
        Me.Lab_Time1.Name = "Lab_Time1"
        Me.Lab_Time1.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Time1.TabIndex = 16
        Me.Lab_Time1.Text = "時段1"
        '
        'Switch_Time1
        '
        Me.Switch_Time1.Depth = 0
        Me.Switch_Time1.Location = New System.Drawing.Point(124, 278)
        Me.Switch_Time1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Time1.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Time1.Name = "Switch_Time1"
        Me.Switch_Time1.Ripple = True
        Me.Switch_Time1.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Time1.TabIndex = 17
        Me.Switch_Time1.UseVisualStyleBackColor = True
        '
        'TB_Time1
        '
        Me.TB_Time1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_Time1.BorderRadius = 6
        Me.TB_Time1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Time1.DefaultText = ""
        Me.TB_Time1.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_Time1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Time1.ForeColor = System.Drawing.Color.White
        Me.TB_Time1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time1.Location = New System.Drawing.Point(190, 280)
        Me.TB_Time1.Name = "TB_Time1"
        Me.TB_Time1.PlaceholderText = "HH:mm~HH:mm"
        Me.TB_Time1.Size = New System.Drawing.Size(170, 32)
        Me.TB_Time1.TabIndex = 18
        '
        'Lab_Time2
        '
        Me.Lab_Time2.AutoSize = False
        Me.Lab_Time2.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Time2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Time2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Time2.IsSelectionEnabled = False
        Me.Lab_Time2.Location = New System.Drawing.Point(28, 328)
        Me.Lab_Time2.Name = "Lab_Time2"
        Me.Lab_Time2.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Time2.TabIndex = 19
        Me.Lab_Time2.Text = "時段2"
        '
        'Switch_Time2
        '
        Me.Switch_Time2.Depth = 0
        Me.Switch_Time2.Location = New System.Drawing.Point(124, 320)
        Me.Switch_Time2.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Time2.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Time2.Name = "Switch_Time2"
        Me.Switch_Time2.Ripple = True
        Me.Switch_Time2.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Time2.TabIndex = 20
        Me.Switch_Time2.UseVisualStyleBackColor = True
        '
        'TB_Time2
        '
        Me.TB_Time2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_Time2.BorderRadius = 6
        Me.TB_Time2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Time2.DefaultText = ""
        Me.TB_Time2.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_Time2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Time2.ForeColor = System.Drawing.Color.White
        Me.TB_Time2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time2.Location = New System.Drawing.Point(190, 322)
        Me.TB_Time2.Name = "TB_Time2"
        Me.TB_Time2.PlaceholderText = "HH:mm~HH:mm"
        Me.TB_Time2.Size = New System.Drawing.Size(170, 32)
        Me.TB_Time2.TabIndex = 21
        '
        'Lab_Time3
        '
        Me.Lab_Time3.AutoSize = False
        Me.Lab_Time3.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Time3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Time3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Time3.IsSelectionEnabled = False
        Me.Lab_Time3.Location = New System.Drawing.Point(28, 370)
        Me.Lab_Time3.Name = "Lab_Time3"
        Me.Lab_Time3.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Time3.TabIndex = 22
        Me.Lab_Time3.Text = "時段3"
        '
        'Switch_Time3
        '
        Me.Switch_Time3.Depth = 0
        Me.Switch_Time3.Location = New System.Drawing.Point(124, 362)
        Me.Switch_Time3.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Time3.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Time3.Name = "Switch_Time3"
        Me.Switch_Time3.Ripple = True
        Me.Switch_Time3.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Time3.TabIndex = 23
        Me.Switch_Time3.UseVisualStyleBackColor = True
        '
        'TB_Time3
        '
        Me.TB_Time3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_Time3.BorderRadius = 6
        Me.TB_Time3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Time3.DefaultText = ""
        Me.TB_Time3.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_Time3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Time3.ForeColor = System.Drawing.Color.White
        Me.TB_Time3.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Time3.Location = New System.Drawing.Point(190, 364)
        Me.TB_Time3.Name = "TB_Time3"
        Me.TB_Time3.PlaceholderText = "HH:mm~HH:mm"
        Me.TB_Time3.Size = New System.Drawing.Size(170, 32)
        Me.TB_Time3.TabIndex = 24
        '
        'Lab_Winter
        '
        Me.Lab_Winter.AutoSize = False
        Me.Lab_Winter.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Winter.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Winter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Winter.IsSelectionEnabled = False
        Me.Lab_Winter.Location = New System.Drawing.Point(28, 412)
        Me.Lab_Winter.Name = "Lab_Winter"
        Me.Lab_Winter.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Winter.TabIndex = 25
        Me.Lab_Winter.Text = "冬令時段"
        '
        'Switch_Winter
        '
        Me.Switch_Winter.Depth = 0
        Me.Switch_Winter.Location = New System.Drawing.Point(124, 404)
        Me.Switch_Winter.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Winter.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Winter.Name = "Switch_Winter"
        Me.Switch_Winter.Ripple = True
        Me.Switch_Winter.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Winter.TabIndex = 26
        Me.Switch_Winter.UseVisualStyleBackColor = True
        '
        'Lab_QuoteTitle
        '
        Me.Lab_QuoteTitle.AutoSize = False
        Me.Lab_QuoteTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_QuoteTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_QuoteTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_QuoteTitle.IsSelectionEnabled = False
        Me.Lab_QuoteTitle.Location = New System.Drawing.Point(16, 452)
        Me.Lab_QuoteTitle.Name = "Lab_QuoteTitle"
        Me.Lab_QuoteTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_QuoteTitle.TabIndex = 27
        Me.Lab_QuoteTitle.Text = "報價監控"
        '
        'Lab_Quote
        '
        Me.Lab_Quote.AutoSize = False
        Me.Lab_Quote.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Quote.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Quote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Quote.IsSelectionEnabled = False
        Me.Lab_Quote.Location = New System.Drawing.Point(28, 488)
        Me.Lab_Quote.Name = "Lab_Quote"
        Me.Lab_Quote.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Quote.TabIndex = 28
        Me.Lab_Quote.Text = "監控報價"
        '
        'Switch_Quote
        '
        Me.Switch_Quote.Depth = 0
        Me.Switch_Quote.Location = New System.Drawing.Point(124, 480)
        Me.Switch_Quote.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Quote.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Quote.Name = "Switch_Quote"
        Me.Switch_Quote.Ripple = True
        Me.Switch_Quote.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Quote.TabIndex = 29
        Me.Switch_Quote.UseVisualStyleBackColor = True
        '
        'Lab_QuoteMinute
        '
        Me.Lab_QuoteMinute.AutoSize = False
        Me.Lab_QuoteMinute.BackColor = System.Drawing.Color.Transparent
        Me.Lab_QuoteMinute.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_QuoteMinute.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_QuoteMinute.IsSelectionEnabled = False
        Me.Lab_QuoteMinute.Location = New System.Drawing.Point(198, 488)
        Me.Lab_QuoteMinute.Name = "Lab_QuoteMinute"
        Me.Lab_QuoteMinute.Size = New System.Drawing.Size(100, 22)
        Me.Lab_QuoteMinute.TabIndex = 30
        Me.Lab_QuoteMinute.Text = "監控分鐘"
        '
        'TB_QuoteMinute
        '
        Me.TB_QuoteMinute.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_QuoteMinute.BorderRadius = 6
        Me.TB_QuoteMinute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_QuoteMinute.DefaultText = ""
        Me.TB_QuoteMinute.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_QuoteMinute.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_QuoteMinute.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_QuoteMinute.ForeColor = System.Drawing.Color.White
        Me.TB_QuoteMinute.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_QuoteMinute.Location = New System.Drawing.Point(300, 482)
        Me.TB_QuoteMinute.Name = "TB_QuoteMinute"
        Me.TB_QuoteMinute.Size = New System.Drawing.Size(60, 32)
        Me.TB_QuoteMinute.TabIndex = 31
        '
        'Lab_PFTitle
        '
        Me.Lab_PFTitle.AutoSize = False
        Me.Lab_PFTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_PFTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_PFTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_PFTitle.IsSelectionEnabled = False
        Me.Lab_PFTitle.Location = New System.Drawing.Point(366, 48)
        Me.Lab_PFTitle.Name = "Lab_PFTitle"
        Me.Lab_PFTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_PFTitle.TabIndex = 32
        Me.Lab_PFTitle.Text = "績效管理"
        '
        'Lab_PF
        '
        Me.Lab_PF.AutoSize = False
        Me.Lab_PF.BackColor = System.Drawing.Color.Transparent
        Me.Lab_PF.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_PF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_PF.IsSelectionEnabled = False
        Me.Lab_PF.Location = New System.Drawing.Point(378, 84)
        Me.Lab_PF.Name = "Lab_PF"
        Me.Lab_PF.Size = New System.Drawing.Size(100, 22)
        Me.Lab_PF.TabIndex = 33
        Me.Lab_PF.Text = "績效開關"
        '
        'Switch_PF
        '
        Me.Switch_PF.Depth = 0
        Me.Switch_PF.Location = New System.Drawing.Point(474, 76)
        Me.Switch_PF.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_PF.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_PF.Name = "Switch_PF"
        Me.Switch_PF.Ripple = True
        Me.Switch_PF.Size = New System.Drawing.Size(58, 38)
        Me.Switch_PF.TabIndex = 34
        Me.Switch_PF.UseVisualStyleBackColor = True
        '
        'Lab_PFWeights
        '
        Me.Lab_PFWeights.AutoSize = False
        Me.Lab_PFWeights.BackColor = System.Drawing.Color.Transparent
        Me.Lab_PFWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_PFWeights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_PFWeights.IsSelectionEnabled = False
        Me.Lab_PFWeights.Location = New System.Drawing.Point(548, 84)
        Me.Lab_PFWeights.Name = "Lab_PFWeights"
        Me.Lab_PFWeights.Size = New System.Drawing.Size(100, 22)
        Me.Lab_PFWeights.TabIndex = 35
        Me.Lab_PFWeights.Text = "權重"
        '
        'TB_PFWeights
        '
        Me.TB_PFWeights.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_PFWeights.BorderRadius = 6
        Me.TB_PFWeights.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PFWeights.DefaultText = ""
        Me.TB_PFWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_PFWeights.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_PFWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_PFWeights.ForeColor = System.Drawing.Color.White
        Me.TB_PFWeights.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_PFWeights.Location = New System.Drawing.Point(650, 78)
        Me.TB_PFWeights.Name = "TB_PFWeights"
        Me.TB_PFWeights.Size = New System.Drawing.Size(60, 32)
        Me.TB_PFWeights.TabIndex = 36
        '
        'Lab_ProfitTitle
        '
        Me.Lab_ProfitTitle.AutoSize = False
        Me.Lab_ProfitTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_ProfitTitle.IsSelectionEnabled = False
        Me.Lab_ProfitTitle.Location = New System.Drawing.Point(366, 124)
        Me.Lab_ProfitTitle.Name = "Lab_ProfitTitle"
        Me.Lab_ProfitTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_ProfitTitle.TabIndex = 37
        Me.Lab_ProfitTitle.Text = "損益管理"
        '
        'Lab_Profit
        '
        Me.Lab_Profit.AutoSize = False
        Me.Lab_Profit.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Profit.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Profit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Profit.IsSelectionEnabled = False
        Me.Lab_Profit.Location = New System.Drawing.Point(378, 160)
        Me.Lab_Profit.Name = "Lab_Profit"
        Me.Lab_Profit.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Profit.TabIndex = 38
        Me.Lab_Profit.Text = "損益開關"
        '
        'Switch_Profit
        '
        Me.Switch_Profit.Depth = 0
        Me.Switch_Profit.Location = New System.Drawing.Point(474, 152)
        Me.Switch_Profit.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Profit.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Profit.Name = "Switch_Profit"
        Me.Switch_Profit.Ripple = True
        Me.Switch_Profit.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Profit.TabIndex = 39
        Me.Switch_Profit.UseVisualStyleBackColor = True
        '
        'Lab_ProfitAdd
        '
        Me.Lab_ProfitAdd.AutoSize = False
        Me.Lab_ProfitAdd.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitAdd.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitAdd.IsSelectionEnabled = False
        Me.Lab_ProfitAdd.Location = New System.Drawing.Point(548, 160)
        Me.Lab_ProfitAdd.Name = "Lab_ProfitAdd"
        Me.Lab_ProfitAdd.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitAdd.TabIndex = 40
        Me.Lab_ProfitAdd.Text = "損益增減"
        '
        'Switch_ProfitAdd
        '
        Me.Switch_ProfitAdd.Depth = 0
        Me.Switch_ProfitAdd.Location = New System.Drawing.Point(644, 152)
        Me.Switch_ProfitAdd.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_ProfitAdd.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_ProfitAdd.Name = "Switch_ProfitAdd"
        Me.Switch_ProfitAdd.Ripple = True
        Me.Switch_ProfitAdd.Size = New System.Drawing.Size(58, 38)
        Me.Switch_ProfitAdd.TabIndex = 41
        Me.Switch_ProfitAdd.UseVisualStyleBackColor = True
        '
        'Lab_ProfitTarget
        '
        Me.Lab_ProfitTarget.AutoSize = False
        Me.Lab_ProfitTarget.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitTarget.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitTarget.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitTarget.IsSelectionEnabled = False
        Me.Lab_ProfitTarget.Location = New System.Drawing.Point(378, 202)
        Me.Lab_ProfitTarget.Name = "Lab_ProfitTarget"
        Me.Lab_ProfitTarget.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitTarget.TabIndex = 42
        Me.Lab_ProfitTarget.Text = "目標"
        '
        'TB_ProfitTarget
        '
        Me.TB_ProfitTarget.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitTarget.BorderRadius = 6
        Me.TB_ProfitTarget.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitTarget.DefaultText = ""
        Me.TB_ProfitTarget.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitTarget.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitTarget.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitTarget.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitTarget.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitTarget.Location = New System.Drawing.Point(480, 196)
        Me.TB_ProfitTarget.Name = "TB_ProfitTarget"
        Me.TB_ProfitTarget.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitTarget.TabIndex = 43
        '
        'Lab_ProfitMultiple
        '
        Me.Lab_ProfitMultiple.AutoSize = False
        Me.Lab_ProfitMultiple.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitMultiple.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitMultiple.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitMultiple.IsSelectionEnabled = False
        Me.Lab_ProfitMultiple.Location = New System.Drawing.Point(548, 202)
        Me.Lab_ProfitMultiple.Name = "Lab_ProfitMultiple"
        Me.Lab_ProfitMultiple.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitMultiple.TabIndex = 44
        Me.Lab_ProfitMultiple.Text = "倍數"
        '
        'TB_ProfitMultiple
        '
        Me.TB_ProfitMultiple.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitMultiple.BorderRadius = 6
        Me.TB_ProfitMultiple.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitMultiple.DefaultText = ""
        Me.TB_ProfitMultiple.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitMultiple.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMultiple.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitMultiple.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitMultiple.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMultiple.Location = New System.Drawing.Point(650, 196)
        Me.TB_ProfitMultiple.Name = "TB_ProfitMultiple"
        Me.TB_ProfitMultiple.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitMultiple.TabIndex = 45
        '
        'Lab_ProfitMax
        '
        Me.Lab_ProfitMax.AutoSize = False
        Me.Lab_ProfitMax.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitMax.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitMax.IsSelectionEnabled = False
        Me.Lab_ProfitMax.Location = New System.Drawing.Point(378, 240)
        Me.Lab_ProfitMax.Name = "Lab_ProfitMax"
        Me.Lab_ProfitMax.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitMax.TabIndex = 46
        Me.Lab_ProfitMax.Text = "上限"
        '
        'TB_ProfitMax
        '
        Me.TB_ProfitMax.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitMax.BorderRadius = 6
        Me.TB_ProfitMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitMax.DefaultText = ""
        Me.TB_ProfitMax.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitMax.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMax.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitMax.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitMax.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMax.Location = New System.Drawing.Point(480, 234)
        Me.TB_ProfitMax.Name = "TB_ProfitMax"
        Me.TB_ProfitMax.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitMax.TabIndex = 47
        '
        'Lab_ProfitMin
        '
        Me.Lab_ProfitMin.AutoSize = False
        Me.Lab_ProfitMin.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitMin.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitMin.IsSelectionEnabled = False
        Me.Lab_ProfitMin.Location = New System.Drawing.Point(548, 240)
        Me.Lab_ProfitMin.Name = "Lab_ProfitMin"
        Me.Lab_ProfitMin.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitMin.TabIndex = 48
        Me.Lab_ProfitMin.Text = "下限"
        '
        'TB_ProfitMin
        '
        Me.TB_ProfitMin.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitMin.BorderRadius = 6
        Me.TB_ProfitMin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitMin.DefaultText = ""
        Me.TB_ProfitMin.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitMin.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMin.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitMin.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitMin.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitMin.Location = New System.Drawing.Point(650, 234)
        Me.TB_ProfitMin.Name = "TB_ProfitMin"
        Me.TB_ProfitMin.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitMin.TabIndex = 49
        '
        'Lab_ProfitWeights
        '
        Me.Lab_ProfitWeights.AutoSize = False
        Me.Lab_ProfitWeights.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitWeights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitWeights.IsSelectionEnabled = False
        Me.Lab_ProfitWeights.Location = New System.Drawing.Point(378, 278)
        Me.Lab_ProfitWeights.Name = "Lab_ProfitWeights"
        Me.Lab_ProfitWeights.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitWeights.TabIndex = 50
        Me.Lab_ProfitWeights.Text = "權重"
        '
        'TB_ProfitWeights
        '
        Me.TB_ProfitWeights.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitWeights.BorderRadius = 6
        Me.TB_ProfitWeights.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitWeights.DefaultText = ""
        Me.TB_ProfitWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitWeights.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitWeights.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitWeights.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitWeights.Location = New System.Drawing.Point(480, 272)
        Me.TB_ProfitWeights.Name = "TB_ProfitWeights"
        Me.TB_ProfitWeights.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitWeights.TabIndex = 51
        '
        'Lab_ProfitGap
        '
        Me.Lab_ProfitGap.AutoSize = False
        Me.Lab_ProfitGap.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProfitGap.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ProfitGap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_ProfitGap.IsSelectionEnabled = False
        Me.Lab_ProfitGap.Location = New System.Drawing.Point(548, 278)
        Me.Lab_ProfitGap.Name = "Lab_ProfitGap"
        Me.Lab_ProfitGap.Size = New System.Drawing.Size(100, 22)
        Me.Lab_ProfitGap.TabIndex = 52
        Me.Lab_ProfitGap.Text = "更新間隔(分)"
        '
        'TB_ProfitGap
        '
        Me.TB_ProfitGap.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_ProfitGap.BorderRadius = 6
        Me.TB_ProfitGap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ProfitGap.DefaultText = ""
        Me.TB_ProfitGap.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_ProfitGap.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitGap.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProfitGap.ForeColor = System.Drawing.Color.White
        Me.TB_ProfitGap.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_ProfitGap.Location = New System.Drawing.Point(650, 272)
        Me.TB_ProfitGap.Name = "TB_ProfitGap"
        Me.TB_ProfitGap.Size = New System.Drawing.Size(60, 32)
        Me.TB_ProfitGap.TabIndex = 53
        '
        'Lab_TurtleTitle
        '
        Me.Lab_TurtleTitle.AutoSize = False
        Me.Lab_TurtleTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_TurtleTitle.IsSelectionEnabled = False
        Me.Lab_TurtleTitle.Location = New System.Drawing.Point(366, 318)
        Me.Lab_TurtleTitle.Name = "Lab_TurtleTitle"
        Me.Lab_TurtleTitle.Size = New System.Drawing.Size(300, 22)
        Me.Lab_TurtleTitle.TabIndex = 54
        Me.Lab_TurtleTitle.Text = "海龜管理"
        '
        'Lab_Turtle
        '
        Me.Lab_Turtle.AutoSize = False
        Me.Lab_Turtle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Turtle.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Turtle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Turtle.IsSelectionEnabled = False
        Me.Lab_Turtle.Location = New System.Drawing.Point(378, 354)
        Me.Lab_Turtle.Name = "Lab_Turtle"
        Me.Lab_Turtle.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Turtle.TabIndex = 55
        Me.Lab_Turtle.Text = "海龜開關"
        '
        'Switch_Turtle
        '
        Me.Switch_Turtle.Depth = 0
        Me.Switch_Turtle.Location = New System.Drawing.Point(474, 346)
        Me.Switch_Turtle.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Turtle.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Turtle.Name = "Switch_Turtle"
        Me.Switch_Turtle.Ripple = True
        Me.Switch_Turtle.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Turtle.TabIndex = 56
        Me.Switch_Turtle.UseVisualStyleBackColor = True
        '
        'Lab_TurtleAdd
        '
        Me.Lab_TurtleAdd.AutoSize = False
        Me.Lab_TurtleAdd.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleAdd.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleAdd.IsSelectionEnabled = False
        Me.Lab_TurtleAdd.Location = New System.Drawing.Point(548, 354)
        Me.Lab_TurtleAdd.Name = "Lab_TurtleAdd"
        Me.Lab_TurtleAdd.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleAdd.TabIndex = 57
        Me.Lab_TurtleAdd.Text = "海龜增減"
        '
        'Switch_TurtleAdd
        '
        Me.Switch_TurtleAdd.Depth = 0
        Me.Switch_TurtleAdd.Location = New System.Drawing.Point(644, 346)
        Me.Switch_TurtleAdd.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_TurtleAdd.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_TurtleAdd.Name = "Switch_TurtleAdd"
        Me.Switch_TurtleAdd.Ripple = True
        Me.Switch_TurtleAdd.Size = New System.Drawing.Size(58, 38)
        Me.Switch_TurtleAdd.TabIndex = 58
        Me.Switch_TurtleAdd.UseVisualStyleBackColor = True
        '
        'Lab_TurtleTarget
        '
        Me.Lab_TurtleTarget.AutoSize = False
        Me.Lab_TurtleTarget.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleTarget.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleTarget.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleTarget.IsSelectionEnabled = False
        Me.Lab_TurtleTarget.Location = New System.Drawing.Point(378, 396)
        Me.Lab_TurtleTarget.Name = "Lab_TurtleTarget"
        Me.Lab_TurtleTarget.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleTarget.TabIndex = 59
        Me.Lab_TurtleTarget.Text = "目標"
        '
        'TB_TurtleTarget
        '
        Me.TB_TurtleTarget.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_TurtleTarget.BorderRadius = 6
        Me.TB_TurtleTarget.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TurtleTarget.DefaultText = ""
        Me.TB_TurtleTarget.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_TurtleTarget.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleTarget.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_TurtleTarget.ForeColor = System.Drawing.Color.White
        Me.TB_TurtleTarget.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleTarget.Location = New System.Drawing.Point(480, 390)
        Me.TB_TurtleTarget.Name = "TB_TurtleTarget"
        Me.TB_TurtleTarget.Size = New System.Drawing.Size(60, 32)
        Me.TB_TurtleTarget.TabIndex = 60
        '
        'Lab_TurtleMultiple
        '
        Me.Lab_TurtleMultiple.AutoSize = False
        Me.Lab_TurtleMultiple.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleMultiple.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleMultiple.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleMultiple.IsSelectionEnabled = False
        Me.Lab_TurtleMultiple.Location = New System.Drawing.Point(548, 396)
        Me.Lab_TurtleMultiple.Name = "Lab_TurtleMultiple"
        Me.Lab_TurtleMultiple.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleMultiple.TabIndex = 61
        Me.Lab_TurtleMultiple.Text = "倍數"
        '
        'TB_TurtleMultiple
        '
        Me.TB_TurtleMultiple.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_TurtleMultiple.BorderRadius = 6
        Me.TB_TurtleMultiple.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TurtleMultiple.DefaultText = ""
        Me.TB_TurtleMultiple.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_TurtleMultiple.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMultiple.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_TurtleMultiple.ForeColor = System.Drawing.Color.White
        Me.TB_TurtleMultiple.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMultiple.Location = New System.Drawing.Point(650, 390)
        Me.TB_TurtleMultiple.Name = "TB_TurtleMultiple"
        Me.TB_TurtleMultiple.Size = New System.Drawing.Size(60, 32)
        Me.TB_TurtleMultiple.TabIndex = 62
        '
        'Lab_TurtleMax
        '
        Me.Lab_TurtleMax.AutoSize = False
        Me.Lab_TurtleMax.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleMax.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleMax.IsSelectionEnabled = False
        Me.Lab_TurtleMax.Location = New System.Drawing.Point(378, 434)
        Me.Lab_TurtleMax.Name = "Lab_TurtleMax"
        Me.Lab_TurtleMax.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleMax.TabIndex = 63
        Me.Lab_TurtleMax.Text = "上限"
        '
        'TB_TurtleMax
        '
        Me.TB_TurtleMax.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_TurtleMax.BorderRadius = 6
        Me.TB_TurtleMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TurtleMax.DefaultText = ""
        Me.TB_TurtleMax.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_TurtleMax.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMax.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_TurtleMax.ForeColor = System.Drawing.Color.White
        Me.TB_TurtleMax.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMax.Location = New System.Drawing.Point(480, 428)
        Me.TB_TurtleMax.Name = "TB_TurtleMax"
        Me.TB_TurtleMax.Size = New System.Drawing.Size(60, 32)
        Me.TB_TurtleMax.TabIndex = 64
        '
        'Lab_TurtleMin
        '
        Me.Lab_TurtleMin.AutoSize = False
        Me.Lab_TurtleMin.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleMin.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleMin.IsSelectionEnabled = False
        Me.Lab_TurtleMin.Location = New System.Drawing.Point(548, 434)
        Me.Lab_TurtleMin.Name = "Lab_TurtleMin"
        Me.Lab_TurtleMin.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleMin.TabIndex = 65
        Me.Lab_TurtleMin.Text = "下限"
        '
        'TB_TurtleMin
        '
        Me.TB_TurtleMin.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_TurtleMin.BorderRadius = 6
        Me.TB_TurtleMin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TurtleMin.DefaultText = ""
        Me.TB_TurtleMin.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_TurtleMin.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMin.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_TurtleMin.ForeColor = System.Drawing.Color.White
        Me.TB_TurtleMin.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleMin.Location = New System.Drawing.Point(650, 428)
        Me.TB_TurtleMin.Name = "TB_TurtleMin"
        Me.TB_TurtleMin.Size = New System.Drawing.Size(60, 32)
        Me.TB_TurtleMin.TabIndex = 66
        '
        'Lab_TurtleWeights
        '
        Me.Lab_TurtleWeights.AutoSize = False
        Me.Lab_TurtleWeights.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TurtleWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TurtleWeights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TurtleWeights.IsSelectionEnabled = False
        Me.Lab_TurtleWeights.Location = New System.Drawing.Point(378, 472)
        Me.Lab_TurtleWeights.Name = "Lab_TurtleWeights"
        Me.Lab_TurtleWeights.Size = New System.Drawing.Size(100, 22)
        Me.Lab_TurtleWeights.TabIndex = 67
        Me.Lab_TurtleWeights.Text = "權重"
        '
        'TB_TurtleWeights
        '
        Me.TB_TurtleWeights.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_TurtleWeights.BorderRadius = 6
        Me.TB_TurtleWeights.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TurtleWeights.DefaultText = ""
        Me.TB_TurtleWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_TurtleWeights.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_TurtleWeights.ForeColor = System.Drawing.Color.White
        Me.TB_TurtleWeights.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_TurtleWeights.Location = New System.Drawing.Point(480, 466)
        Me.TB_TurtleWeights.Name = "TB_TurtleWeights"
        Me.TB_TurtleWeights.Size = New System.Drawing.Size(60, 32)
        Me.TB_TurtleWeights.TabIndex = 68
        '
        'Btn_OK
        '
        Me.Btn_OK.Animated = True
        Me.Btn_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OK.BorderRadius = 6
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_OK.Location = New System.Drawing.Point(220, 540)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OK.TabIndex = 69
        Me.Btn_OK.Text = "確定"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Cancel.BorderRadius = 6
        Me.Btn_Cancel.BorderThickness = 1
        Me.Btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel.Location = New System.Drawing.Point(377, 540)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel.TabIndex = 70
        Me.Btn_Cancel.Text = "取消"
        '
        'CTAddGroupRule
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(720, 596)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTAddGroupRule"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTAddGroupRule"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Module As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_SortTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Sort As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Sort As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_SortNo As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_SortNo As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_SortItem As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_SortItem As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Lab_SortType As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_SortType As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Lab_SortGap As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_SortGap As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TimeTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Time1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Time1 As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents TB_Time1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Time2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Time2 As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents TB_Time2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Time3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Time3 As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents TB_Time3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Winter As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Winter As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_QuoteTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Quote As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Quote As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_QuoteMinute As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_QuoteMinute As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_PFTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_PF As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_PF As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_PFWeights As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_PFWeights As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Profit As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Profit As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_ProfitAdd As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_ProfitAdd As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_ProfitTarget As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitTarget As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitMultiple As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitMultiple As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitMax As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitMax As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitMin As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitMin As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitWeights As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitWeights As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_ProfitGap As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_ProfitGap As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TurtleTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Turtle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Turtle As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_TurtleAdd As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_TurtleAdd As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_TurtleTarget As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_TurtleTarget As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TurtleMultiple As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_TurtleMultiple As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TurtleMax As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_TurtleMax As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TurtleMin As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_TurtleMin As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_TurtleWeights As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_TurtleWeights As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2Button
End Class
