Partial Class CTGroupRanking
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
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Hide_Module = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Symb = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Strategy = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_On = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Off = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_StopUsed = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Reverse = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Max = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_GetNo = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_TotalOrder = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_TotalProfit = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_Weights = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_PFWeights = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Hide_DDWeights = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Cmb_SortItem = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Cmb_SortType = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(556, 40)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(20, 9)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(300, 24)
        Me.Guna2HtmlLabel1.TabIndex = 1
        Me.Guna2HtmlLabel1.Text = "群組清單設定"
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.AutoSize = False
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel2.IsSelectionEnabled = False
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(20, 50)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(400, 22)
        Me.Guna2HtmlLabel2.TabIndex = 2
        Me.Guna2HtmlLabel2.Text = "顯示欄位 (按下為隱藏)"
        '
        'Btn_Hide_Module
        '
        Me.Btn_Hide_Module.BorderRadius = 6
        Me.Btn_Hide_Module.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Module.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Module.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Module.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Module.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Module.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Module.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Module.Location = New System.Drawing.Point(20, 76)
        Me.Btn_Hide_Module.Name = "Btn_Hide_Module"
        Me.Btn_Hide_Module.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Module.TabIndex = 3
        Me.Btn_Hide_Module.Text = "模組"
        '
        'Btn_Hide_Symb
        '
        Me.Btn_Hide_Symb.BorderRadius = 6
        Me.Btn_Hide_Symb.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Symb.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Symb.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Symb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Symb.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Symb.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Symb.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Symb.Location = New System.Drawing.Point(124, 76)
        Me.Btn_Hide_Symb.Name = "Btn_Hide_Symb"
        Me.Btn_Hide_Symb.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Symb.TabIndex = 4
        Me.Btn_Hide_Symb.Text = "商品"
        '
        'Btn_Hide_Strategy
        '
        Me.Btn_Hide_Strategy.BorderRadius = 6
        Me.Btn_Hide_Strategy.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Strategy.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Strategy.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Strategy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Strategy.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Strategy.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Strategy.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Strategy.Location = New System.Drawing.Point(228, 76)
        Me.Btn_Hide_Strategy.Name = "Btn_Hide_Strategy"
        Me.Btn_Hide_Strategy.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Strategy.TabIndex = 5
        Me.Btn_Hide_Strategy.Text = "策略"
        '
        'Btn_Hide_On
        '
        Me.Btn_Hide_On.BorderRadius = 6
        Me.Btn_Hide_On.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_On.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_On.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_On.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_On.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_On.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_On.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_On.Location = New System.Drawing.Point(332, 76)
        Me.Btn_Hide_On.Name = "Btn_Hide_On"
        Me.Btn_Hide_On.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_On.TabIndex = 6
        Me.Btn_Hide_On.Text = "上架"
        '
        'Btn_Hide_Off
        '
        Me.Btn_Hide_Off.BorderRadius = 6
        Me.Btn_Hide_Off.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Off.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Off.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Off.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Off.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Off.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Off.Location = New System.Drawing.Point(436, 76)
        Me.Btn_Hide_Off.Name = "Btn_Hide_Off"
        Me.Btn_Hide_Off.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Off.TabIndex = 7
        Me.Btn_Hide_Off.Text = "下架"
        '
        'Btn_Hide_StopUsed
        '
        Me.Btn_Hide_StopUsed.BorderRadius = 6
        Me.Btn_Hide_StopUsed.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_StopUsed.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_StopUsed.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_StopUsed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_StopUsed.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_StopUsed.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_StopUsed.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_StopUsed.Location = New System.Drawing.Point(20, 116)
        Me.Btn_Hide_StopUsed.Name = "Btn_Hide_StopUsed"
        Me.Btn_Hide_StopUsed.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_StopUsed.TabIndex = 8
        Me.Btn_Hide_StopUsed.Text = "停用"
        '
        'Btn_Hide_Reverse
        '
        Me.Btn_Hide_Reverse.BorderRadius = 6
        Me.Btn_Hide_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Reverse.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Reverse.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Reverse.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Reverse.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Reverse.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Reverse.Location = New System.Drawing.Point(124, 116)
        Me.Btn_Hide_Reverse.Name = "Btn_Hide_Reverse"
        Me.Btn_Hide_Reverse.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Reverse.TabIndex = 9
        Me.Btn_Hide_Reverse.Text = "反向"
        '
        'Btn_Hide_Max
        '
        Me.Btn_Hide_Max.BorderRadius = 6
        Me.Btn_Hide_Max.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Max.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Max.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Max.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Max.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Max.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Max.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Max.Location = New System.Drawing.Point(228, 116)
        Me.Btn_Hide_Max.Name = "Btn_Hide_Max"
        Me.Btn_Hide_Max.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Max.TabIndex = 10
        Me.Btn_Hide_Max.Text = "Max"
        '
        'Btn_Hide_GetNo
        '
        Me.Btn_Hide_GetNo.BorderRadius = 6
        Me.Btn_Hide_GetNo.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_GetNo.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_GetNo.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_GetNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_GetNo.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_GetNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_GetNo.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_GetNo.Location = New System.Drawing.Point(332, 116)
        Me.Btn_Hide_GetNo.Name = "Btn_Hide_GetNo"
        Me.Btn_Hide_GetNo.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_GetNo.TabIndex = 11
        Me.Btn_Hide_GetNo.Text = "名次"
        '
        'Btn_Hide_TotalOrder
        '
        Me.Btn_Hide_TotalOrder.BorderRadius = 6
        Me.Btn_Hide_TotalOrder.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_TotalOrder.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_TotalOrder.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_TotalOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_TotalOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_TotalOrder.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_TotalOrder.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_TotalOrder.Location = New System.Drawing.Point(436, 116)
        Me.Btn_Hide_TotalOrder.Name = "Btn_Hide_TotalOrder"
        Me.Btn_Hide_TotalOrder.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_TotalOrder.TabIndex = 12
        Me.Btn_Hide_TotalOrder.Text = "總口數"
        '
        'Btn_Hide_TotalProfit
        '
        Me.Btn_Hide_TotalProfit.BorderRadius = 6
        Me.Btn_Hide_TotalProfit.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_TotalProfit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_TotalProfit.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_TotalProfit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_TotalProfit.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_TotalProfit.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_TotalProfit.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_TotalProfit.Location = New System.Drawing.Point(20, 156)
        Me.Btn_Hide_TotalProfit.Name = "Btn_Hide_TotalProfit"
        Me.Btn_Hide_TotalProfit.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_TotalProfit.TabIndex = 13
        Me.Btn_Hide_TotalProfit.Text = "淨利"
        '
        'Btn_Hide_Weights
        '
        Me.Btn_Hide_Weights.BorderRadius = 6
        Me.Btn_Hide_Weights.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_Weights.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_Weights.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_Weights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_Weights.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_Weights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_Weights.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_Weights.Location = New System.Drawing.Point(124, 156)
        Me.Btn_Hide_Weights.Name = "Btn_Hide_Weights"
        Me.Btn_Hide_Weights.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_Weights.TabIndex = 14
        Me.Btn_Hide_Weights.Text = "績效權重"
        '
        'Btn_Hide_PFWeights
        '
        Me.Btn_Hide_PFWeights.BorderRadius = 6
        Me.Btn_Hide_PFWeights.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_PFWeights.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_PFWeights.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_PFWeights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_PFWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_PFWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_PFWeights.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_PFWeights.Location = New System.Drawing.Point(228, 156)
        Me.Btn_Hide_PFWeights.Name = "Btn_Hide_PFWeights"
        Me.Btn_Hide_PFWeights.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_PFWeights.TabIndex = 15
        Me.Btn_Hide_PFWeights.Text = "損益權重"
        '
        'Btn_Hide_DDWeights
        '
        Me.Btn_Hide_DDWeights.BorderRadius = 6
        Me.Btn_Hide_DDWeights.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Hide_DDWeights.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Hide_DDWeights.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Hide_DDWeights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Hide_DDWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Hide_DDWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Hide_DDWeights.ForeColor = System.Drawing.Color.White
        Me.Btn_Hide_DDWeights.Location = New System.Drawing.Point(332, 156)
        Me.Btn_Hide_DDWeights.Name = "Btn_Hide_DDWeights"
        Me.Btn_Hide_DDWeights.Size = New System.Drawing.Size(96, 32)
        Me.Btn_Hide_DDWeights.TabIndex = 16
        Me.Btn_Hide_DDWeights.Text = "海龜權重"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.AutoSize = False
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel3.IsSelectionEnabled = False
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(20, 200)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(300, 22)
        Me.Guna2HtmlLabel3.TabIndex = 17
        Me.Guna2HtmlLabel3.Text = "排序"
        '
        'Cmb_SortItem
        '
        Me.Cmb_SortItem.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Cmb_SortItem.BorderRadius = 6
        Me.Cmb_SortItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_SortItem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_SortItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SortItem.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_SortItem.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Cmb_SortItem.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_SortItem.ForeColor = System.Drawing.Color.White
        Me.Cmb_SortItem.ItemHeight = 30
        Me.Cmb_SortItem.Items.AddRange(New Object() {"預設", "群組", "模組", "商品", "策略", "上架", "下架", "停用", "反向", "Max", "名次", "總口數", "下單口數", "淨利"})
        Me.Cmb_SortItem.Location = New System.Drawing.Point(20, 226)
        Me.Cmb_SortItem.Name = "Cmb_SortItem"
        Me.Cmb_SortItem.Size = New System.Drawing.Size(250, 36)
        Me.Cmb_SortItem.StartIndex = 0
        Me.Cmb_SortItem.TabIndex = 18
        '
        'Cmb_SortType
        '
        Me.Cmb_SortType.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Cmb_SortType.BorderRadius = 6
        Me.Cmb_SortType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_SortType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_SortType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_SortType.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_SortType.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Cmb_SortType.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_SortType.ForeColor = System.Drawing.Color.White
        Me.Cmb_SortType.ItemHeight = 30
        Me.Cmb_SortType.Items.AddRange(New Object() {"由小至大", "由大至小"})
        Me.Cmb_SortType.Location = New System.Drawing.Point(286, 226)
        Me.Cmb_SortType.Name = "Cmb_SortType"
        Me.Cmb_SortType.Size = New System.Drawing.Size(250, 36)
        Me.Cmb_SortType.StartIndex = 0
        Me.Cmb_SortType.TabIndex = 19
        '
        'Btn_OK
        '
        Me.Btn_OK.Animated = True
        Me.Btn_OK.BorderRadius = 6
        Me.Btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_OK.Location = New System.Drawing.Point(150, 300)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OK.TabIndex = 20
        Me.Btn_OK.Text = "確定"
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
        Me.Btn_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel.Location = New System.Drawing.Point(285, 300)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel.TabIndex = 21
        Me.Btn_Cancel.Text = "取消"
        '
        'CTGroupRanking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(556, 360)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Cmb_SortType)
        Me.Controls.Add(Me.Cmb_SortItem)
        Me.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Controls.Add(Me.Btn_Hide_DDWeights)
        Me.Controls.Add(Me.Btn_Hide_PFWeights)
        Me.Controls.Add(Me.Btn_Hide_Weights)
        Me.Controls.Add(Me.Btn_Hide_TotalProfit)
        Me.Controls.Add(Me.Btn_Hide_TotalOrder)
        Me.Controls.Add(Me.Btn_Hide_GetNo)
        Me.Controls.Add(Me.Btn_Hide_Max)
        Me.Controls.Add(Me.Btn_Hide_Reverse)
        Me.Controls.Add(Me.Btn_Hide_StopUsed)
        Me.Controls.Add(Me.Btn_Hide_Off)
        Me.Controls.Add(Me.Btn_Hide_On)
        Me.Controls.Add(Me.Btn_Hide_Strategy)
        Me.Controls.Add(Me.Btn_Hide_Symb)
        Me.Controls.Add(Me.Btn_Hide_Module)
        Me.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTGroupRanking"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTGroupRanking"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Hide_Module As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Symb As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Strategy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_On As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Off As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_StopUsed As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Max As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_GetNo As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_TotalOrder As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_TotalProfit As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_Weights As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_PFWeights As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Hide_DDWeights As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_SortItem As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Cmb_SortType As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2Button
End Class
