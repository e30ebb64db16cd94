Partial Class CTLogout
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
        Me.ImgBtn_Close = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_Start = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_Start = New MaterialSkin.Controls.MaterialSwitch()
        Me.Lab_Day = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_StopDay = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Exit = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Running = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Start)
        Me.Guna2Panel1.Controls.Add(Me.Switch_Start)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Day)
        Me.Guna2Panel1.Controls.Add(Me.Lab_StopDay)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Exit)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Running)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(320, 195)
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
        Me.Lab_Title.Text = "系統登出"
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
        'Lab_Start
        '
        Me.Lab_Start.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Start.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Start.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Start.Location = New System.Drawing.Point(24, 58)
        Me.Lab_Start.Name = "Lab_Start"
        Me.Lab_Start.Size = New System.Drawing.Size(150, 22)
        Me.Lab_Start.TabIndex = 2
        Me.Lab_Start.Text = "監控開關"
        '
        'Switch_Start
        '
        Me.Switch_Start.Depth = 0
        Me.Switch_Start.Location = New System.Drawing.Point(220, 50)
        Me.Switch_Start.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_Start.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_Start.Name = "Switch_Start"
        Me.Switch_Start.Ripple = True
        Me.Switch_Start.Size = New System.Drawing.Size(58, 38)
        Me.Switch_Start.TabIndex = 3
        Me.Switch_Start.UseVisualStyleBackColor = True
        '
        'Lab_Day
        '
        Me.Lab_Day.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Day.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Day.Location = New System.Drawing.Point(24, 103)
        Me.Lab_Day.Name = "Lab_Day"
        Me.Lab_Day.Size = New System.Drawing.Size(100, 22)
        Me.Lab_Day.TabIndex = 4
        Me.Lab_Day.Text = "使用期限"
        '
        'Lab_StopDay
        '
        Me.Lab_StopDay.AutoSize = False
        Me.Lab_StopDay.BackColor = System.Drawing.Color.Transparent
        Me.Lab_StopDay.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_StopDay.ForeColor = System.Drawing.Color.White
        Me.Lab_StopDay.Location = New System.Drawing.Point(130, 103)
        Me.Lab_StopDay.Name = "Lab_StopDay"
        Me.Lab_StopDay.Size = New System.Drawing.Size(166, 22)
        Me.Lab_StopDay.TabIndex = 5
        Me.Lab_StopDay.Text = ""
        Me.Lab_StopDay.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Exit
        '
        Me.Btn_Exit.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Exit.BorderRadius = 6
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Exit.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Exit.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit.ForeColor = System.Drawing.Color.White
        Me.Btn_Exit.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Exit.Location = New System.Drawing.Point(24, 143)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(272, 38)
        Me.Btn_Exit.TabIndex = 6
        Me.Btn_Exit.Text = "關閉系統"
        '
        'Lab_Running
        '
        Me.Lab_Running.AutoSize = False
        Me.Lab_Running.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Running.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Running.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Lab_Running.Location = New System.Drawing.Point(24, 200)
        Me.Lab_Running.Name = "Lab_Running"
        Me.Lab_Running.Size = New System.Drawing.Size(272, 22)
        Me.Lab_Running.TabIndex = 7
        Me.Lab_Running.Text = "監控中，關閉系統將停止推送策略訊號"
        Me.Lab_Running.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'CTLogout
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(320, 195)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTLogout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTLogout"
        Me.TopMost = True
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_Start As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Switch_Start As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Lab_Day As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_StopDay As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Exit As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Running As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
