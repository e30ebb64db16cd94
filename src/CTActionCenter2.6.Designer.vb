Partial Class CTActionCenter2
    Inherits Form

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

    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents 策略新增 As TabPage
    Friend WithEvents Guna2Panel48 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Add_Strategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 策略刪除 As TabPage
    Friend WithEvents Guna2Panel40 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Del_Strategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 策略編輯 As TabPage
    Friend WithEvents Guna2Panel42 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Edit_Strategy_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Edit_Strategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox8 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel47 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Cancel_Strategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox19 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 群組建立 As TabPage
    Friend WithEvents Guna2Panel44 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Create_Group_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Create_Group As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox10 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 群組加入 As TabPage
    Friend WithEvents Guna2Panel46 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Add_Group_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Add_Group As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox18 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 群組刪除 As TabPage
    Friend WithEvents Guna2Panel43 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Del_Group As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox9 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 開始監控 As TabPage
    Friend WithEvents Guna2Panel49 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Start_Monitor As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox21 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 關閉系統 As TabPage
    Friend WithEvents Guna2Panel50 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Exit_System_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Exit_System As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox22 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 還原備份 As TabPage
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_ReBackup_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 模組編輯 As TabPage
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_EditModule_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_EditModule As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox2 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 群組更新 As TabPage
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Update_Group_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox3 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 日誌上傳 As TabPage
    Friend WithEvents Panel_Log_Upload As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Log_Upload As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox4 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel6 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Log_ProblemUpload_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox5 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 軟體更新 As TabPage
    Friend WithEvents Guna2Panel7 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_OnlineUpdate_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox6 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 權限過期 As TabPage
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox11 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 設備未連 As TabPage
    Friend WithEvents Guna2Panel9 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_NotConnect_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Device_NotConnect As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox12 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 設備使用 As TabPage
    Friend WithEvents Guna2Panel10 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_DeviceUsing_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Device_Using As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox13 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 設備刪除 As TabPage
    Friend WithEvents Guna2Panel11 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Device_Del_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Device_Del As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox14 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 設備上限 As TabPage
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Device_LimitQty_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Device_LimintQty As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox15 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 免責聲明 As TabPage
    Friend WithEvents Guna2Panel13 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_TradSwitch_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox16 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel14 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox17 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 設備登出 As TabPage
    Friend WithEvents Guna2Panel15 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Device_Exit_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Device_Exit As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox23 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 關閉監控 As TabPage
    Friend WithEvents Guna2Panel16 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_GPview_SetStop_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox24 As Guna.UI2.WinForms.Guna2CirclePictureBox

    'NOTE: 下列程序為 Windows Form 設計工具所需的
    '程序。
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter2))
        Dim Animation1 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Me.Btn_GPview_SetStop_OK.TabIndex = 816
        Me.Btn_GPview_SetStop_OK.Text = "確定"
        Me.Guna2HtmlLabel6.AutoSize = False
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HtmlLabel6.IsSelectionEnabled = False
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel6.TabIndex = 7
        Me.Guna2HtmlLabel6.Text = "解除群組策略前須先關閉監控<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "關閉後可能會改變下單口數<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定關閉監控?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel6.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox24, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox24.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox24.Image = CType(resources.GetObject("Guna2CirclePictureBox24.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox24.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox24.Name = "Guna2CirclePictureBox24"
        Me.Guna2CirclePictureBox24.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox24.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox24.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox24.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox24.ShadowDecoration.Parent = Me.Guna2CirclePictureBox24
        Me.Guna2CirclePictureBox24.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox24.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox24.TabIndex = 6
        Me.Guna2CirclePictureBox24.TabStop = False
        Me.設備新增.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.設備新增.Controls.Add(Me.Guna2Panel17)
        Me.Guna2Transition1.SetDecoration(Me.設備新增, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設備新增.Location = New System.Drawing.Point(4, 5)
        Me.設備新增.Name = "設備新增"
        Me.設備新增.Size = New System.Drawing.Size(367, 425)
        Me.設備新增.TabIndex = 24
        Me.Guna2Panel17.BorderRadius = 12
        Me.Guna2Panel17.Controls.Add(Me.ImgBtn_Exit)
        Me.Guna2Panel17.Controls.Add(Me.Guna2Panel19)
        Me.Guna2Panel17.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel17.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel17.Name = "Guna2Panel17"
        Me.Guna2Panel17.ShadowDecoration.Parent = Me.Guna2Panel17
        Me.Guna2Panel17.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel17.TabIndex = 11222
        Me.ImgBtn_Exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Exit.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Exit.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.ImgBtn_Exit, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ImgBtn_Exit.HoverState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Exit.Image = CType(resources.GetObject("ImgBtn_Exit.Image"), System.Drawing.Image)
        Me.ImgBtn_Exit.ImageOffset = New System.Drawing.Point(0, 0)
        Me.ImgBtn_Exit.ImageRotate = 0!
        Me.ImgBtn_Exit.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgBtn_Exit.Location = New System.Drawing.Point(329, 8)
        Me.ImgBtn_Exit.Name = "ImgBtn_Exit"
        Me.ImgBtn_Exit.PressedState.ImageSize = New System.Drawing.Size(14, 14)
        Me.ImgBtn_Exit.Size = New System.Drawing.Size(30, 30)
        Me.ImgBtn_Exit.TabIndex = 819
        Me.ImgBtn_Exit.UseTransparentBackground = True
        Me.Guna2Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2Panel19.Controls.Add(Me.CircleBtn_Crypto)
        Me.Guna2Panel19.Controls.Add(Me.CircleBtn_Futures)
        Me.Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2Panel19.Controls.Add(Me.Btn_Futures)
        Me.Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel28)
        Me.Guna2Panel19.Controls.Add(Me.Btn_Crypto)
        Me.Guna2Panel19.Controls.Add(Me.Guna2CircleButton7)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel19.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel19.Name = "Guna2Panel19"
        Me.Guna2Panel19.ShadowDecoration.Parent = Me.Guna2Panel19
        Me.Guna2Panel19.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel19.TabIndex = 11223
        Me.Guna2HtmlLabel9.AutoSize = False
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel9.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel9.IsSelectionEnabled = False
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(0, 106)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(367, 28)
        Me.Guna2HtmlLabel9.TabIndex = 7
        Me.Guna2HtmlLabel9.Text = "新增下單設備"
        Me.Guna2HtmlLabel9.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel8.AutoSize = False
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel8.IsSelectionEnabled = False
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(0, 138)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(367, 24)
        Me.Guna2HtmlLabel8.TabIndex = 7
        Me.Guna2HtmlLabel8.Text = "請選擇下單設備的交易平台"
        Me.Guna2HtmlLabel8.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.CircleBtn_Crypto.Animated = True
        Me.CircleBtn_Crypto.BackColor = System.Drawing.Color.Transparent
        Me.CircleBtn_Crypto.CheckedState.Parent = Me.CircleBtn_Crypto
        Me.CircleBtn_Crypto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CircleBtn_Crypto.CustomImages.Parent = Me.CircleBtn_Crypto
        Me.Guna2Transition1.SetDecoration(Me.CircleBtn_Crypto, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CircleBtn_Crypto.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CircleBtn_Crypto.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CircleBtn_Crypto.ForeColor = System.Drawing.Color.White
        Me.CircleBtn_Crypto.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CircleBtn_Crypto.HoverState.Parent = Me.CircleBtn_Crypto
        Me.CircleBtn_Crypto.Image = CType(resources.GetObject("CircleBtn_Crypto.Image"), System.Drawing.Image)
        Me.CircleBtn_Crypto.ImageSize = New System.Drawing.Size(32, 32)
        Me.CircleBtn_Crypto.Location = New System.Drawing.Point(229, 166)
        Me.CircleBtn_Crypto.Name = "CircleBtn_Crypto"
        Me.CircleBtn_Crypto.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.CircleBtn_Crypto.ShadowDecoration.Parent = Me.CircleBtn_Crypto
        Me.CircleBtn_Crypto.Size = New System.Drawing.Size(64, 64)
        Me.CircleBtn_Crypto.TabIndex = 823
        Me.CircleBtn_Futures.Animated = True
        Me.CircleBtn_Futures.BackColor = System.Drawing.Color.Transparent
        Me.CircleBtn_Futures.CheckedState.Parent = Me.CircleBtn_Futures
        Me.CircleBtn_Futures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CircleBtn_Futures.CustomImages.Parent = Me.CircleBtn_Futures
        Me.Guna2Transition1.SetDecoration(Me.CircleBtn_Futures, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CircleBtn_Futures.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CircleBtn_Futures.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CircleBtn_Futures.ForeColor = System.Drawing.Color.White
        Me.CircleBtn_Futures.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CircleBtn_Futures.HoverState.Parent = Me.CircleBtn_Futures
        Me.CircleBtn_Futures.Image = CType(resources.GetObject("CircleBtn_Futures.Image"), System.Drawing.Image)
        Me.CircleBtn_Futures.ImageSize = New System.Drawing.Size(32, 32)
        Me.CircleBtn_Futures.Location = New System.Drawing.Point(74, 166)
        Me.CircleBtn_Futures.Name = "CircleBtn_Futures"
        Me.CircleBtn_Futures.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.CircleBtn_Futures.ShadowDecoration.Parent = Me.CircleBtn_Futures
        Me.CircleBtn_Futures.Size = New System.Drawing.Size(64, 64)
        Me.CircleBtn_Futures.TabIndex = 822
        Me.Guna2HtmlLabel7.AutoSize = False
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel7.IsSelectionEnabled = False
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(36, 352)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(140, 20)
        Me.Guna2HtmlLabel7.TabIndex = 7
        Me.Guna2HtmlLabel7.Text = "CT策略交易平台"
        Me.Guna2HtmlLabel7.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Futures.Animated = True
        Me.Btn_Futures.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Futures.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Btn_Futures.BorderRadius = 12
        Me.Btn_Futures.BorderThickness = 1
        Me.Btn_Futures.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Futures.CheckedState.Parent = Me.Btn_Futures
        Me.Btn_Futures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Futures.CustomImages.Parent = Me.Btn_Futures
        Me.Guna2Transition1.SetDecoration(Me.Btn_Futures, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Futures.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Futures.Font = New System.Drawing.Font("微軟正黑體", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Futures.ForeColor = System.Drawing.Color.White
        Me.Btn_Futures.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Futures.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Futures.HoverState.Parent = Me.Btn_Futures
        Me.Btn_Futures.Location = New System.Drawing.Point(36, 196)
        Me.Btn_Futures.Name = "Btn_Futures"
        Me.Btn_Futures.ShadowDecoration.BorderRadius = 12
        Me.Btn_Futures.ShadowDecoration.Parent = Me.Btn_Futures
        Me.Btn_Futures.Size = New System.Drawing.Size(140, 150)
        Me.Btn_Futures.TabIndex = 820
        Me.Btn_Futures.Text = "期貨"
        Me.Guna2HtmlLabel28.AutoSize = False
        Me.Guna2HtmlLabel28.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel28.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel28.IsSelectionEnabled = False
        Me.Guna2HtmlLabel28.Location = New System.Drawing.Point(191, 352)
        Me.Guna2HtmlLabel28.Name = "Guna2HtmlLabel28"
        Me.Guna2HtmlLabel28.Size = New System.Drawing.Size(140, 20)
        Me.Guna2HtmlLabel28.TabIndex = 7
        Me.Guna2HtmlLabel28.Text = "CT策略交易平台Crypto"
        Me.Guna2HtmlLabel28.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Crypto.Animated = True
        Me.Btn_Crypto.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Crypto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Btn_Crypto.BorderRadius = 12
        Me.Btn_Crypto.BorderThickness = 1
        Me.Btn_Crypto.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Crypto.CheckedState.Parent = Me.Btn_Crypto
        Me.Btn_Crypto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Crypto.CustomImages.Parent = Me.Btn_Crypto
        Me.Guna2Transition1.SetDecoration(Me.Btn_Crypto, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Crypto.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Btn_Crypto.Font = New System.Drawing.Font("微軟正黑體", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Crypto.ForeColor = System.Drawing.Color.White
        Me.Btn_Crypto.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Crypto.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Crypto.HoverState.Parent = Me.Btn_Crypto
        Me.Btn_Crypto.Location = New System.Drawing.Point(191, 196)
        Me.Btn_Crypto.Name = "Btn_Crypto"
        Me.Btn_Crypto.ShadowDecoration.BorderRadius = 12
        Me.Btn_Crypto.ShadowDecoration.Parent = Me.Btn_Crypto
        Me.Btn_Crypto.Size = New System.Drawing.Size(140, 150)
        Me.Btn_Crypto.TabIndex = 821
        Me.Btn_Crypto.Text = "加密貨幣"
        Me.Guna2CircleButton7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton7.CheckedState.Parent = Me.Guna2CircleButton7
        Me.Guna2CircleButton7.CustomImages.Parent = Me.Guna2CircleButton7
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton7.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CircleButton7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2CircleButton7.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CircleButton7.HoverState.Parent = Me.Guna2CircleButton7
        Me.Guna2CircleButton7.Image = CType(resources.GetObject("Guna2CircleButton7.Image"), System.Drawing.Image)
        Me.Guna2CircleButton7.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2CircleButton7.Location = New System.Drawing.Point(143, 20)
        Me.Guna2CircleButton7.Name = "Guna2CircleButton7"
        Me.Guna2CircleButton7.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton7.ShadowDecoration.Parent = Me.Guna2CircleButton7
        Me.Guna2CircleButton7.Size = New System.Drawing.Size(80, 80)
        Me.Guna2CircleButton7.TabIndex = 824
        Me.訂閱刪除.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.訂閱刪除.Controls.Add(Me.Guna2Panel18)
        Me.Guna2Transition1.SetDecoration(Me.訂閱刪除, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.訂閱刪除.Location = New System.Drawing.Point(4, 5)
        Me.訂閱刪除.Name = "訂閱刪除"
        Me.訂閱刪除.Size = New System.Drawing.Size(367, 425)
        Me.訂閱刪除.TabIndex = 25
        Me.Guna2Panel18.BorderRadius = 12
        Me.Guna2Panel18.Controls.Add(Me.Btn_Del_Client_Cancel)
        Me.Guna2Panel18.Controls.Add(Me.Btn_Del_Client_OK)
        Me.Guna2Panel18.Controls.Add(Me.Lab_Del_Client)
        Me.Guna2Panel18.Controls.Add(Me.Guna2CirclePictureBox25)
        Me.Guna2Panel18.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel18.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel18.Name = "Guna2Panel18"
        Me.Guna2Panel18.ShadowDecoration.Parent = Me.Guna2Panel18
        Me.Guna2Panel18.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel18.TabIndex = 11224
        Me.Btn_Del_Client_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Client_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Client_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Del_Client_Cancel.BorderRadius = 6
        Me.Btn_Del_Client_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Client_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Client_Cancel.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Client_Cancel.CheckedState.Parent = Me.Btn_Del_Client_Cancel
        Me.Btn_Del_Client_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Client_Cancel.CustomImages.Parent = Me.Btn_Del_Client_Cancel
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Client_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Client_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Client_Cancel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Client_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Client_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Client_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Client_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Client_Cancel.HoverState.Parent = Me.Btn_Del_Client_Cancel
        Me.Btn_Del_Client_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Client_Cancel.Location = New System.Drawing.Point(196, 354)
        Me.Btn_Del_Client_Cancel.Name = "Btn_Del_Client_Cancel"
        Me.Btn_Del_Client_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Del_Client_Cancel.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Client_Cancel.ShadowDecoration.Parent = Me.Btn_Del_Client_Cancel
        Me.Btn_Del_Client_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Client_Cancel.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Client_Cancel.TabIndex = 817
        Me.Btn_Del_Client_Cancel.Text = "取消"
        Me.Btn_Del_Client_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Client_OK.Animated = True
        Me.Btn_Del_Client_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Client_OK.BorderRadius = 6
        Me.Btn_Del_Client_OK.CheckedState.Parent = Me.Btn_Del_Client_OK
        Me.Btn_Del_Client_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Client_OK.CustomImages.Parent = Me.Btn_Del_Client_OK
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Client_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Client_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.Btn_Del_Client_OK.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Client_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Client_OK.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Btn_Del_Client_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Client_OK.HoverState.Parent = Me.Btn_Del_Client_OK
        Me.Btn_Del_Client_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Del_Client_OK.Location = New System.Drawing.Point(53, 354)
        Me.Btn_Del_Client_OK.Name = "Btn_Del_Client_OK"
        Me.Btn_Del_Client_OK.ShadowDecoration.BorderRadius = 11
        Me.Btn_Del_Client_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_Client_OK.ShadowDecoration.Parent = Me.Btn_Del_Client_OK
        Me.Btn_Del_Client_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_Del_Client_OK.Size = New System.Drawing.Size(121, 38)
        Me.Btn_Del_Client_OK.TabIndex = 816
        Me.Btn_Del_Client_OK.Text = "確定"
        Me.Lab_Del_Client.AutoSize = False
        Me.Lab_Del_Client.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_Client, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Client.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lab_Del_Client.IsSelectionEnabled = False
        Me.Lab_Del_Client.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Client.Name = "Lab_Del_Client"
        Me.Lab_Del_Client.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Client.TabIndex = 7
        Me.Lab_Del_Client.Text = "選取16個項目<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "刪除訂閱資訊將無法繼續傳送訊號<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_Client.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CirclePictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox25, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox25.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox25.Image = CType(resources.GetObject("Guna2CirclePictureBox25.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox25.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox25.Name = "Guna2CirclePictureBox25"
        Me.Guna2CirclePictureBox25.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Guna2CirclePictureBox25.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox25.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox25.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox25.ShadowDecoration.Parent = Me.Guna2CirclePictureBox25
        Me.Guna2CirclePictureBox25.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox25.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox25.TabIndex = 6
        Me.Guna2CirclePictureBox25.TabStop = False
        Me.ProgressBar.BorderRadius = 2
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar.FillColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.ProgressBar.Location = New System.Drawing.Point(16, 438)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.ProgressBar.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ProgressBar.ShadowDecoration.Parent = Me.ProgressBar
        Me.ProgressBar.Size = New System.Drawing.Size(353, 4)
        Me.ProgressBar.TabIndex = 819
        Me.ProgressBar.Visible = False
        Me.Guna2Transition1.AnimationType = Guna.UI2.AnimatorNS.AnimationType.Transparent
        Me.Guna2Transition1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 1.0!
        Me.Guna2Transition1.DefaultAnimation = Animation1
        Me.CheckBox_DelTXT.AutoSize = True
        Me.CheckBox_DelTXT.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DelTXT.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CheckBox_DelTXT.CheckedState.BorderRadius = 2
        Me.CheckBox_DelTXT.CheckedState.BorderThickness = 0
        Me.CheckBox_DelTXT.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.CheckBox_DelTXT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.CheckBox_DelTXT, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CheckBox_DelTXT.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_DelTXT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckBox_DelTXT.Location = New System.Drawing.Point(118, 322)
        Me.CheckBox_DelTXT.Name = "CheckBox_DelTXT"
        Me.CheckBox_DelTXT.Size = New System.Drawing.Size(131, 21)
        Me.CheckBox_DelTXT.TabIndex = 818
        Me.CheckBox_DelTXT.Text = "同時刪除策略txt檔"
        Me.CheckBox_DelTXT.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.CheckBox_DelTXT.UncheckedState.BorderRadius = 2
        Me.CheckBox_DelTXT.UncheckedState.BorderThickness = 1
        Me.CheckBox_DelTXT.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(385, 443)
        Me.Controls.Add(Me.pnActionHome)
        Me.Guna2Transition1.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTActionCenter2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTActionCenter2"
        Me.pnActionHome.ResumeLayout(False)
        Me.TabControlExt_ActionCenter.ResumeLayout(False)
        Me.策略新增.ResumeLayout(False)
        Me.Guna2Panel48.ResumeLayout(False)
        CType(Me.picProgress_AddStrategy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.策略刪除.ResumeLayout(False)
        Me.Guna2Panel40.ResumeLayout(False)
        Me.Guna2Panel40.PerformLayout()
        CType(Me.picProgress_DelStrategy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.策略編輯.ResumeLayout(False)
        Me.Guna2Panel42.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.策略解除.ResumeLayout(False)
        Me.Guna2Panel47.ResumeLayout(False)
        CType(Me.picProgress_CancelStrategy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.群組建立.ResumeLayout(False)
        Me.Guna2Panel44.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.群組加入.ResumeLayout(False)
        Me.Guna2Panel46.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.群組刪除.ResumeLayout(False)
        Me.Guna2Panel43.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.開始監控.ResumeLayout(False)
        Me.Guna2Panel49.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.關閉系統.ResumeLayout(False)
        Me.Guna2Panel50.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.還原備份.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.模組編輯.ResumeLayout(False)
        Me.Guna2Panel3.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.群組更新.ResumeLayout(False)
        Me.Guna2Panel4.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.日誌上傳.ResumeLayout(False)
        Me.Panel_Log_Upload.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.問題回報.ResumeLayout(False)
        Me.Guna2Panel6.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.軟體更新.ResumeLayout(False)
        Me.Guna2Panel7.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.權限過期.ResumeLayout(False)
        Me.Guna2Panel8.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備未連.ResumeLayout(False)
        Me.Guna2Panel9.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備使用.ResumeLayout(False)
        Me.Guna2Panel10.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備刪除.ResumeLayout(False)
        Me.Guna2Panel11.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備上限.ResumeLayout(False)
        Me.Guna2Panel12.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.免責聲明.ResumeLayout(False)
        Me.Guna2Panel13.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.績效刪除.ResumeLayout(False)
        Me.Guna2Panel14.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備登出.ResumeLayout(False)
        Me.Guna2Panel15.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.關閉監控.ResumeLayout(False)
        Me.Guna2Panel16.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設備新增.ResumeLayout(False)
        Me.Guna2Panel17.ResumeLayout(False)
        Me.Guna2Panel19.ResumeLayout(False)
        Me.訂閱刪除.ResumeLayout(False)
        Me.Guna2Panel18.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
