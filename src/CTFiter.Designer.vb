Partial Class CTFiter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTFiter))
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Sort_Strategy = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Reverse = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Max = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_OrderQty = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Weights = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_OrderProfit = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_WinRatio = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_WinLossRatio = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Ex = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Kelly = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Risk = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Ev = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Profit = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_DD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_MDD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_RDD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva4 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva6 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva7 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva8 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva9 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Sort_Eva10 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Show_Symb = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Strategy = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_OnOff = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Reverse = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Max = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Weights = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_OrderQty = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_EntryDay = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_AvgPrice = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_OrderProfit = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_WinRatio = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_WinLossRatio = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Ex = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Kelly = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Risk = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Ev = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Profit = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_DD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_MDD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_RDD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva4 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva6 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva7 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva8 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva9 = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Show_Eva10 = New Guna.UI2.WinForms.Guna2Button()
        Me.ImgBtn_Arrow1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Tb_Name01 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name02 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name03 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name04 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name05 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name06 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name07 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name08 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name09 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Tb_Name10 = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.Guna2Panel1.Size = New System.Drawing.Size(916, 40)
        Me.Guna2Panel1.TabIndex = 1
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
        Me.Guna2HtmlLabel1.TabIndex = 2
        Me.Guna2HtmlLabel1.Text = "排序顯示設定"
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.AutoSize = False
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel2.IsSelectionEnabled = False
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(20, 48)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(300, 22)
        Me.Guna2HtmlLabel2.TabIndex = 3
        Me.Guna2HtmlLabel2.Text = "排序"
        '
        'Btn_Sort_Strategy
        '
        Me.Btn_Sort_Strategy.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Strategy.BorderRadius = 6
        Me.Btn_Sort_Strategy.BorderThickness = 1
        Me.Btn_Sort_Strategy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Strategy.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Strategy.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Strategy.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Strategy.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Strategy.Location = New System.Drawing.Point(20, 72)
        Me.Btn_Sort_Strategy.Name = "Btn_Sort_Strategy"
        Me.Btn_Sort_Strategy.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Strategy.TabIndex = 4
        Me.Btn_Sort_Strategy.Text = "策略"
        '
        'Btn_Sort_Reverse
        '
        Me.Btn_Sort_Reverse.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Reverse.BorderRadius = 6
        Me.Btn_Sort_Reverse.BorderThickness = 1
        Me.Btn_Sort_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Reverse.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Reverse.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Reverse.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Reverse.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Reverse.Location = New System.Drawing.Point(108, 72)
        Me.Btn_Sort_Reverse.Name = "Btn_Sort_Reverse"
        Me.Btn_Sort_Reverse.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Reverse.TabIndex = 5
        Me.Btn_Sort_Reverse.Text = "反向"
        '
        'Btn_Sort_Max
        '
        Me.Btn_Sort_Max.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Max.BorderRadius = 6
        Me.Btn_Sort_Max.BorderThickness = 1
        Me.Btn_Sort_Max.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Max.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Max.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Max.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Max.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Max.Location = New System.Drawing.Point(196, 72)
        Me.Btn_Sort_Max.Name = "Btn_Sort_Max"
        Me.Btn_Sort_Max.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Max.TabIndex = 6
        Me.Btn_Sort_Max.Text = "Max"
        '
        'Btn_Sort_OrderQty
        '
        Me.Btn_Sort_OrderQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_OrderQty.BorderRadius = 6
        Me.Btn_Sort_OrderQty.BorderThickness = 1
        Me.Btn_Sort_OrderQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_OrderQty.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_OrderQty.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_OrderQty.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_OrderQty.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_OrderQty.Location = New System.Drawing.Point(284, 72)
        Me.Btn_Sort_OrderQty.Name = "Btn_Sort_OrderQty"
        Me.Btn_Sort_OrderQty.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_OrderQty.TabIndex = 7
        Me.Btn_Sort_OrderQty.Text = "持倉"
        '
        'Btn_Sort_Weights
        '
        Me.Btn_Sort_Weights.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Weights.BorderRadius = 6
        Me.Btn_Sort_Weights.BorderThickness = 1
        Me.Btn_Sort_Weights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Weights.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Weights.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Weights.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Weights.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Weights.Location = New System.Drawing.Point(372, 72)
        Me.Btn_Sort_Weights.Name = "Btn_Sort_Weights"
        Me.Btn_Sort_Weights.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Weights.TabIndex = 8
        Me.Btn_Sort_Weights.Text = "權重"
        '
        'Btn_Sort_OrderProfit
        '
        Me.Btn_Sort_OrderProfit.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_OrderProfit.BorderRadius = 6
        Me.Btn_Sort_OrderProfit.BorderThickness = 1
        Me.Btn_Sort_OrderProfit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_OrderProfit.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_OrderProfit.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_OrderProfit.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_OrderProfit.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_OrderProfit.Location = New System.Drawing.Point(460, 72)
        Me.Btn_Sort_OrderProfit.Name = "Btn_Sort_OrderProfit"
        Me.Btn_Sort_OrderProfit.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_OrderProfit.TabIndex = 9
        Me.Btn_Sort_OrderProfit.Text = "損益"
        '
        'Btn_Sort_WinRatio
        '
        Me.Btn_Sort_WinRatio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_WinRatio.BorderRadius = 6
        Me.Btn_Sort_WinRatio.BorderThickness = 1
        Me.Btn_Sort_WinRatio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_WinRatio.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_WinRatio.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_WinRatio.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_WinRatio.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_WinRatio.Location = New System.Drawing.Point(548, 72)
        Me.Btn_Sort_WinRatio.Name = "Btn_Sort_WinRatio"
        Me.Btn_Sort_WinRatio.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_WinRatio.TabIndex = 10
        Me.Btn_Sort_WinRatio.Text = "勝率"
        '
        'Btn_Sort_WinLossRatio
        '
        Me.Btn_Sort_WinLossRatio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_WinLossRatio.BorderRadius = 6
        Me.Btn_Sort_WinLossRatio.BorderThickness = 1
        Me.Btn_Sort_WinLossRatio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_WinLossRatio.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_WinLossRatio.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_WinLossRatio.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_WinLossRatio.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_WinLossRatio.Location = New System.Drawing.Point(636, 72)
        Me.Btn_Sort_WinLossRatio.Name = "Btn_Sort_WinLossRatio"
        Me.Btn_Sort_WinLossRatio.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_WinLossRatio.TabIndex = 11
        Me.Btn_Sort_WinLossRatio.Text = "盈虧比"
        '
        'Btn_Sort_Ex
        '
        Me.Btn_Sort_Ex.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Ex.BorderRadius = 6
        Me.Btn_Sort_Ex.BorderThickness = 1
        Me.Btn_Sort_Ex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Ex.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Ex.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Ex.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Ex.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Ex.Location = New System.Drawing.Point(724, 72)
        Me.Btn_Sort_Ex.Name = "Btn_Sort_Ex"
        Me.Btn_Sort_Ex.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Ex.TabIndex = 12
        Me.Btn_Sort_Ex.Text = "期望值"
        '
        'Btn_Sort_Kelly
        '
        Me.Btn_Sort_Kelly.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Kelly.BorderRadius = 6
        Me.Btn_Sort_Kelly.BorderThickness = 1
        Me.Btn_Sort_Kelly.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Kelly.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Kelly.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Kelly.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Kelly.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Kelly.Location = New System.Drawing.Point(812, 72)
        Me.Btn_Sort_Kelly.Name = "Btn_Sort_Kelly"
        Me.Btn_Sort_Kelly.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Kelly.TabIndex = 13
        Me.Btn_Sort_Kelly.Text = "Kelly值"
        '
        'Btn_Sort_Risk
        '
        Me.Btn_Sort_Risk.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Risk.BorderRadius = 6
        Me.Btn_Sort_Risk.BorderThickness = 1
        Me.Btn_Sort_Risk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Risk.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Risk.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Risk.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Risk.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Risk.Location = New System.Drawing.Point(20, 106)
        Me.Btn_Sort_Risk.Name = "Btn_Sort_Risk"
        Me.Btn_Sort_Risk.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Risk.TabIndex = 14
        Me.Btn_Sort_Risk.Text = "Risk值"
        '
        'Btn_Sort_Ev
        '
        Me.Btn_Sort_Ev.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Ev.BorderRadius = 6
        Me.Btn_Sort_Ev.BorderThickness = 1
        Me.Btn_Sort_Ev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Ev.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Ev.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Ev.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Ev.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Ev.Location = New System.Drawing.Point(108, 106)
        Me.Btn_Sort_Ev.Name = "Btn_Sort_Ev"
        Me.Btn_Sort_Ev.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Ev.TabIndex = 15
        Me.Btn_Sort_Ev.Text = "評價值"
        '
        'Btn_Sort_Profit
        '
        Me.Btn_Sort_Profit.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Profit.BorderRadius = 6
        Me.Btn_Sort_Profit.BorderThickness = 1
        Me.Btn_Sort_Profit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Profit.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Profit.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Profit.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Profit.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Profit.Location = New System.Drawing.Point(196, 106)
        Me.Btn_Sort_Profit.Name = "Btn_Sort_Profit"
        Me.Btn_Sort_Profit.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Profit.TabIndex = 16
        Me.Btn_Sort_Profit.Text = "淨利"
        '
        'Btn_Sort_DD
        '
        Me.Btn_Sort_DD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_DD.BorderRadius = 6
        Me.Btn_Sort_DD.BorderThickness = 1
        Me.Btn_Sort_DD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_DD.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_DD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_DD.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_DD.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_DD.Location = New System.Drawing.Point(284, 106)
        Me.Btn_Sort_DD.Name = "Btn_Sort_DD"
        Me.Btn_Sort_DD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_DD.TabIndex = 17
        Me.Btn_Sort_DD.Text = "回檔"
        '
        'Btn_Sort_MDD
        '
        Me.Btn_Sort_MDD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_MDD.BorderRadius = 6
        Me.Btn_Sort_MDD.BorderThickness = 1
        Me.Btn_Sort_MDD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_MDD.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_MDD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_MDD.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_MDD.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_MDD.Location = New System.Drawing.Point(372, 106)
        Me.Btn_Sort_MDD.Name = "Btn_Sort_MDD"
        Me.Btn_Sort_MDD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_MDD.TabIndex = 18
        Me.Btn_Sort_MDD.Text = "MDD"
        '
        'Btn_Sort_RDD
        '
        Me.Btn_Sort_RDD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_RDD.BorderRadius = 6
        Me.Btn_Sort_RDD.BorderThickness = 1
        Me.Btn_Sort_RDD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_RDD.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_RDD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_RDD.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_RDD.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_RDD.Location = New System.Drawing.Point(460, 106)
        Me.Btn_Sort_RDD.Name = "Btn_Sort_RDD"
        Me.Btn_Sort_RDD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_RDD.TabIndex = 19
        Me.Btn_Sort_RDD.Text = "RDD"
        '
        'Btn_Sort_Eva1
        '
        Me.Btn_Sort_Eva1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva1.BorderRadius = 6
        Me.Btn_Sort_Eva1.BorderThickness = 1
        Me.Btn_Sort_Eva1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva1.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva1.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva1.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva1.Location = New System.Drawing.Point(20, 140)
        Me.Btn_Sort_Eva1.Name = "Btn_Sort_Eva1"
        Me.Btn_Sort_Eva1.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva1.TabIndex = 20
        Me.Btn_Sort_Eva1.Text = "自訂1"
        '
        'Btn_Sort_Eva2
        '
        Me.Btn_Sort_Eva2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva2.BorderRadius = 6
        Me.Btn_Sort_Eva2.BorderThickness = 1
        Me.Btn_Sort_Eva2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva2.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva2.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva2.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva2.Location = New System.Drawing.Point(108, 140)
        Me.Btn_Sort_Eva2.Name = "Btn_Sort_Eva2"
        Me.Btn_Sort_Eva2.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva2.TabIndex = 21
        Me.Btn_Sort_Eva2.Text = "自訂2"
        '
        'Btn_Sort_Eva3
        '
        Me.Btn_Sort_Eva3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva3.BorderRadius = 6
        Me.Btn_Sort_Eva3.BorderThickness = 1
        Me.Btn_Sort_Eva3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva3.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva3.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva3.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva3.Location = New System.Drawing.Point(196, 140)
        Me.Btn_Sort_Eva3.Name = "Btn_Sort_Eva3"
        Me.Btn_Sort_Eva3.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva3.TabIndex = 22
        Me.Btn_Sort_Eva3.Text = "自訂3"
        '
        'Btn_Sort_Eva4
        '
        Me.Btn_Sort_Eva4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva4.BorderRadius = 6
        Me.Btn_Sort_Eva4.BorderThickness = 1
        Me.Btn_Sort_Eva4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva4.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva4.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva4.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva4.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva4.Location = New System.Drawing.Point(284, 140)
        Me.Btn_Sort_Eva4.Name = "Btn_Sort_Eva4"
        Me.Btn_Sort_Eva4.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva4.TabIndex = 23
        Me.Btn_Sort_Eva4.Text = "自訂4"
        '
        'Btn_Sort_Eva5
        '
        Me.Btn_Sort_Eva5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva5.BorderRadius = 6
        Me.Btn_Sort_Eva5.BorderThickness = 1
        Me.Btn_Sort_Eva5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva5.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva5.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva5.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva5.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva5.Location = New System.Drawing.Point(372, 140)
        Me.Btn_Sort_Eva5.Name = "Btn_Sort_Eva5"
        Me.Btn_Sort_Eva5.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva5.TabIndex = 24
        Me.Btn_Sort_Eva5.Text = "自訂5"
        '
        'Btn_Sort_Eva6
        '
        Me.Btn_Sort_Eva6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva6.BorderRadius = 6
        Me.Btn_Sort_Eva6.BorderThickness = 1
        Me.Btn_Sort_Eva6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva6.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva6.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva6.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva6.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva6.Location = New System.Drawing.Point(460, 140)
        Me.Btn_Sort_Eva6.Name = "Btn_Sort_Eva6"
        Me.Btn_Sort_Eva6.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva6.TabIndex = 25
        Me.Btn_Sort_Eva6.Text = "自訂6"
        '
        'Btn_Sort_Eva7
        '
        Me.Btn_Sort_Eva7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva7.BorderRadius = 6
        Me.Btn_Sort_Eva7.BorderThickness = 1
        Me.Btn_Sort_Eva7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva7.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva7.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva7.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva7.Location = New System.Drawing.Point(548, 140)
        Me.Btn_Sort_Eva7.Name = "Btn_Sort_Eva7"
        Me.Btn_Sort_Eva7.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva7.TabIndex = 26
        Me.Btn_Sort_Eva7.Text = "自訂7"
        '
        'Btn_Sort_Eva8
        '
        Me.Btn_Sort_Eva8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva8.BorderRadius = 6
        Me.Btn_Sort_Eva8.BorderThickness = 1
        Me.Btn_Sort_Eva8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva8.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva8.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva8.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva8.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva8.Location = New System.Drawing.Point(636, 140)
        Me.Btn_Sort_Eva8.Name = "Btn_Sort_Eva8"
        Me.Btn_Sort_Eva8.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva8.TabIndex = 27
        Me.Btn_Sort_Eva8.Text = "自訂8"
        '
        'Btn_Sort_Eva9
        '
        Me.Btn_Sort_Eva9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva9.BorderRadius = 6
        Me.Btn_Sort_Eva9.BorderThickness = 1
        Me.Btn_Sort_Eva9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva9.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva9.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva9.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva9.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva9.Location = New System.Drawing.Point(724, 140)
        Me.Btn_Sort_Eva9.Name = "Btn_Sort_Eva9"
        Me.Btn_Sort_Eva9.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva9.TabIndex = 28
        Me.Btn_Sort_Eva9.Text = "自訂9"
        '
        'Btn_Sort_Eva10
        '
        Me.Btn_Sort_Eva10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Sort_Eva10.BorderRadius = 6
        Me.Btn_Sort_Eva10.BorderThickness = 1
        Me.Btn_Sort_Eva10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Sort_Eva10.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Sort_Eva10.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Sort_Eva10.ForeColor = System.Drawing.Color.White
        Me.Btn_Sort_Eva10.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Sort_Eva10.Location = New System.Drawing.Point(812, 140)
        Me.Btn_Sort_Eva10.Name = "Btn_Sort_Eva10"
        Me.Btn_Sort_Eva10.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Sort_Eva10.TabIndex = 29
        Me.Btn_Sort_Eva10.Text = "自訂10"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.AutoSize = False
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel3.IsSelectionEnabled = False
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(20, 182)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(300, 22)
        Me.Guna2HtmlLabel3.TabIndex = 30
        Me.Guna2HtmlLabel3.Text = "顯示欄位"
        '
        'Btn_Show_Symb
        '
        Me.Btn_Show_Symb.BorderRadius = 6
        Me.Btn_Show_Symb.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Symb.Checked = True
        Me.Btn_Show_Symb.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Symb.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Symb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Symb.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Symb.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Symb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Symb.Location = New System.Drawing.Point(20, 206)
        Me.Btn_Show_Symb.Name = "Btn_Show_Symb"
        Me.Btn_Show_Symb.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Symb.TabIndex = 31
        Me.Btn_Show_Symb.Text = "商品"
        '
        'Btn_Show_Strategy
        '
        Me.Btn_Show_Strategy.BorderRadius = 6
        Me.Btn_Show_Strategy.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Strategy.Checked = True
        Me.Btn_Show_Strategy.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Strategy.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Strategy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Strategy.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Strategy.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Strategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Strategy.Location = New System.Drawing.Point(108, 206)
        Me.Btn_Show_Strategy.Name = "Btn_Show_Strategy"
        Me.Btn_Show_Strategy.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Strategy.TabIndex = 32
        Me.Btn_Show_Strategy.Text = "策略"
        '
        'Btn_Show_OnOff
        '
        Me.Btn_Show_OnOff.BorderRadius = 6
        Me.Btn_Show_OnOff.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_OnOff.Checked = True
        Me.Btn_Show_OnOff.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_OnOff.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_OnOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_OnOff.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_OnOff.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_OnOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_OnOff.Location = New System.Drawing.Point(196, 206)
        Me.Btn_Show_OnOff.Name = "Btn_Show_OnOff"
        Me.Btn_Show_OnOff.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_OnOff.TabIndex = 33
        Me.Btn_Show_OnOff.Text = "狀態"
        '
        'Btn_Show_Reverse
        '
        Me.Btn_Show_Reverse.BorderRadius = 6
        Me.Btn_Show_Reverse.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Reverse.Checked = True
        Me.Btn_Show_Reverse.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Reverse.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Reverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Reverse.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Reverse.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Reverse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Reverse.Location = New System.Drawing.Point(284, 206)
        Me.Btn_Show_Reverse.Name = "Btn_Show_Reverse"
        Me.Btn_Show_Reverse.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Reverse.TabIndex = 34
        Me.Btn_Show_Reverse.Text = "反向"
        '
        'Btn_Show_Max
        '
        Me.Btn_Show_Max.BorderRadius = 6
        Me.Btn_Show_Max.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Max.Checked = True
        Me.Btn_Show_Max.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Max.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Max.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Max.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Max.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Max.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Max.Location = New System.Drawing.Point(372, 206)
        Me.Btn_Show_Max.Name = "Btn_Show_Max"
        Me.Btn_Show_Max.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Max.TabIndex = 35
        Me.Btn_Show_Max.Text = "Max"
        '
        'Btn_Show_Weights
        '
        Me.Btn_Show_Weights.BorderRadius = 6
        Me.Btn_Show_Weights.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Weights.Checked = True
        Me.Btn_Show_Weights.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Weights.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Weights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Weights.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Weights.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Weights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Weights.Location = New System.Drawing.Point(460, 206)
        Me.Btn_Show_Weights.Name = "Btn_Show_Weights"
        Me.Btn_Show_Weights.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Weights.TabIndex = 36
        Me.Btn_Show_Weights.Text = "權重"
        '
        'Btn_Show_OrderQty
        '
        Me.Btn_Show_OrderQty.BorderRadius = 6
        Me.Btn_Show_OrderQty.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_OrderQty.Checked = True
        Me.Btn_Show_OrderQty.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_OrderQty.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_OrderQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_OrderQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_OrderQty.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_OrderQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_OrderQty.Location = New System.Drawing.Point(548, 206)
        Me.Btn_Show_OrderQty.Name = "Btn_Show_OrderQty"
        Me.Btn_Show_OrderQty.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_OrderQty.TabIndex = 37
        Me.Btn_Show_OrderQty.Text = "持倉"
        '
        'Btn_Show_EntryDay
        '
        Me.Btn_Show_EntryDay.BorderRadius = 6
        Me.Btn_Show_EntryDay.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_EntryDay.Checked = True
        Me.Btn_Show_EntryDay.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_EntryDay.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_EntryDay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_EntryDay.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_EntryDay.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_EntryDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_EntryDay.Location = New System.Drawing.Point(636, 206)
        Me.Btn_Show_EntryDay.Name = "Btn_Show_EntryDay"
        Me.Btn_Show_EntryDay.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_EntryDay.TabIndex = 38
        Me.Btn_Show_EntryDay.Text = "進場日"
        '
        'Btn_Show_AvgPrice
        '
        Me.Btn_Show_AvgPrice.BorderRadius = 6
        Me.Btn_Show_AvgPrice.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_AvgPrice.Checked = True
        Me.Btn_Show_AvgPrice.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_AvgPrice.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_AvgPrice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_AvgPrice.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_AvgPrice.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_AvgPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_AvgPrice.Location = New System.Drawing.Point(724, 206)
        Me.Btn_Show_AvgPrice.Name = "Btn_Show_AvgPrice"
        Me.Btn_Show_AvgPrice.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_AvgPrice.TabIndex = 39
        Me.Btn_Show_AvgPrice.Text = "均價"
        '
        'Btn_Show_OrderProfit
        '
        Me.Btn_Show_OrderProfit.BorderRadius = 6
        Me.Btn_Show_OrderProfit.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_OrderProfit.Checked = True
        Me.Btn_Show_OrderProfit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_OrderProfit.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_OrderProfit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_OrderProfit.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_OrderProfit.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_OrderProfit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_OrderProfit.Location = New System.Drawing.Point(812, 206)
        Me.Btn_Show_OrderProfit.Name = "Btn_Show_OrderProfit"
        Me.Btn_Show_OrderProfit.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_OrderProfit.TabIndex = 40
        Me.Btn_Show_OrderProfit.Text = "損益"
        '
        'Btn_Show_WinRatio
        '
        Me.Btn_Show_WinRatio.BorderRadius = 6
        Me.Btn_Show_WinRatio.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_WinRatio.Checked = True
        Me.Btn_Show_WinRatio.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_WinRatio.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_WinRatio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_WinRatio.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_WinRatio.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_WinRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_WinRatio.Location = New System.Drawing.Point(20, 240)
        Me.Btn_Show_WinRatio.Name = "Btn_Show_WinRatio"
        Me.Btn_Show_WinRatio.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_WinRatio.TabIndex = 41
        Me.Btn_Show_WinRatio.Text = "勝率"
        '
        'Btn_Show_WinLossRatio
        '
        Me.Btn_Show_WinLossRatio.BorderRadius = 6
        Me.Btn_Show_WinLossRatio.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_WinLossRatio.Checked = True
        Me.Btn_Show_WinLossRatio.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_WinLossRatio.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_WinLossRatio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_WinLossRatio.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_WinLossRatio.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_WinLossRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_WinLossRatio.Location = New System.Drawing.Point(108, 240)
        Me.Btn_Show_WinLossRatio.Name = "Btn_Show_WinLossRatio"
        Me.Btn_Show_WinLossRatio.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_WinLossRatio.TabIndex = 42
        Me.Btn_Show_WinLossRatio.Text = "盈虧比"
        '
        'Btn_Show_Ex
        '
        Me.Btn_Show_Ex.BorderRadius = 6
        Me.Btn_Show_Ex.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Ex.Checked = True
        Me.Btn_Show_Ex.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Ex.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Ex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Ex.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Ex.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Ex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Ex.Location = New System.Drawing.Point(196, 240)
        Me.Btn_Show_Ex.Name = "Btn_Show_Ex"
        Me.Btn_Show_Ex.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Ex.TabIndex = 43
        Me.Btn_Show_Ex.Text = "期望值"
        '
        'Btn_Show_Kelly
        '
        Me.Btn_Show_Kelly.BorderRadius = 6
        Me.Btn_Show_Kelly.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Kelly.Checked = True
        Me.Btn_Show_Kelly.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Kelly.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Kelly.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Kelly.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Kelly.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Kelly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Kelly.Location = New System.Drawing.Point(284, 240)
        Me.Btn_Show_Kelly.Name = "Btn_Show_Kelly"
        Me.Btn_Show_Kelly.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Kelly.TabIndex = 44
        Me.Btn_Show_Kelly.Text = "Kelly值"
        '
        'Btn_Show_Risk
        '
        Me.Btn_Show_Risk.BorderRadius = 6
        Me.Btn_Show_Risk.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Risk.Checked = True
        Me.Btn_Show_Risk.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Risk.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Risk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Risk.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Risk.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Risk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Risk.Location = New System.Drawing.Point(372, 240)
        Me.Btn_Show_Risk.Name = "Btn_Show_Risk"
        Me.Btn_Show_Risk.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Risk.TabIndex = 45
        Me.Btn_Show_Risk.Text = "Risk值"
        '
        'Btn_Show_Ev
        '
        Me.Btn_Show_Ev.BorderRadius = 6
        Me.Btn_Show_Ev.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Ev.Checked = True
        Me.Btn_Show_Ev.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Ev.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Ev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Ev.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Ev.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Ev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Ev.Location = New System.Drawing.Point(460, 240)
        Me.Btn_Show_Ev.Name = "Btn_Show_Ev"
        Me.Btn_Show_Ev.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Ev.TabIndex = 46
        Me.Btn_Show_Ev.Text = "評價值"
        '
        'Btn_Show_Profit
        '
        Me.Btn_Show_Profit.BorderRadius = 6
        Me.Btn_Show_Profit.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Profit.Checked = True
        Me.Btn_Show_Profit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Profit.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Profit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Profit.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Profit.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Profit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Profit.Location = New System.Drawing.Point(548, 240)
        Me.Btn_Show_Profit.Name = "Btn_Show_Profit"
        Me.Btn_Show_Profit.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Profit.TabIndex = 47
        Me.Btn_Show_Profit.Text = "淨利"
        '
        'Btn_Show_DD
        '
        Me.Btn_Show_DD.BorderRadius = 6
        Me.Btn_Show_DD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_DD.Checked = True
        Me.Btn_Show_DD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_DD.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_DD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_DD.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_DD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_DD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_DD.Location = New System.Drawing.Point(636, 240)
        Me.Btn_Show_DD.Name = "Btn_Show_DD"
        Me.Btn_Show_DD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_DD.TabIndex = 48
        Me.Btn_Show_DD.Text = "回檔"
        '
        'Btn_Show_MDD
        '
        Me.Btn_Show_MDD.BorderRadius = 6
        Me.Btn_Show_MDD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_MDD.Checked = True
        Me.Btn_Show_MDD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_MDD.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_MDD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_MDD.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_MDD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_MDD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_MDD.Location = New System.Drawing.Point(724, 240)
        Me.Btn_Show_MDD.Name = "Btn_Show_MDD"
        Me.Btn_Show_MDD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_MDD.TabIndex = 49
        Me.Btn_Show_MDD.Text = "MDD"
        '
        'Btn_Show_RDD
        '
        Me.Btn_Show_RDD.BorderRadius = 6
        Me.Btn_Show_RDD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_RDD.Checked = True
        Me.Btn_Show_RDD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_RDD.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_RDD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_RDD.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_RDD.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_RDD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_RDD.Location = New System.Drawing.Point(812, 240)
        Me.Btn_Show_RDD.Name = "Btn_Show_RDD"
        Me.Btn_Show_RDD.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_RDD.TabIndex = 50
        Me.Btn_Show_RDD.Text = "RDD"
        '
        'Btn_Show_Eva1
        '
        Me.Btn_Show_Eva1.BorderRadius = 6
        Me.Btn_Show_Eva1.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva1.Checked = True
        Me.Btn_Show_Eva1.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva1.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva1.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva1.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva1.Location = New System.Drawing.Point(20, 274)
        Me.Btn_Show_Eva1.Name = "Btn_Show_Eva1"
        Me.Btn_Show_Eva1.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva1.TabIndex = 51
        Me.Btn_Show_Eva1.Text = "自訂1"
        '
        'Btn_Show_Eva2
        '
        Me.Btn_Show_Eva2.BorderRadius = 6
        Me.Btn_Show_Eva2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva2.Checked = True
        Me.Btn_Show_Eva2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva2.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva2.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva2.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva2.Location = New System.Drawing.Point(108, 274)
        Me.Btn_Show_Eva2.Name = "Btn_Show_Eva2"
        Me.Btn_Show_Eva2.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva2.TabIndex = 52
        Me.Btn_Show_Eva2.Text = "自訂2"
        '
        'Btn_Show_Eva3
        '
        Me.Btn_Show_Eva3.BorderRadius = 6
        Me.Btn_Show_Eva3.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva3.Checked = True
        Me.Btn_Show_Eva3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva3.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva3.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva3.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva3.Location = New System.Drawing.Point(196, 274)
        Me.Btn_Show_Eva3.Name = "Btn_Show_Eva3"
        Me.Btn_Show_Eva3.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva3.TabIndex = 53
        Me.Btn_Show_Eva3.Text = "自訂3"
        '
        'Btn_Show_Eva4
        '
        Me.Btn_Show_Eva4.BorderRadius = 6
        Me.Btn_Show_Eva4.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva4.Checked = True
        Me.Btn_Show_Eva4.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva4.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva4.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva4.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva4.Location = New System.Drawing.Point(284, 274)
        Me.Btn_Show_Eva4.Name = "Btn_Show_Eva4"
        Me.Btn_Show_Eva4.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva4.TabIndex = 54
        Me.Btn_Show_Eva4.Text = "自訂4"
        '
        'Btn_Show_Eva5
        '
        Me.Btn_Show_Eva5.BorderRadius = 6
        Me.Btn_Show_Eva5.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva5.Checked = True
        Me.Btn_Show_Eva5.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva5.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva5.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva5.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva5.Location = New System.Drawing.Point(372, 274)
        Me.Btn_Show_Eva5.Name = "Btn_Show_Eva5"
        Me.Btn_Show_Eva5.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva5.TabIndex = 55
        Me.Btn_Show_Eva5.Text = "自訂5"
        '
        'Btn_Show_Eva6
        '
        Me.Btn_Show_Eva6.BorderRadius = 6
        Me.Btn_Show_Eva6.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva6.Checked = True
        Me.Btn_Show_Eva6.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva6.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva6.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva6.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva6.Location = New System.Drawing.Point(460, 274)
        Me.Btn_Show_Eva6.Name = "Btn_Show_Eva6"
        Me.Btn_Show_Eva6.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva6.TabIndex = 56
        Me.Btn_Show_Eva6.Text = "自訂6"
        '
        'Btn_Show_Eva7
        '
        Me.Btn_Show_Eva7.BorderRadius = 6
        Me.Btn_Show_Eva7.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva7.Checked = True
        Me.Btn_Show_Eva7.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva7.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva7.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva7.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva7.Location = New System.Drawing.Point(548, 274)
        Me.Btn_Show_Eva7.Name = "Btn_Show_Eva7"
        Me.Btn_Show_Eva7.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva7.TabIndex = 57
        Me.Btn_Show_Eva7.Text = "自訂7"
        '
        'Btn_Show_Eva8
        '
        Me.Btn_Show_Eva8.BorderRadius = 6
        Me.Btn_Show_Eva8.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva8.Checked = True
        Me.Btn_Show_Eva8.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva8.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva8.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva8.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva8.Location = New System.Drawing.Point(636, 274)
        Me.Btn_Show_Eva8.Name = "Btn_Show_Eva8"
        Me.Btn_Show_Eva8.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva8.TabIndex = 58
        Me.Btn_Show_Eva8.Text = "自訂8"
        '
        'Btn_Show_Eva9
        '
        Me.Btn_Show_Eva9.BorderRadius = 6
        Me.Btn_Show_Eva9.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva9.Checked = True
        Me.Btn_Show_Eva9.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva9.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva9.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva9.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva9.Location = New System.Drawing.Point(724, 274)
        Me.Btn_Show_Eva9.Name = "Btn_Show_Eva9"
        Me.Btn_Show_Eva9.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva9.TabIndex = 59
        Me.Btn_Show_Eva9.Text = "自訂9"
        '
        'Btn_Show_Eva10
        '
        Me.Btn_Show_Eva10.BorderRadius = 6
        Me.Btn_Show_Eva10.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Show_Eva10.Checked = True
        Me.Btn_Show_Eva10.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Show_Eva10.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Show_Eva10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Show_Eva10.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Show_Eva10.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Show_Eva10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Show_Eva10.Location = New System.Drawing.Point(812, 274)
        Me.Btn_Show_Eva10.Name = "Btn_Show_Eva10"
        Me.Btn_Show_Eva10.Size = New System.Drawing.Size(84, 30)
        Me.Btn_Show_Eva10.TabIndex = 60
        Me.Btn_Show_Eva10.Text = "自訂10"
        '
        'ImgBtn_Arrow1
        '
        Me.ImgBtn_Arrow1.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Arrow1.CheckedState.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_Arrow1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Arrow1.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Arrow1.Image = CType(resources.GetObject("ImgBtn_Arrow1.Image"), System.Drawing.Image)
        Me.ImgBtn_Arrow1.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_Arrow1.ImageRotate = 0!
        Me.ImgBtn_Arrow1.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_Arrow1.Location = New System.Drawing.Point(20, 324)
        Me.ImgBtn_Arrow1.Name = "ImgBtn_Arrow1"
        Me.ImgBtn_Arrow1.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Arrow1.Size = New System.Drawing.Size(26, 38)
        Me.ImgBtn_Arrow1.TabIndex = 61
        Me.ImgBtn_Arrow1.UseTransparentBackground = True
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
        Me.Btn_OK.Location = New System.Drawing.Point(646, 324)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OK.TabIndex = 62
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
        Me.Btn_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Cancel.Location = New System.Drawing.Point(775, 324)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel.TabIndex = 63
        Me.Btn_Cancel.Text = "取消"
        '
        'Tb_Name01
        '
        Me.Tb_Name01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name01.BorderRadius = 6
        Me.Tb_Name01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name01.DefaultText = ""
        Me.Tb_Name01.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name01.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name01.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name01.ForeColor = System.Drawing.Color.White
        Me.Tb_Name01.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name01.Location = New System.Drawing.Point(20, 382)
        Me.Tb_Name01.Name = "Tb_Name01"
        Me.Tb_Name01.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name01.PlaceholderText = "自訂1"
        Me.Tb_Name01.SelectedText = ""
        Me.Tb_Name01.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name01.TabIndex = 64
        '
        'Tb_Name02
        '
        Me.Tb_Name02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name02.BorderRadius = 6
        Me.Tb_Name02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name02.DefaultText = ""
        Me.Tb_Name02.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name02.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name02.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name02.ForeColor = System.Drawing.Color.White
        Me.Tb_Name02.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name02.Location = New System.Drawing.Point(108, 382)
        Me.Tb_Name02.Name = "Tb_Name02"
        Me.Tb_Name02.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name02.PlaceholderText = "自訂2"
        Me.Tb_Name02.SelectedText = ""
        Me.Tb_Name02.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name02.TabIndex = 65
        '
        'Tb_Name03
        '
        Me.Tb_Name03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name03.BorderRadius = 6
        Me.Tb_Name03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name03.DefaultText = ""
        Me.Tb_Name03.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name03.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name03.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name03.ForeColor = System.Drawing.Color.White
        Me.Tb_Name03.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name03.Location = New System.Drawing.Point(196, 382)
        Me.Tb_Name03.Name = "Tb_Name03"
        Me.Tb_Name03.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name03.PlaceholderText = "自訂3"
        Me.Tb_Name03.SelectedText = ""
        Me.Tb_Name03.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name03.TabIndex = 66
        '
        'Tb_Name04
        '
        Me.Tb_Name04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name04.BorderRadius = 6
        Me.Tb_Name04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name04.DefaultText = ""
        Me.Tb_Name04.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name04.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name04.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name04.ForeColor = System.Drawing.Color.White
        Me.Tb_Name04.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name04.Location = New System.Drawing.Point(284, 382)
        Me.Tb_Name04.Name = "Tb_Name04"
        Me.Tb_Name04.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name04.PlaceholderText = "自訂4"
        Me.Tb_Name04.SelectedText = ""
        Me.Tb_Name04.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name04.TabIndex = 67
        '
        'Tb_Name05
        '
        Me.Tb_Name05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name05.BorderRadius = 6
        Me.Tb_Name05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name05.DefaultText = ""
        Me.Tb_Name05.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name05.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name05.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name05.ForeColor = System.Drawing.Color.White
        Me.Tb_Name05.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name05.Location = New System.Drawing.Point(372, 382)
        Me.Tb_Name05.Name = "Tb_Name05"
        Me.Tb_Name05.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name05.PlaceholderText = "自訂5"
        Me.Tb_Name05.SelectedText = ""
        Me.Tb_Name05.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name05.TabIndex = 68
        '
        'Tb_Name06
        '
        Me.Tb_Name06.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name06.BorderRadius = 6
        Me.Tb_Name06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name06.DefaultText = ""
        Me.Tb_Name06.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name06.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name06.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name06.ForeColor = System.Drawing.Color.White
        Me.Tb_Name06.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name06.Location = New System.Drawing.Point(460, 382)
        Me.Tb_Name06.Name = "Tb_Name06"
        Me.Tb_Name06.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name06.PlaceholderText = "自訂6"
        Me.Tb_Name06.SelectedText = ""
        Me.Tb_Name06.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name06.TabIndex = 69
        '
        'Tb_Name07
        '
        Me.Tb_Name07.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name07.BorderRadius = 6
        Me.Tb_Name07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name07.DefaultText = ""
        Me.Tb_Name07.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name07.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name07.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name07.ForeColor = System.Drawing.Color.White
        Me.Tb_Name07.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name07.Location = New System.Drawing.Point(548, 382)
        Me.Tb_Name07.Name = "Tb_Name07"
        Me.Tb_Name07.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name07.PlaceholderText = "自訂7"
        Me.Tb_Name07.SelectedText = ""
        Me.Tb_Name07.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name07.TabIndex = 70
        '
        'Tb_Name08
        '
        Me.Tb_Name08.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name08.BorderRadius = 6
        Me.Tb_Name08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name08.DefaultText = ""
        Me.Tb_Name08.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name08.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name08.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name08.ForeColor = System.Drawing.Color.White
        Me.Tb_Name08.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name08.Location = New System.Drawing.Point(636, 382)
        Me.Tb_Name08.Name = "Tb_Name08"
        Me.Tb_Name08.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name08.PlaceholderText = "自訂8"
        Me.Tb_Name08.SelectedText = ""
        Me.Tb_Name08.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name08.TabIndex = 71
        '
        'Tb_Name09
        '
        Me.Tb_Name09.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name09.BorderRadius = 6
        Me.Tb_Name09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name09.DefaultText = ""
        Me.Tb_Name09.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name09.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name09.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name09.ForeColor = System.Drawing.Color.White
        Me.Tb_Name09.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name09.Location = New System.Drawing.Point(724, 382)
        Me.Tb_Name09.Name = "Tb_Name09"
        Me.Tb_Name09.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name09.PlaceholderText = "自訂9"
        Me.Tb_Name09.SelectedText = ""
        Me.Tb_Name09.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name09.TabIndex = 72
        '
        'Tb_Name10
        '
        Me.Tb_Name10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Tb_Name10.BorderRadius = 6
        Me.Tb_Name10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tb_Name10.DefaultText = ""
        Me.Tb_Name10.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Tb_Name10.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name10.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tb_Name10.ForeColor = System.Drawing.Color.White
        Me.Tb_Name10.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Tb_Name10.Location = New System.Drawing.Point(812, 382)
        Me.Tb_Name10.Name = "Tb_Name10"
        Me.Tb_Name10.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Tb_Name10.PlaceholderText = "自訂10"
        Me.Tb_Name10.SelectedText = ""
        Me.Tb_Name10.Size = New System.Drawing.Size(84, 30)
        Me.Tb_Name10.TabIndex = 73
        '
        'CTFiter
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(916, 379)
        Me.Controls.Add(Me.Tb_Name10)
        Me.Controls.Add(Me.Tb_Name09)
        Me.Controls.Add(Me.Tb_Name08)
        Me.Controls.Add(Me.Tb_Name07)
        Me.Controls.Add(Me.Tb_Name06)
        Me.Controls.Add(Me.Tb_Name05)
        Me.Controls.Add(Me.Tb_Name04)
        Me.Controls.Add(Me.Tb_Name03)
        Me.Controls.Add(Me.Tb_Name02)
        Me.Controls.Add(Me.Tb_Name01)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.ImgBtn_Arrow1)
        Me.Controls.Add(Me.Btn_Show_Eva10)
        Me.Controls.Add(Me.Btn_Show_Eva9)
        Me.Controls.Add(Me.Btn_Show_Eva8)
        Me.Controls.Add(Me.Btn_Show_Eva7)
        Me.Controls.Add(Me.Btn_Show_Eva6)
        Me.Controls.Add(Me.Btn_Show_Eva5)
        Me.Controls.Add(Me.Btn_Show_Eva4)
        Me.Controls.Add(Me.Btn_Show_Eva3)
        Me.Controls.Add(Me.Btn_Show_Eva2)
        Me.Controls.Add(Me.Btn_Show_Eva1)
        Me.Controls.Add(Me.Btn_Show_RDD)
        Me.Controls.Add(Me.Btn_Show_MDD)
        Me.Controls.Add(Me.Btn_Show_DD)
        Me.Controls.Add(Me.Btn_Show_Profit)
        Me.Controls.Add(Me.Btn_Show_Ev)
        Me.Controls.Add(Me.Btn_Show_Risk)
        Me.Controls.Add(Me.Btn_Show_Kelly)
        Me.Controls.Add(Me.Btn_Show_Ex)
        Me.Controls.Add(Me.Btn_Show_WinLossRatio)
        Me.Controls.Add(Me.Btn_Show_WinRatio)
        Me.Controls.Add(Me.Btn_Show_OrderProfit)
        Me.Controls.Add(Me.Btn_Show_AvgPrice)
        Me.Controls.Add(Me.Btn_Show_EntryDay)
        Me.Controls.Add(Me.Btn_Show_OrderQty)
        Me.Controls.Add(Me.Btn_Show_Weights)
        Me.Controls.Add(Me.Btn_Show_Max)
        Me.Controls.Add(Me.Btn_Show_Reverse)
        Me.Controls.Add(Me.Btn_Show_OnOff)
        Me.Controls.Add(Me.Btn_Show_Strategy)
        Me.Controls.Add(Me.Btn_Show_Symb)
        Me.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Controls.Add(Me.Btn_Sort_Eva10)
        Me.Controls.Add(Me.Btn_Sort_Eva9)
        Me.Controls.Add(Me.Btn_Sort_Eva8)
        Me.Controls.Add(Me.Btn_Sort_Eva7)
        Me.Controls.Add(Me.Btn_Sort_Eva6)
        Me.Controls.Add(Me.Btn_Sort_Eva5)
        Me.Controls.Add(Me.Btn_Sort_Eva4)
        Me.Controls.Add(Me.Btn_Sort_Eva3)
        Me.Controls.Add(Me.Btn_Sort_Eva2)
        Me.Controls.Add(Me.Btn_Sort_Eva1)
        Me.Controls.Add(Me.Btn_Sort_RDD)
        Me.Controls.Add(Me.Btn_Sort_MDD)
        Me.Controls.Add(Me.Btn_Sort_DD)
        Me.Controls.Add(Me.Btn_Sort_Profit)
        Me.Controls.Add(Me.Btn_Sort_Ev)
        Me.Controls.Add(Me.Btn_Sort_Risk)
        Me.Controls.Add(Me.Btn_Sort_Kelly)
        Me.Controls.Add(Me.Btn_Sort_Ex)
        Me.Controls.Add(Me.Btn_Sort_WinLossRatio)
        Me.Controls.Add(Me.Btn_Sort_WinRatio)
        Me.Controls.Add(Me.Btn_Sort_OrderProfit)
        Me.Controls.Add(Me.Btn_Sort_Weights)
        Me.Controls.Add(Me.Btn_Sort_OrderQty)
        Me.Controls.Add(Me.Btn_Sort_Max)
        Me.Controls.Add(Me.Btn_Sort_Reverse)
        Me.Controls.Add(Me.Btn_Sort_Strategy)
        Me.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTFiter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CTFiter"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Sort_Strategy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Weights As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_OrderProfit As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_WinRatio As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_WinLossRatio As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Ex As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Kelly As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Risk As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Ev As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_Profit As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_DD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_MDD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_RDD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2Button

End Class
