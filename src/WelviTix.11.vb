' Builds and updates the group cards shown in FlowLayoutPanel_Group and the symbol filter buttons
' in FlowLayoutPanel_Symb. Cards come in two layouts. SetCreatMsgPnael_01 fills its layout with
' placeholder values, while SetCreatMsgPnael_02 fills its layout at creation. Both identify the
' card and its parts by name prefixes joined to the group name, such as GPPn_, GPQty_ and GPSymb_.
' SetUpdateQty_01 later finds a card by exactly those names and rewrites its texts, so the naming
' scheme is the state shared between creation and update. Clicking a filter button or a
' first-layout symbol button runs SetGroupHideSymb, which flips the visibility of every card
' showing that symbol.
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Enums
Imports Guna.UI2.WinForms.Suite
Imports MaterialSkin
Imports System.Threading.Thread
Imports WebSocket4Net
Imports SuperSocket.SocketBase
Imports SuperSocket.WebSocket
Imports System.Data.SqlClient
Imports System.Net.Http
Imports LiveCharts
Imports LiveCharts.Wpf
Imports HZH_Controls.Forms
Imports System.Math

Partial Public Class WelviTix
    Inherits Form

#Region "商品按钮"
    ''' <summary>
    ''' Adds one radio-style filter button for a symbol to FlowLayoutPanel_Symb. Its Name and Text
    ''' both hold the symbol, so the duplicate scan below and SetGroupHideSymb can rely on either.
    ''' </summary>
    Public Sub SetCreatSymbBtn(SymbName As String)
        Dim New_Btn As Guna2GradientButton = New Guna2GradientButton

        '警告:重复时应跳出! 
        For Each ctrl In FlowLayoutPanel_Symb.Controls
            ' Names are compared exactly and case-sensitively. A second call for a symbol already
            ' present returns before anything is added, and the button built above is left unused.
            If ctrl.Name.Equals(SymbName) Then Exit Sub
        Next

        With New_Btn
            .Name = SymbName
            .Text = SymbName
            .TextAlign = HorizontalAlignment.Center
            .Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .ForeColor = Color.FromArgb(135, 141, 150)
            .TextFormatNoPrefix = True
            .FillColor = Color.FromArgb(116, 117, 118)
            .FillColor2 = Color.FromArgb(94, 95, 96)
            .BorderRadius = 6
            .CheckedState.FillColor = Color.FromArgb(64, 122, 214)
            .CheckedState.FillColor2 = Color.FromArgb(41, 99, 194)
            .CheckedState.ForeColor = Color.FromArgb(255, 255, 255)
            .HoverState.BorderColor = Color.FromArgb(62, 73, 91)
            .HoverState.FillColor = Color.FromArgb(94, 95, 96)
            .HoverState.FillColor2 = Color.FromArgb(116, 117, 118)
            .ButtonMode = ButtonMode.RadioButton
            .Cursor = Cursors.Hand
            .Checked = True
            ' Width grows with symbol length: up to four characters stay at 53 pixels, and each
            ' extra character adds 8, so a seven-character symbol gets 53 + 3 × 8 = 77.
            .Width = If(Len(SymbName) <= 4, 53, 53 + (Len(SymbName) - 4) * 8)
            .Height = 27
            With .ShadowDecoration
                .BorderRadius = 11
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = ShadowMode.Circle
                .Shadow = New Padding(3, 0, 3, 3)
            End With
            ' A click toggles the matching cards rather than selecting them, so a second click on
            ' the same symbol shows them again.
            AddHandler New_Btn.Click, New EventHandler(AddressOf SetGroupHideSymb)
        End With

        FlowLayoutPanel_Symb.Controls.AddRange(New Control() {New_Btn})

    End Sub
    ''' <summary>
    ''' Shared click handler for filter buttons and first-layout symbol buttons. It reads only the
    ''' sender's Text, so any control whose Text is a symbol can drive it.
    ''' </summary>
    Public Sub SetGroupHideSymb(ByVal sender As Object, ByVal e As EventArgs)
        Dim btn As Control = CType(sender, Control)
        For Each MsgPnael_Name In FlowLayoutPanel_Group.Controls
            ' Only the part of a name before the first underscore is compared, so cards are found
            ' by their GPPn prefix whatever group name follows, and the same split picks out the
            ' GPSymb child. Controls are read late-bound as Object, so Name and Text are resolved
            ' at run time.
            If MsgPnael_Name.Name.split("_")(0) = "GPPn" Then
                For Each ctrName In MsgPnael_Name.Controls
                    If ctrName.Name.split("_")(0) = "GPSymb" Then
                        ' The symbol control's Text is matched to the clicked button's Text, which
                        ' for filter buttons and card symbol buttons is the symbol itself. Both card
                        ' layouts name that control GPSymb_ and put the symbol in its Text, so one
                        ' button filters both kinds.
                        If ctrName.text = btn.Text Then
                            ' Visibility is inverted rather than set, so a card hidden by one
                            ' click reappears on the next click of the same symbol, and cards of
                            ' other symbols are untouched.
                            MsgPnael_Name.visible = If(MsgPnael_Name.visible, False, True)
                        End If
                    End If
                Next
            End If
        Next
    End Sub
#End Region

#Region "更新IC值(组合式)"
    ''' <summary>
    ''' Builds the first card layout with placeholder values (quantity 0, 0 / 0, -99.9%) that
    ''' SetUpdateQty_01 overwrites by name. Unlike the second layout, it does not create a filter
    ''' button for Symb.
    ''' </summary>
    Public Sub SetCreatMsgPnael_01(name As String, Symb As String)
        Dim Panel_IC As Guna2Panel = New Guna2Panel()
        Dim Label_1 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_2 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_3 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_4 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Btn_Symb As Guna2Button = New Guna2Button()
        Dim Txet_Per As Guna2TextBox = New Guna2TextBox()

        With Panel_IC
            ' SetGroupHideSymb looks for the GPPn_ prefix, and SetUpdateQty_01 matches the full
            ' GPPn_ plus name. If two cards share a name, updates reach only the first one added.
            .Name = "GPPn_" & name
            .Width = 312
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.FromArgb(35, 48, 68)

            ' Mouse handlers are attached only to the panel, not to its children, so presses that
            ' land on a label, button or text box do not reach them.
            AddHandler .MouseDown, New MouseEventHandler(AddressOf SetMouseDown)
            AddHandler .MouseMove, New MouseEventHandler(AddressOf SetMouseMove)
        End With
        FlowLayoutPanel_Group.Controls.AddRange(New Control() {Panel_IC})

        With Label_1
            .Name = "GPName_" & name
            .Text = name
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .Width = 178
            .Height = 22
            .Location = New Point(16, 11)
        End With

        With Label_2
            .Name = "GPQty_" & name
            .Text = "0"
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 28, FontStyle.Bold)
            .Width = 178
            .Height = 44
            .Location = New Point(16, 35)
        End With

        With Label_3
            .Name = "GPRationText_" & name
            .Text = "多空比例"
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .Width = 55
            .Height = 15
            .Location = New Point(80, 90)
        End With

        With Label_4
            .Name = "GPOnOff_" & name
            .Text = "0 / 0"
            .AutoSize = False
            .TextAlignment = ContentAlignment.TopRight
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .Width = 152
            .Height = 15
            .Location = New Point(139, 90)
        End With

        With Btn_Symb
            .Name = "GPSymb_" & name
            .Text = Symb
            .TextAlign = HorizontalAlignment.Center
            .Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .ForeColor = Color.FromArgb(255, 255, 255)
            .FillColor = Color.FromArgb(68, 138, 255)
            .BorderColor = Color.FromArgb(68, 138, 255)
            .BorderRadius = 6
            .HoverState.BorderColor = Color.FromArgb(68, 138, 255)
            .ButtonMode = ButtonMode.RadioButton
            .CheckedState.FillColor = Color.FromArgb(97, 97, 97)
            .Cursor = Cursors.Hand
            ' Symbols longer than four characters all get 74 pixels whatever their length. The x
            ' position moves left by the same 20 pixels the width grows, so the right edge stays
            ' at 305 in both cases: 251 + 54 and 231 + 74.
            .Width = If(Len(Symb) <= 4, 54, 74)
            .Height = 26
            .Location = New Point(If(Len(Symb) <= 4, 251, 231), 10)
            ' This button also calls SetGroupHideSymb with its own Text, so clicking it hides this
            ' card together with every other card of the same symbol.
            AddHandler .Click, New EventHandler(AddressOf SetGroupHideSymb)
        End With

        With Txet_Per
            ' SetUpdateQty_01 writes the ratio text to the GPRatio_ control; the second layout has
            ' no control by this name.
            .Name = "GPRatio_" & name
            .Text = "-99.9%"
            .AutoSize = False
            .Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .ForeColor = Color.FromArgb(244, 67, 54)
            .BorderColor = Color.FromArgb(56, 50, 67)
            .FillColor = Color.FromArgb(56, 50, 67)
            .BorderRadius = 6
            .HoverState.BorderColor = Color.FromArgb(56, 50, 67)
            .FocusedState.BorderColor = Color.FromArgb(56, 50, 67)
            .ReadOnly = True
            .Width = 53
            .Height = 20
            .Location = New Point(12, 88)
        End With

        Panel_IC.Controls.AddRange(New Control() {Label_1, Label_2, Label_3, Label_4, Btn_Symb, Txet_Per})

    End Sub

    ''' <summary>
    ''' Rewrites the quantity, ratio and on/off texts of the card whose panel is named GPPn_ plus
    ''' name; if no such card exists, nothing changes. Values are written as given, with no
    ''' formatting or colour change, so a card keeps the quantity colour it was created with.
    ''' </summary>
    Public Sub SetUpdateQty_01(name As String, sQty As String, sRatio As String, sOnOff As String)
        For Each MsgPnaelName In FlowLayoutPanel_Group.Controls
            If MsgPnaelName.Name.Equals("GPPn_" & name) Then
                For Each ctrName In MsgPnaelName.Controls
                    ' Children are matched by full name, so GPQty_ and GPOnOff_ are found on both
                    ' layouts. On a second-layout card the ratio argument finds no GPRatio_
                    ' control, and the ring and percent label keep their creation values.
                    If ctrName.Name.Equals("GPQty_" & name) Then
                        ctrName.text = sQty
                    ElseIf ctrName.Name.Equals("GPRatio_" & name) Then
                        ctrName.text = sRatio
                    ElseIf ctrName.Name.Equals("GPOnOff_" & name) Then
                        ctrName.text = sOnOff
                    End If
                Next

                ' Stops after the first panel with the matching name, so later panels with the
                ' same name are never updated.
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the second card layout already filled with sQty, sRatio and sOnOff, then registers a
    ''' filter button for Symb. sRatio must be a numeric string without a percent sign, because it
    ''' is both converted for the ring and shown with % appended.
    ''' </summary>
    Public Sub SetCreatMsgPnael_02(GPname As String, Symb As String, sQty As String, sRatio As String, sOnOff As String)
        Dim Info_Panel As Guna2Panel = New Guna2Panel()
        Dim Label_1 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Bar_Per As Guna2CircleProgressBar = New Guna2CircleProgressBar()
        Dim Label_2 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_3 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Lin_01 As Guna2VSeparator = New Guna2VSeparator()
        Dim Label_4 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_5 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_6 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Label_7 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Txet_Qty As Guna2TextBox = New Guna2TextBox()
        Dim Label_8 As Guna2HtmlLabel = New Guna2HtmlLabel()
        Dim Button_1 As Guna2ImageButton = New Guna2ImageButton()

        With Info_Panel
            .Name = "GPPn_" & GPname
            .Width = 312
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.FromArgb(35, 48, 68)
            AddHandler .MouseDown, New MouseEventHandler(AddressOf SetMouseDown)
            AddHandler .MouseMove, New MouseEventHandler(AddressOf SetMouseMove)
        End With
        FlowLayoutPanel_Group.Controls.AddRange(New Control() {Info_Panel})

        With Label_1
            .Name = "GPName_" & GPname
            .Text = GPname
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 125
            .Height = 15
            .Location = New Point(4, 10)
        End With

        With Bar_Per
            .Name = "GPRatioBar_" & GPname
            .FillColor = Color.FromArgb(27, 38, 53)
            .FillThickness = 4
            .ProgressColor = Color.FromArgb(68, 138, 255)
            .ProgressColor2 = Color.FromArgb(68, 138, 255)
            .ProgressEndCap = Drawing2D.LineCap.Round
            .ProgressStartCap = Drawing2D.LineCap.Round
            .ProgressThickness = 6
            .ShowPercentage = False
            ' Int rounds toward negative infinity before Abs is applied. A ratio of -37.6 gives
            ' Int -38 and a ring value of 38, while 37.6 gives 37; a non-numeric string makes the
            ' conversion throw.
            .Value = Math.Abs(Int(sRatio))
            .Width = 62
            .Height = 62
            .Location = New Point(34, 33)
        End With

        ' This label is added to the ring, not the panel, so its location is relative to the
        ' 62-pixel ring. Centres at 8 + 46/2 and 24 + 15/2 land near 31, the ring's middle. Being
        ' nested, it is not among the panel's direct children that SetUpdateQty_01 searches.
        With Label_2
            .Name = "GPRatioValue_" & GPname
            .Text = sRatio & "%"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 46
            .Height = 15
            .Location = New Point(8, 24)
        End With
        Bar_Per.Controls.AddRange(New Control() {Label_2})

        ' The caption labels below get no Name, so none of the prefix searches ever matches them.
        With Label_3
            .Text = "比例"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .TextAlignment = ContentAlignment.TopCenter
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .IsSelectionEnabled = False
            .Width = 125
            .Height = 15
            .Location = New Point(4, 100)
        End With

        With Lin_01
            .FillColor = Color.FromArgb(45, 62, 87)
            .FillThickness = 1
            .Width = 10
            .Height = 62
            .Location = New Point(119, 33)
        End With

        With Label_4
            .Text = "商品"
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.MiddleCenter
            .IsSelectionEnabled = False
            .Width = 36
            .Height = 15
            .Location = New Point(155, 26)
        End With

        With Label_6
            .Text = "部位"
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.MiddleCenter
            .IsSelectionEnabled = False
            .Width = 36
            .Height = 15
            .Location = New Point(155, 56)
        End With

        With Label_7
            .Text = "上下"
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.MiddleCenter
            .IsSelectionEnabled = False
            .Width = 36
            .Height = 15
            .Location = New Point(155, 86)
        End With

        With Label_5
            ' Here the symbol is a plain label with no click handler. It still carries the GPSymb_
            ' name and symbol Text that SetGroupHideSymb matches, but clicking it does not filter.
            .Name = "GPSymb_" & GPname
            .Text = Symb
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 105
            .Height = 15
            .Location = New Point(199, 26)
        End With

        With Txet_Qty
            .Name = "GPQty_" & GPname
            .Text = sQty
            .AutoSize = False
            ' sQty is compared with the number 0, so the string is converted to a number. "0" or
            ' "0.00" gives grey and any other number gives white; a non-numeric string throws
            ' here.
            .ForeColor = If(sQty <> 0, Color.FromArgb(255, 255, 255), Color.FromArgb(135, 141, 150))
            .Font = New Font("Segoe UI", 26, FontStyle.Bold)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 105
            .Height = 34
            .Location = New Point(199, 46)
        End With

        With Label_8
            .Name = "GPOnOff_" & GPname
            .Text = sOnOff
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 105
            .Height = 15
            .Location = New Point(199, 86)
        End With

        With Button_1
            .Image = My.Resources.more_2_line
            .ImageFlip = FlipOrientation.Normal
            ' Only this second ImageFlip assignment takes effect, so the image is shown flipped
            ' vertically.
            .ImageFlip = FlipOrientation.Vertical
            .ImageSize = New Size(17, 17)
            .ImageRotate = 0.0!
            .CheckedState.ImageSize = New Size(18, 18)
            .HoverState.ImageSize = New Size(18, 18)
            .HoverState.ImageRotate = 0.0!
            .PressedState.ImageSize = New Size(18, 18)
            .PressedState.ImageRotate = 300.0!
            .Width = 26
            .Height = 26
            .Location = New Point(282, 7)
            .Cursor = Cursors.Hand
            ' Clicks on this icon go to SetGroupShow, not to the symbol filter.
            AddHandler .Click, New EventHandler(AddressOf SetGroupShow)
        End With

        Info_Panel.Controls.AddRange(New Control() {Label_1, Bar_Per, Label_3, Lin_01, Label_4, Label_6, Label_7, Label_5, Txet_Qty, Label_8, Button_1})

        ' The filter button is registered last. SetCreatSymbBtn ignores a symbol that already has
        ' a button, so many cards sharing a symbol still produce a single filter button.
        SetCreatSymbBtn(Symb)

    End Sub
#End Region

End Class
