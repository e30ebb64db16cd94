Partial Class CTLogin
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
        Me.TB_Account = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Password = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Login = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_LoginMsg = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.TB_Account)
        Me.Guna2Panel1.Controls.Add(Me.TB_Password)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Login)
        Me.Guna2Panel1.Controls.Add(Me.Lab_LoginMsg)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(360, 320)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Lab_Title
        '
        Me.Lab_Title.AutoSize = False
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.Location = New System.Drawing.Point(0, 45)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(360, 30)
        Me.Lab_Title.TabIndex = 0
        Me.Lab_Title.Text = "WelviTix策略管理"
        Me.Lab_Title.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImgBtn_Close
        '
        Me.ImgBtn_Close.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Close.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Close.Image = Global.OblaVik.My.Resources.Resources.multiply_white_24px
        Me.ImgBtn_Close.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgBtn_Close.Location = New System.Drawing.Point(322, 8)
        Me.ImgBtn_Close.Name = "ImgBtn_Close"
        Me.ImgBtn_Close.PressedState.ImageSize = New System.Drawing.Size(14, 14)
        Me.ImgBtn_Close.Size = New System.Drawing.Size(30, 30)
        Me.ImgBtn_Close.TabIndex = 5
        Me.ImgBtn_Close.UseTransparentBackground = True
        '
        'TB_Account
        '
        Me.TB_Account.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TB_Account.BorderRadius = 6
        Me.TB_Account.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Account.DefaultText = ""
        Me.TB_Account.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Account.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Account.ForeColor = System.Drawing.Color.White
        Me.TB_Account.Location = New System.Drawing.Point(40, 105)
        Me.TB_Account.Name = "TB_Account"
        Me.TB_Account.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TB_Account.PlaceholderText = "帳號"
        Me.TB_Account.Size = New System.Drawing.Size(280, 36)
        Me.TB_Account.TabIndex = 1
        '
        'TB_Password
        '
        Me.TB_Password.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TB_Password.BorderRadius = 6
        Me.TB_Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Password.DefaultText = ""
        Me.TB_Password.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_Password.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_Password.ForeColor = System.Drawing.Color.White
        Me.TB_Password.Location = New System.Drawing.Point(40, 160)
        Me.TB_Password.Name = "TB_Password"
        Me.TB_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.TB_Password.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.TB_Password.PlaceholderText = "密碼"
        Me.TB_Password.Size = New System.Drawing.Size(280, 36)
        Me.TB_Password.TabIndex = 2
        '
        'Btn_Login
        '
        Me.Btn_Login.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Login.BorderRadius = 6
        Me.Btn_Login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Login.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Login.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Login.ForeColor = System.Drawing.Color.White
        Me.Btn_Login.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Login.Location = New System.Drawing.Point(40, 220)
        Me.Btn_Login.Name = "Btn_Login"
        Me.Btn_Login.Size = New System.Drawing.Size(280, 38)
        Me.Btn_Login.TabIndex = 3
        Me.Btn_Login.Text = "登入"
        '
        'Lab_LoginMsg
        '
        Me.Lab_LoginMsg.AutoSize = False
        Me.Lab_LoginMsg.BackColor = System.Drawing.Color.Transparent
        Me.Lab_LoginMsg.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_LoginMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lab_LoginMsg.Location = New System.Drawing.Point(20, 270)
        Me.Lab_LoginMsg.Name = "Lab_LoginMsg"
        Me.Lab_LoginMsg.Size = New System.Drawing.Size(320, 40)
        Me.Lab_LoginMsg.TabIndex = 4
        Me.Lab_LoginMsg.Text = ""
        Me.Lab_LoginMsg.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'CTLogin
        '
        Me.AcceptButton = Me.Btn_Login
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(360, 320)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelviTix策略管理"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents TB_Account As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Password As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Login As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_LoginMsg As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
