Partial Class CTAddGroup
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
        Me.Lab_CreatCount = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_GroupName = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_GroupName = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Module = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Cmb_Module = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Btn_Creat = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Separator1 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Lab_AddTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_AddCount = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Group = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Cmb_Group = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Btn_Add = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Msg = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 1
        Me.Guna2Panel1.Controls.Add(Me.Lab_Title)
        Me.Guna2Panel1.Controls.Add(Me.ImgBtn_Close)
        Me.Guna2Panel1.Controls.Add(Me.Lab_CreatCount)
        Me.Guna2Panel1.Controls.Add(Me.Lab_GroupName)
        Me.Guna2Panel1.Controls.Add(Me.TB_GroupName)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Module)
        Me.Guna2Panel1.Controls.Add(Me.Cmb_Module)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Creat)
        Me.Guna2Panel1.Controls.Add(Me.Guna2Separator1)
        Me.Guna2Panel1.Controls.Add(Me.Lab_AddTitle)
        Me.Guna2Panel1.Controls.Add(Me.Lab_AddCount)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Group)
        Me.Guna2Panel1.Controls.Add(Me.Cmb_Group)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Add)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Msg)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(385, 430)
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
        Me.Lab_Title.Text = "建立群組"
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
        'Lab_CreatCount
        '
        Me.Lab_CreatCount.AutoSize = False
        Me.Lab_CreatCount.BackColor = System.Drawing.Color.Transparent
        Me.Lab_CreatCount.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_CreatCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_CreatCount.IsSelectionEnabled = False
        Me.Lab_CreatCount.Location = New System.Drawing.Point(16, 40)
        Me.Lab_CreatCount.Name = "Lab_CreatCount"
        Me.Lab_CreatCount.Size = New System.Drawing.Size(350, 20)
        Me.Lab_CreatCount.TabIndex = 3
        Me.Lab_CreatCount.Text = "選取"
        '
        'Lab_GroupName
        '
        Me.Lab_GroupName.AutoSize = False
        Me.Lab_GroupName.BackColor = System.Drawing.Color.Transparent
        Me.Lab_GroupName.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_GroupName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_GroupName.IsSelectionEnabled = False
        Me.Lab_GroupName.Location = New System.Drawing.Point(24, 76)
        Me.Lab_GroupName.Name = "Lab_GroupName"
        Me.Lab_GroupName.Size = New System.Drawing.Size(90, 22)
        Me.Lab_GroupName.TabIndex = 4
        Me.Lab_GroupName.Text = "群組名稱"
        '
        'TB_GroupName
        '
        Me.TB_GroupName.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.TB_GroupName.BorderRadius = 6
        Me.TB_GroupName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_GroupName.DefaultText = ""
        Me.TB_GroupName.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.TB_GroupName.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_GroupName.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_GroupName.ForeColor = System.Drawing.Color.White
        Me.TB_GroupName.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TB_GroupName.Location = New System.Drawing.Point(120, 70)
        Me.TB_GroupName.Name = "TB_GroupName"
        Me.TB_GroupName.PlaceholderText = "名稱不可包含 _"
        Me.TB_GroupName.Size = New System.Drawing.Size(245, 36)
        Me.TB_GroupName.TabIndex = 5
        '
        'Lab_Module
        '
        Me.Lab_Module.AutoSize = False
        Me.Lab_Module.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Module.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Module.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Module.IsSelectionEnabled = False
        Me.Lab_Module.Location = New System.Drawing.Point(24, 122)
        Me.Lab_Module.Name = "Lab_Module"
        Me.Lab_Module.Size = New System.Drawing.Size(90, 22)
        Me.Lab_Module.TabIndex = 6
        Me.Lab_Module.Text = "監控模組"
        '
        'Cmb_Module
        '
        Me.Cmb_Module.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Cmb_Module.BorderRadius = 6
        Me.Cmb_Module.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Module.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_Module.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.Cmb_Module.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Module.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Module.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Module.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_Module.ForeColor = System.Drawing.Color.White
        Me.Cmb_Module.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Module.ItemHeight = 30
        Me.Cmb_Module.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_Module.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_Module.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Cmb_Module.Location = New System.Drawing.Point(120, 116)
        Me.Cmb_Module.Name = "Cmb_Module"
        Me.Cmb_Module.Size = New System.Drawing.Size(245, 36)
        Me.Cmb_Module.TabIndex = 7
        '
        'Btn_Creat
        '
        Me.Btn_Creat.Animated = True
        Me.Btn_Creat.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Creat.BorderRadius = 6
        Me.Btn_Creat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Creat.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Creat.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Creat.ForeColor = System.Drawing.Color.White
        Me.Btn_Creat.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Creat.Location = New System.Drawing.Point(244, 164)
        Me.Btn_Creat.Name = "Btn_Creat"
        Me.Btn_Creat.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Creat.TabIndex = 8
        Me.Btn_Creat.Text = "建立"
        '
        'Guna2Separator1
        '
        Me.Guna2Separator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Separator1.Location = New System.Drawing.Point(16, 214)
        Me.Guna2Separator1.Name = "Guna2Separator1"
        Me.Guna2Separator1.Size = New System.Drawing.Size(353, 10)
        Me.Guna2Separator1.TabIndex = 9
        '
        'Lab_AddTitle
        '
        Me.Lab_AddTitle.AutoSize = False
        Me.Lab_AddTitle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AddTitle.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_AddTitle.ForeColor = System.Drawing.Color.White
        Me.Lab_AddTitle.IsSelectionEnabled = False
        Me.Lab_AddTitle.Location = New System.Drawing.Point(16, 232)
        Me.Lab_AddTitle.Name = "Lab_AddTitle"
        Me.Lab_AddTitle.Size = New System.Drawing.Size(200, 22)
        Me.Lab_AddTitle.TabIndex = 10
        Me.Lab_AddTitle.Text = "加入群組"
        '
        'Lab_AddCount
        '
        Me.Lab_AddCount.AutoSize = False
        Me.Lab_AddCount.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AddCount.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_AddCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_AddCount.IsSelectionEnabled = False
        Me.Lab_AddCount.Location = New System.Drawing.Point(16, 260)
        Me.Lab_AddCount.Name = "Lab_AddCount"
        Me.Lab_AddCount.Size = New System.Drawing.Size(350, 20)
        Me.Lab_AddCount.TabIndex = 11
        Me.Lab_AddCount.Text = "選取"
        '
        'Lab_Group
        '
        Me.Lab_Group.AutoSize = False
        Me.Lab_Group.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Group.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Group.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Group.IsSelectionEnabled = False
        Me.Lab_Group.Location = New System.Drawing.Point(24, 296)
        Me.Lab_Group.Name = "Lab_Group"
        Me.Lab_Group.Size = New System.Drawing.Size(90, 22)
        Me.Lab_Group.TabIndex = 12
        Me.Lab_Group.Text = "群組"
        '
        'Cmb_Group
        '
        Me.Cmb_Group.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Cmb_Group.BorderRadius = 6
        Me.Cmb_Group.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Group.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_Group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Group.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Cmb_Group.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Group.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Group.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_Group.ForeColor = System.Drawing.Color.White
        Me.Cmb_Group.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmb_Group.ItemHeight = 30
        Me.Cmb_Group.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_Group.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_Group.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Cmb_Group.Location = New System.Drawing.Point(120, 290)
        Me.Cmb_Group.Name = "Cmb_Group"
        Me.Cmb_Group.Size = New System.Drawing.Size(245, 36)
        Me.Cmb_Group.TabIndex = 13
        '
        'Btn_Add
        '
        Me.Btn_Add.Animated = True
        Me.Btn_Add.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add.BorderRadius = 6
        Me.Btn_Add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Add.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add.ForeColor = System.Drawing.Color.White
        Me.Btn_Add.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Add.Location = New System.Drawing.Point(244, 338)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Add.TabIndex = 14
        Me.Btn_Add.Text = "加入"
        '
        'Lab_Msg
        '
        Me.Lab_Msg.AutoSize = False
        Me.Lab_Msg.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Msg.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Lab_Msg.IsSelectionEnabled = False
        Me.Lab_Msg.Location = New System.Drawing.Point(16, 392)
        Me.Lab_Msg.Name = "Lab_Msg"
        Me.Lab_Msg.Size = New System.Drawing.Size(350, 22)
        Me.Lab_Msg.TabIndex = 15
        Me.Lab_Msg.Text = ""
        '
        'CTAddGroup
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(385, 430)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTAddGroup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTAddGroup"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Close As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_CreatCount As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_GroupName As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_GroupName As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Module As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_Module As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Btn_Creat As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Lab_AddTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_AddCount As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Group As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_Group As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Btn_Add As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Msg As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
