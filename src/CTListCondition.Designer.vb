Partial Class CTListCondition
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
        Me.Lab_StopUse = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_StopUse = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_Reverse = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Reverse = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_Weights = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Weights = New MaterialSkin.Controls.MaterialSwitch()
        Me.TB_Weights = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Lab_StopUse)
        Me.Guna2Panel1.Controls.Add(Me.Switch_StopUse)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Reverse)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Reverse)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Weights)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Weights)
        Me.Guna2Panel1.Controls.Add(Me.TB_Weights)
        Me.Guna2Panel1.Controls.Add(Me.Btn_OK)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Cancel)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(385, 320)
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
        Me.Lab_Title.Text = "策略參數設定"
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
        'Lab_StopUse
        '
        Me.Lab_StopUse.AutoSize = False
        Me.Lab_StopUse.BackColor = System.Drawing.Color.Transparent
        Me.Lab_StopUse.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_StopUse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_StopUse.IsSelectionEnabled = False
        Me.Lab_StopUse.Location = New System.Drawing.Point(40, 66)
        Me.Lab_StopUse.Name = "Lab_StopUse"
        Me.Lab_StopUse.Size = New System.Drawing.Size(150, 22)
        Me.Lab_StopUse.TabIndex = 3
        Me.Lab_StopUse.Text = "策略停用"
        '
        'Switch_StopUse
        '
        Me.Switch_StopUse.Depth = 0
        Me.Switch_StopUse.Location = New System.Drawing.Point(270, 58)
        Me.Switch_StopUse.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_StopUse.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_StopUse.Name = "Switch_StopUse"
        Me.Switch_StopUse.Ripple = True
        Me.Switch_StopUse.Size = New System.Drawing.Size(58, 38)
        Me.Switch_StopUse.TabIndex = 4
        Me.Switch_StopUse.UseVisualStyleBackColor = True
        '
        'Lab_Reverse
        '
        Me.Lab_Reverse.AutoSize = False
        Me.Lab_Reverse.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Reverse.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Reverse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Reverse.IsSelectionEnabled = False
        Me.Lab_Reverse.Location = New System.Drawing.Point(40, 111)
        Me.Lab_Reverse.Name = "Lab_Reverse"
        Me.Lab_Reverse.Size = New System.Drawing.Size(150, 22)
        Me.Lab_Reverse.TabIndex = 5
        Me.Lab_Reverse.Text = "反向下單"
        '
        'Switch_Reverse
        '
        Me.Switch_Reverse.Depth = 0
        Me.Switch_Reverse.Location = New System.Drawing.Point(270, 103)
        Me.Switch_Reverse.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Reverse.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Reverse.Name = "Switch_Reverse"
        Me.Switch_Reverse.Ripple = True
        Me.Switch_Reverse.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Reverse.TabIndex = 6
        Me.Switch_Reverse.UseVisualStyleBackColor = True
        '
        'Lab_Weights
        '
        Me.Lab_Weights.AutoSize = False
        Me.Lab_Weights.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Weights.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Weights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Weights.IsSelectionEnabled = False
        Me.Lab_Weights.Location = New System.Drawing.Point(40, 156)
        Me.Lab_Weights.Name = "Lab_Weights"
        Me.Lab_Weights.Size = New System.Drawing.Size(150, 22)
        Me.Lab_Weights.TabIndex = 7
        Me.Lab_Weights.Text = "下單權重"
        '
        'Switch_Weights
        '
        Me.Switch_Weights.Depth = 0
        Me.Switch_Weights.Location = New System.Drawing.Point(270, 148)
        Me.Switch_Weights.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Weights.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Weights.Name = "Switch_Weights"
        Me.Switch_Weights.Ripple = True
        Me.Switch_Weights.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Weights.TabIndex = 8
        Me.Switch_Weights.UseVisualStyleBackColor = True
        '
        'TB_Weights
        '
        Me.TB_Weights.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_Weights.BorderRadius = 6
        Me.TB_Weights.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Weights.DefaultText = ""
        Me.TB_Weights.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_Weights.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Weights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Weights.ForeColor = System.Drawing.Color.White
        Me.TB_Weights.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_Weights.Location = New System.Drawing.Point(40, 194)
        Me.TB_Weights.Name = "TB_Weights"
        Me.TB_Weights.PlaceholderText = "權重數值"
        Me.TB_Weights.Size = New System.Drawing.Size(305, 36)
        Me.TB_Weights.TabIndex = 9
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
        Me.Btn_OK.Location = New System.Drawing.Point(53, 262)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_OK.TabIndex = 10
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
        Me.Btn_Cancel.Location = New System.Drawing.Point(210, 262)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Cancel.TabIndex = 11
        Me.Btn_Cancel.Text = "取消"
        '
        'CTListCondition
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(385, 320)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTListCondition"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTListCondition"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_StopUse As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_StopUse As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_Reverse As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Reverse As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_Weights As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Weights As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents TB_Weights As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2Button
End Class
