Partial Class CTShortCut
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
        Me.Lab_OpenTime = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_OpenTime = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_CloseTime = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_CloseTime = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_TradTimeNotice = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_TradTimeNotice = New MaterialSkin.Controls.MaterialSwitch()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Lab_OpenTime)
        Me.Guna2Panel1.Controls.Add(Me.Switch_OpenTime)
        Me.Guna2Panel1.Controls.Add(Me.Lab_CloseTime)
        Me.Guna2Panel1.Controls.Add(Me.Switch_CloseTime)
        Me.Guna2Panel1.Controls.Add(Me.Lab_TradTimeNotice)
        Me.Guna2Panel1.Controls.Add(Me.Switch_TradTimeNotice)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(320, 190)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Lab_Title
        '
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.Location = New System.Drawing.Point(16, 12)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(120, 22)
        Me.Lab_Title.TabIndex = 0
        Me.Lab_Title.Text = "快捷設定"
        '
        'ImgBtn_Close
        '
        Me.ImgBtn_Close.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Close.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Close.Image = Global.OblaVik.My.Resources.Resources.multiply_white_24px
        Me.ImgBtn_Close.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgBtn_Close.Location = New System.Drawing.Point(282, 8)
        Me.ImgBtn_Close.Name = "ImgBtn_Close"
        Me.ImgBtn_Close.PressedState.ImageSize = New System.Drawing.Size(14, 14)
        Me.ImgBtn_Close.Size = New System.Drawing.Size(30, 30)
        Me.ImgBtn_Close.TabIndex = 1
        Me.ImgBtn_Close.UseTransparentBackground = True
        '
        'Lab_OpenTime
        '
        Me.Lab_OpenTime.BackColor = System.Drawing.Color.Transparent
        Me.Lab_OpenTime.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_OpenTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_OpenTime.Location = New System.Drawing.Point(24, 58)
        Me.Lab_OpenTime.Name = "Lab_OpenTime"
        Me.Lab_OpenTime.Size = New System.Drawing.Size(150, 22)
        Me.Lab_OpenTime.TabIndex = 2
        Me.Lab_OpenTime.Text = "開盤通知"
        '
        'Switch_OpenTime
        '
        Me.Switch_OpenTime.Depth = 0
        Me.Switch_OpenTime.Location = New System.Drawing.Point(220, 50)
        Me.Switch_OpenTime.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_OpenTime.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_OpenTime.Name = "Switch_OpenTime"
        Me.Switch_OpenTime.Ripple = True
        Me.Switch_OpenTime.Size = New System.Drawing.Size(58, 38)
        Me.Switch_OpenTime.TabIndex = 3
        Me.Switch_OpenTime.UseVisualStyleBackColor = True
        '
        'Lab_CloseTime
        '
        Me.Lab_CloseTime.BackColor = System.Drawing.Color.Transparent
        Me.Lab_CloseTime.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_CloseTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_CloseTime.Location = New System.Drawing.Point(24, 103)
        Me.Lab_CloseTime.Name = "Lab_CloseTime"
        Me.Lab_CloseTime.Size = New System.Drawing.Size(150, 22)
        Me.Lab_CloseTime.TabIndex = 4
        Me.Lab_CloseTime.Text = "收盤通知"
        '
        'Switch_CloseTime
        '
        Me.Switch_CloseTime.Depth = 0
        Me.Switch_CloseTime.Location = New System.Drawing.Point(220, 95)
        Me.Switch_CloseTime.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_CloseTime.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_CloseTime.Name = "Switch_CloseTime"
        Me.Switch_CloseTime.Ripple = True
        Me.Switch_CloseTime.Size = New System.Drawing.Size(58, 38)
        Me.Switch_CloseTime.TabIndex = 5
        Me.Switch_CloseTime.UseVisualStyleBackColor = True
        '
        'Lab_TradTimeNotice
        '
        Me.Lab_TradTimeNotice.BackColor = System.Drawing.Color.Transparent
        Me.Lab_TradTimeNotice.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_TradTimeNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_TradTimeNotice.Location = New System.Drawing.Point(24, 148)
        Me.Lab_TradTimeNotice.Name = "Lab_TradTimeNotice"
        Me.Lab_TradTimeNotice.Size = New System.Drawing.Size(150, 22)
        Me.Lab_TradTimeNotice.TabIndex = 6
        Me.Lab_TradTimeNotice.Text = "交易時段提醒"
        '
        'Switch_TradTimeNotice
        '
        Me.Switch_TradTimeNotice.Depth = 0
        Me.Switch_TradTimeNotice.Location = New System.Drawing.Point(220, 140)
        Me.Switch_TradTimeNotice.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_TradTimeNotice.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_TradTimeNotice.Name = "Switch_TradTimeNotice"
        Me.Switch_TradTimeNotice.Ripple = True
        Me.Switch_TradTimeNotice.Size = New System.Drawing.Size(58, 38)
        Me.Switch_TradTimeNotice.TabIndex = 7
        Me.Switch_TradTimeNotice.UseVisualStyleBackColor = True
        '
        'CTShortCut
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(320, 190)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTShortCut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTShortCut"
        Me.TopMost = True
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_OpenTime As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_OpenTime As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_CloseTime As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_CloseTime As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_TradTimeNotice As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_TradTimeNotice As MaterialSkin.Controls.MaterialSwitch
End Class
