' Builds and refreshes the group cards shown in FlowLayoutPanel_Group. SetCreatMsgPnael_03 creates
' one card per group: a panel named "GPPn_" & GPname whose child controls carry name prefixes such
' as "GPQty_", "GPRatioBar_" and "GPOnOff_" followed by the same group name. SetUpdateQty_02 and
' SetUpdateQty_03 find a card by rebuilding those names from GPname and rewrite its quantity,
' ratio bar and on/off text. The name pattern is the only link between creation and update, so a
' card must be created before its updates have any effect. An update for a group with no card
' changes nothing.
Imports System.Math
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Enums
Imports Guna.UI2.WinForms.Suite

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwrites the card's quantity, ratio and on/off text on every call, even when the values
    ''' have not changed.
    ''' </summary>
    Public Sub SetUpdateQty_02(GPname As String, sQty As String, sRatio As String, sOnOff As String)

        ' The loop variables have no declared type, so Name, Text and Controls are resolved at run
        ' time. Any control in the flow panel without those members would fail here.
        For Each objResult In Me.FlowLayoutPanel_Group.Controls
            If objResult.Name.Equals("GPPn_" & GPname) Then
                For Each C_objResult In objResult.Controls
                    If C_objResult.Name.Equals("GPQty_" & GPname) Then
                        '即時更新數量
                        C_objResult.text = sQty

                    ElseIf C_objResult.Name.Equals("GPRatioBar_" & GPname) Then
                        Dim dRatiobar As Guna2ProgressBar = C_objResult
                        ' Int rounds down before Abs is applied. For example, sRatio "-72.6" gives
                        ' Int -73, and the bar shows 73. A non-numeric sRatio throws at this
                        ' point.
                        dRatiobar.Value = Abs(Int(sRatio))

                        '逐一處理測試
                        For Each dRatioValue In C_objResult.Controls
                            ' Looks through the bar's own child controls. Any child named
                            ' "GPRatioValue_" & GPname shows the raw sRatio string with "%"
                            ' appended, not the rounded bar value.
                            If dRatioValue.Name.Equals("GPRatioValue_" & GPname) Then
                                dRatioValue.text = sRatio & "%"

                            End If
                        Next

                    ElseIf C_objResult.Name.Equals("GPOnOff_" & GPname) Then
                        C_objResult.text = sOnOff
                    End If

                Next
                ' Only the first card whose name matches is updated. Later cards with a duplicate
                ' name are left untouched.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates the full card for one group with fixed sizes and absolute child positions. It then
    ''' adds the card to the flow panel, wires the card's dropdown button, and creates the symbol
    ''' button through SetCreatSymbBtn.
    ''' </summary>
    Public Sub SetCreatMsgPnael_03(GPname As String, Symb As String, sQty As String, sRatio As String, sOnOff As String)
        '使用List創建面板，固定大小，不自動生長，強制換行
        Dim m_Panel_Group As New Guna2Panel
        Dim m_Label_Group_Name As New Guna2HtmlLabel
        Dim m_Label_Symb_Name As New Guna2HtmlLabel
        Dim m_Label_series1 As New Guna2HtmlLabel
        Dim m_Lapel_series__price As New Guna2HtmlLabel
        Dim m_Textbox_List As New Guna2TextBox
        Dim m_Textbox_Ratio As New Guna2TextBox
        Dim m_Textbox_Symb As New Guna2TextBox
        Dim m_ProgressBar_Ratio As New Guna2ProgressBar
        Dim m_btn_group_list As New Guna2CircleButton

        With m_Panel_Group
            ' The update methods find the card by this exact name. Renaming this control, or any
            ' child named below, breaks SetUpdateQty_02 and SetUpdateQty_03 for the group.
            .Name = "GPPn_" & GPname    'Group Panel
            .Width = 312
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.FromArgb(35, 48, 68)
            With .ShadowDecoration
                .BorderRadius = 14
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = True
                .Mode = ShadowMode.Circle
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With
        ' The card joins the flow panel before its children are created. The children are attached
        ' to the card afterwards, so it is laid out once and then filled in.
        FlowLayoutPanel_Group.Controls.AddRange(New Control() {m_Panel_Group})
        With m_Label_Group_Name
            .Name = "GPName_" & GPname    'Group Name
            .Text = GPname
            .AutoSize = False
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("微軟正黑體", 10, FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 236
            .Height = 15
            .Location = New Point(16, 15)
        End With
        With m_Label_series1
            .Text = "商品 : "
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("微軟正黑體", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.MiddleCenter
            .IsSelectionEnabled = False
            .Width = 40
            .Height = 15
            .Location = New Point(16, 36)
        End With
        With m_Label_Symb_Name
            .Name = "GPSymb_" & GPname    'Group Symb
            .Text = Symb
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 96
            .Height = 15
            .Location = New Point(51, 37)
        End With
        With m_Lapel_series__price
            .Name = "GPPrice_" & GPname    'Group Price
            .Text = "17567"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 96
            .Height = 15
            .Location = New Point(16, 70)
        End With

        'Tx啟動/OFF
        With m_Textbox_List
            ' The on/off text box is read-only for the user. Its text is changed only by the
            ' update methods, which look it up by this name.
            .Name = "GPOnOff_" & GPname    'Group List
            .Text = sOnOff
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68) '透明
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 89
            .Height = 20
            .IconLeft = My.Resources.swap_line_Blue
            .Location = New Point(7, 91)
        End With
        '繼承自己的比例
        With m_Textbox_Ratio
            ' This caption box has no Name. The update methods never find it, so it keeps the
            ' fixed "比例" text.
            .Text = "比例"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("微軟正黑體", 9, FontStyle.Regular)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68) '透明
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 62
            .Height = 20
            .IconLeft = My.Resources.copper_coin_line_Blue
            .IconLeftOffset = New Point(-1, 0)
            .Location = New Point(93, 91)
        End With
        With m_Textbox_Symb
            .Name = "GPQty_" & GPname    'Group Symbol
            .Text = sQty
            .AutoSize = False
            ' A quantity equal to zero, such as "0" or "0.00", is drawn in grey, and any other
            ' number in white. A non-numeric sQty makes CDbl throw, so the card's children are
            ' never attached.
            .ForeColor = If(CDbl(sQty) = 0, Color.FromArgb(135, 141, 150), Color.FromArgb(255, 255, 255))
            .Font = New Font("Segoe UI", 26, FontStyle.Bold)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68) '透明
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 146
            .Height = 34
            .Location = New Point(155, 36)
        End With
        With m_ProgressBar_Ratio
            .Name = "GPRatioBar_" & GPname    'Group RatioBar
            .Font = New Font("Segoe UI", 8.25, FontStyle.Bold)
            ' The text colour is based on the rounded value. For example, a ratio of "59.9" rounds
            ' to 59 and gets grey text, while "60" gets black. Black text presumably reads better
            ' once the bar's fill covers more than half.
            .ForeColor = If(Abs(Int(sRatio)) >= 60, Color.FromArgb(0, 0, 0), Color.FromArgb(125, 137, 149))
            .TextAlign = HorizontalAlignment.Center
            .BorderRadius = 5
            .BorderThickness = 0
            .Style = ProgressBarStyle.Blocks
            .FillColor = Color.FromArgb(27, 38, 53)
            .ProgressColor = Color.FromArgb(253, 217, 141)
            .ProgressColor2 = Color.FromArgb(255, 120, 91)
            .ShowPercentage = True
            ' Uses the same rounding as the update methods, so a new card and an updated card show
            ' the same bar value for the same sRatio.
            .Value = Abs(Int(sRatio))
            With .ShadowDecoration
                .BorderRadius = 6
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 40
                .Enabled = True
                .Mode = ShadowMode.Circle
                .Shadow = New Padding(0, 0, 0, 3)
            End With
            .Width = 146
            .Height = 12
            .Location = New Point(155, 95)
        End With

        With m_btn_group_list
            .FillColor = Color.FromArgb(27, 38, 53)
            .Image = My.Resources.arrow_down_s_line24
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(20, 20)
            With .ShadowDecoration
                .BorderRadius = 6
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 50
                .Enabled = True
                .Mode = ShadowMode.Dropped
                .Shadow = New Padding(0, 0, 2, 2)
            End With
            .Width = 23
            .Height = 23
            .Location = New Point(278, 11)
            .Cursor = Cursors.Hand

            ' SetGroupShow is called with this button as the sender. That lets the handler tell
            ' which card's button was clicked.
            AddHandler m_btn_group_list.Click, AddressOf SetGroupShow

        End With

        '新增新的區塊
        m_Panel_Group.Controls.AddRange(New Control() {m_Label_Group_Name, m_Label_series1, m_Label_Symb_Name, m_Textbox_List, m_Textbox_Ratio, m_Textbox_Symb, m_ProgressBar_Ratio, m_btn_group_list})

        '產生幣號快速按鈕
        SetCreatSymbBtn(Symb) '產生Symb監控的條繁按鈕

    End Sub

    ''' <summary>
    ''' Does the same lookup as SetUpdateQty_02, but writes only the values that actually differ, so
    ''' unchanged controls are not redrawn and do not flicker. It also recolours the ratio bar's
    ''' text, which SetUpdateQty_02 never does.
    ''' </summary>
    Public Sub SetUpdateQty_03(GPname As String, sQty As String, sRatio As String, sOnOff As String)

        For Each objResult In Me.FlowLayoutPanel_Group.Controls
            If objResult.Name.Equals("GPPn_" & GPname) Then
                For Each C_objResult In objResult.Controls
                    ' The comparison is done on the text, so "5" and "5.0" count as different and
                    ' cause a redraw.
                    If C_objResult.Name.Equals("GPQty_" & GPname) Then
                        '即時更新數量 - 沒更新不閃爍
                        If C_objResult.text <> sQty Then
                            C_objResult.text = sQty
                        End If

                    ElseIf C_objResult.Name.Equals("GPRatioBar_" & GPname) Then
                        Dim dRatiobar As Guna2ProgressBar = C_objResult
                        '沒更新不閃爍

                        If dRatiobar.Value <> Abs(Int(sRatio)) Then
                            ' The new value is compared against the rounded number, so moving from
                            ' 72.2 to 72.9 leaves the bar untouched.
                            dRatiobar.Value = Abs(Int(sRatio))

                        End If

                        ' The colour is set again on every call without a change check, using the
                        ' same threshold of 60 as when the card was created.
                        dRatiobar.ForeColor = If(Abs(Int(sRatio)) >= 60, Color.FromArgb(0, 0, 0), Color.FromArgb(125, 137, 149))

                    ElseIf C_objResult.Name.Equals("GPOnOff_" & GPname) Then
                        If C_objResult.text <> sOnOff Then
                            C_objResult.text = sOnOff
                        End If
                    End If

                Next
                ' The search stops after the first matching card, just as in SetUpdateQty_02.
                Exit For
            End If
        Next
    End Sub

End Class
