' Builds, refreshes and handles clicks on the group cards shown in FlowLayoutPanel_Group.
' SetCreatMsgPnael_04 creates one card per group. It names the panel GPPn_ plus the group name,
' and names each refreshable child with its own prefix plus the group name. SetUpdateQty_04 later
' finds the card and those children by the same names and rewrites only the values that differ.
' The card buttons' click handlers recover the group name by splitting the parent panel's name at
' underscores, then select the group's grid row, open CTReport for it, or move the card forward in
' the flow panel.
Imports Guna.UI2
Imports Guna.UI2.WinForms

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    '**************************************************************************
    '委派群組設定 CardView (v.0.0.0.4)
    '**************************************************************************

    Public Sub SetCreatMsgPnael_04(ByVal GPname As String, ByVal Symb As String, ByVal sQty As String, ByVal sRatio As String, ByVal sOnOff As String, ByVal SortItem As String, ByVal SortType As String, ByVal SortNo As String)
        ' Only the panel, the labels, the quantity and on/off boxes and the ratio bar get names;
        ' the ratio caption and the three buttons stay unnamed. These prefix-plus-GPname names are
        ' how SetUpdateQty_04 and the click handlers find this card again, so a changed prefix
        ' must be changed there too.
        Dim sPanel As New Guna.UI2.WinForms.Guna2Panel()
        Dim sGPName As New Guna.UI2.WinForms.Guna2HtmlLabel()
        Dim sGPProgress As New Guna2ProgressBar()
        Dim sGPSymbName As New Guna.UI2.WinForms.Guna2HtmlLabel()
        Dim sSortNo As New Guna.UI2.WinForms.Guna2HtmlLabel()
        Dim sSortItem As New Guna.UI2.WinForms.Guna2HtmlLabel()
        Dim sSortType As New Guna.UI2.WinForms.Guna2HtmlLabel()
        Dim sTextBox1 As New Guna.UI2.WinForms.Guna2TextBox()
        Dim sTextBox2 As New Guna.UI2.WinForms.Guna2TextBox()
        Dim sTextBox3 As New Guna.UI2.WinForms.Guna2TextBox()
        Dim sPanel_Set As New Guna2CircleButton()
        Dim sPanel_Show As New Guna2CircleButton()
        Dim sPanel_Top As New Guna2CircleButton()

        With sPanel
            ' The click handlers take the text after the first underscore of this name as the
            ' group name, e.g. GPPn_Alpha yields Alpha.
            .Name = "GPPn_" & GPname
            .Width = 312
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.Transparent
            .BackgroundImage = My.Resources.Backgroundimage_GroupInfo
            .BackgroundImageLayout = ImageLayout.Zoom
            With .ShadowDecoration
                .BorderRadius = 14
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Dropped
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With
        ' The card goes into the flow panel before its children are set up; its position in
        ' FlowLayoutPanel_Group.Controls is the order the cards appear, which SetPushTop later
        ' changes.
        FlowLayoutPanel_Group.Controls.AddRange(New Control() {sPanel})

        With sGPName
            .Name = "GPName_" & GPname
            .Text = GPname
            .AutoSize = False
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 153
            .Height = 15
            .Location = New Point(117, 11)
        End With

        With sGPSymbName
            .Name = "GPSymb_" & GPname
            .Text = Symb
            .AutoSize = False
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopRight
            .IsSelectionEnabled = False
            .Width = 71
            .Height = 15
            .Location = New Point(27, 11)
        End With


        With sTextBox1
            .Name = "GPOnOff_" & GPname
            .Text = sOnOff
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Left
            .TextOffset = New Point(18, 0)
            .Width = 108
            .Height = 20
            .IconLeft = My.Resources.swap_line_Blue
            .Location = New Point(3, 91)
        End With


        With sTextBox2
            .Text = "比例"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("微軟正黑體", 9, FontStyle.Regular)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True '必須開啟 True 鎖住文字框才沒有小叉叉
            .TextAlign = HorizontalAlignment.Center
            .Width = 62
            .Height = 20
            .IconLeft = My.Resources.copper_coin_line_Blue
            .IconLeftOffset = New Point(-1, 0)
            .Location = New Point(111, 91)
        End With


        With sTextBox3
            .Name = "GPQty_" & GPname
            .Text = sQty
            .AutoSize = False
            ' sQty is compared numerically with 0, so "0" and "0.00" both get grey and any other
            ' number gets white; a non-numeric string throws a conversion exception here and in
            ' the GetFontSzie call.
            .ForeColor = If(sQty <> 0, Color.FromArgb(255, 255, 255), Color.FromArgb(135, 141, 150))
            ' The font size shrinks as the quantity text gets longer, so large numbers still fit
            ' the fixed 108x67 box.
            .Font = New Font("Segoe UI", GetFontSzie(sQty), FontStyle.Bold)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 108
            .Height = 67
            .Location = New Point(3, 28)
        End With
        With sGPProgress
            .Name = "GPRatioBar_" & GPname
            .Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
            ' Int floors before Abs, so a ratio of "-72.4" becomes -73 and then 73, which is 60 or
            ' more and gives black text; the same floored absolute value becomes the bar's Value
            ' below.
            .ForeColor = If(Math.Abs(Int(sRatio)) >= 60, Color.FromArgb(0, 0, 0), Color.FromArgb(125, 137, 149))
            .TextAlign = HorizontalAlignment.Center
            .BorderRadius = 5
            .BorderThickness = 0
            .Style = ProgressBarStyle.Blocks
            .FillColor = Color.FromArgb(27, 38, 53)
            .ProgressColor = Color.FromArgb(253, 217, 141)
            .ProgressColor2 = Color.FromArgb(255, 120, 91)
            .ShowPercentage = True
            .Value = Math.Abs(Int(sRatio))
            With .ShadowDecoration
                .BorderRadius = 6
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 40
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Dropped
                .Shadow = New Padding(0, 0, 0, 3)
            End With
            .Width = 122
            .Height = 12
            .Location = New System.Drawing.Point(179, 95)
        End With


        With sPanel_Set
            .FillColor = Color.FromArgb(27, 38, 53)
            .Image = My.Resources.arrow_down_s_line24
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(20, 20)
            With .ShadowDecoration
                .BorderRadius = 6
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 50
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(0, 0, 2, 2)
            End With
            .Width = 23
            .Height = 23
            .Location = New Point(278, 7)
            .Cursor = Cursors.Hand
            ' A click runs SetGroupShow, which reaches the group through this button's parent
            ' panel name.
            AddHandler .Click, AddressOf SetGroupShow
        End With
        Guna2HtmlToolTip1.SetToolTip(sPanel_Set, "查看")

        With sSortNo
            .Name = "GPSortNo_" & GPname
            .Text = "名次 : " & SortNo
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 95
            .Height = 15
            .Location = New Point(117, 31)
        End With

        With sSortItem
            .Name = "GPSortItem_" & GPname
            .Text = "排序 : " & SortItem
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 95
            .Height = 15
            .Location = New Point(117, 51)
        End With

        With sSortType
            .Name = "GPSortType_" & GPname
            ' Only the exact string "DESC" gives the descending caption; any other value,
            ' including empty or lower-case, shows the ascending one.
            .Text = "方式 : " & If(SortType = "DESC", "由大至小", "由小至大")
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 95
            .Height = 15
            .Location = New Point(117, 71)
        End With

        'sPanel_Show
        With sPanel_Show
            .FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.funds_fill_48
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(20, 20)
            .Width = 42
            .Height = 42
            .ImageSize = New Point(48, 48)
            .Location = New Point(228, 36)
            .Cursor = Cursors.Hand
            ' A click runs SetShowProfit, which opens CTReport for this card's group.
            AddHandler .Click, AddressOf SetShowProfit
        End With
        Guna2HtmlToolTip1.SetToolTip(sPanel_Show, "績效報告")

        With sPanel_Top
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.pushpin_line
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(18, 18)
            .Width = 23
            .Height = 23
            .Location = New Point(8, 7)
            .Cursor = Cursors.Hand
            ' A click runs SetPushTop, which moves this whole card within the flow panel.
            AddHandler .Click, AddressOf SetPushTop
        End With
        Guna2HtmlToolTip1.SetToolTip(sPanel_Top, "置頂")



        With sPanel.Controls
            ' All children are attached in one call. The unnamed ones have empty names, so
            ' SetUpdateQty_04 skips them.
            .AddRange(New Control() {sGPName, sGPSymbName, sSortNo, sSortItem, sSortType, sTextBox1, sTextBox2, sTextBox3, sGPProgress, sPanel_Set, sPanel_Show, sPanel_Top})
        End With

        ' SetCreatSymbBtn is called once per card with its symbol, after the card is fully built.
        SetCreatSymbBtn(Symb)
    End Sub

    '群組設定-群組視窗異動數量-2020.12.17
    Public Sub SetUpdateQty_04(ByVal GPname As String, ByVal sQty As String, ByVal sRatio As String, ByVal sOnOff As String, ByVal SortItem As String, ByVal SortType As String, ByVal SortNo As String)
        ' The cards are searched in order for the first panel with the matching name; if none
        ' matches, nothing changes and no error is raised.
        For Each ctlTable As Control In FlowLayoutPanel_Group.Controls
            If ctlTable.Name.Equals("GPPn_" & GPname) Then
                For Each sPanelControl As Control In ctlTable.Controls
                    Dim KeyName = sPanelControl.Name

                    ' Unnamed children and the name and symbol labels are never refreshed, so a
                    ' card's group name and symbol only change by building a new card.
                    If KeyName = "TextBox" Or KeyName = ("GPName_" & GPname) Or KeyName = ("GPSymb_" & GPname) Or KeyName = "" Then
                        Continue For
                    ElseIf KeyName = ("GPQty_" & GPname) Then
                        ' Each field is written only when its text differs. The quantity's colour
                        ' and font are recomputed with its text by the same rules as creation, so
                        ' a refreshed card looks like a new one.
                        If CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).Text <> sQty Then
                            CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).Text = sQty
                            CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).ForeColor = If(sQty <> 0, Color.FromArgb(255, 255, 255), Color.FromArgb(135, 141, 150))
                            CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).Font = New Font("Segoe UI", GetFontSzie(sQty), FontStyle.Bold)
                        End If
                    ElseIf KeyName = ("GPRatioBar_" & GPname) Then
                        With CType(sPanelControl, Guna.UI2.WinForms.Guna2ProgressBar)
                            ' The comparison uses the same floored absolute value as creation, so
                            ' ratios such as "71.2" and "71.9" both give 71 and trigger no update.
                            If .Value <> Math.Abs(Int(sRatio)) Then
                                .Value = Math.Abs(Int(sRatio))
                                .ForeColor = If(Math.Abs(Int(sRatio)) >= 60, Color.FromArgb(0, 0, 0), Color.FromArgb(125, 137, 149))
                            End If
                        End With
                    ElseIf KeyName = ("GPOnOff_" & GPname) Then
                        If CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).Text <> sOnOff Then CType(sPanelControl, Guna.UI2.WinForms.Guna2TextBox).Text = sOnOff
                    ElseIf KeyName = ("GPSortNo_" & GPname) Then
                        If CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text <> ("名次 : " & SortNo) Then CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text = "名次 : " & SortNo
                    ElseIf KeyName = ("GPSortItem_" & GPname) Then
                        If CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text <> ("排序 : " & SortItem) Then CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text = "排序 : " & SortItem
                    ElseIf KeyName = ("GPSortType_" & GPname) Then
                        ' The caption is rebuilt exactly as at creation, so the text comparison
                        ' only fires when SortType moves between "DESC" and anything else.
                        If CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text <> ("方式 : " & If(SortType = "DESC", "由大至小", "由小至大")) Then CType(sPanelControl, Guna.UI2.WinForms.Guna2HtmlLabel).Text = "方式 : " & If(SortType = "DESC", "由大至小", "由小至大")
                    End If
                Next
                ' The search stops after the first matching card, so only that card is updated.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The length counts value.ToString, including a minus sign and decimal point: 12345 (5 chars)
    ''' gives 26, "-1234.5" (7) gives 18, 12345678 (8) gives 12.
    ''' </summary>
    Public Function GetFontSzie(ByVal value As Decimal) As Short


        GetFontSzie = 26

        ' The cases are tested in order and together cover every length, so the < 8 case only sees
        ' lengths 6 and 7.
        Select Case Len(value.ToString)
            Case Is < 6
                GetFontSzie = 26
            Case Is < 8
                GetFontSzie = 18
            Case Is >= 8
                GetFontSzie = 12
        End Select

        Return GetFontSzie
    End Function

    Public Sub SetGroupShow(sender As Object, e As System.EventArgs)
        ' sender is cast to Guna2CircleButton, so this handler expects to be wired to card
        ' buttons, whose Parent is the card panel.
        Dim MyPanel As Guna.UI2.WinForms.Guna2CircleButton = sender


        ' A parent name with no underscore has no group part, so the method returns rather than
        ' index past the split result.
        If MyPanel.Parent.Name.Split("_").Count < 2 Then
            Exit Sub
        End If

        ' Index 1 is the text between the first and second underscore of the panel name.
        Dim GPname = MyPanel.Parent.Name.Split("_")(1)

        SetSelectedGroup(GPname)
    End Sub

    Public Sub SetSelectedGroup(ByVal GroupName As String)
        ' Find returns -1 when no row's 群組 value equals GroupName; in that case the grid is left
        ' as it is.
        Dim rowIndex As Integer = BindingSource_Group.Find("群組", GroupName)

        If rowIndex >= 0 Then
            With DataGridView_Group
                .ClearSelection()
                ' The current cell is cleared, then set to the first cell of the found row, which
                ' makes that group the grid's current row.
                .CurrentCell = Nothing
                .CurrentCell = .Rows(rowIndex).Cells(0)
            End With
        End If
    End Sub

    Public Sub SetGroupView(sender As Object, e As System.EventArgs)
        Try
            Dim GunaCirButton As Guna.UI2.WinForms.Guna2CircleButton = sender


            ' Unlike SetGroupShow there is no underscore check here; a sender or parent name that
            ' doesn't fit throws and is caught below.
            Dim GPname = GunaCirButton.Parent.Name.Split("_")(1)

            '選單效果(全選)-關閉
            SetGroupView_SelectRelease()

            ' 進入前要做清單篩選條件(for 頁面顯示欄位)：
            If SetGroupView_Filter(GPname) Then

                ' 開啟畫面前的畫面淡化設定
                SetOpacityScreen()

                SetGroupView_Show(GPname)         '顯示群組清單(工具列旁，大圓餅子畫面)
                SetSelectedGroup(GPname)         '選單效果(全選)-指定群組
            End If
        Catch ex As Exception
            ' Any exception from the release, filter, show or select steps is logged through
            ' Log_Add with its message instead of leaving the click handler.
            Log_Add("異常", "委派顯示群組清單程序，" & ex.Message, True, True)
            GoTo 1
        End Try
1:

    End Sub

    Public Sub SetShowProfit(sender As Object, e As System.EventArgs)
        Try
            Dim GunaCirButton As Guna.UI2.WinForms.Guna2CircleButton = sender
            Dim GPname = GunaCirButton.Parent.Name.Split("_")(1)


            ' 設定淡化
            SetOpacityScreen()

            ' 顯示績效表格
            With CTReport
                ' CTReport is placed at fixed offsets from this form's top-left corner and sized
                ' from Tab_Group. It is shown before SetProfitData2 fills it for the group, then
                ' made fully opaque and topmost above the dimmed screen.
                .Top = Me.Top + 166
                .Left = Me.Left + 280
                .Width = Tab_Group.Width - 45
                .Height = Tab_Group.Height - 32 + 1
                .Lab_GroupName.Text = GPname
                .Show()
                .SetProfitData2(GPname)
                .Opacity = 1
                .TopMost = True
                .SetScrollBarReset()
            End With

        Catch ex As Exception
            ' This uses the same log text as SetGroupView, so the message alone does not say which
            ' handler failed.
            Log_Add("異常", "委派顯示群組清單程序，" & ex.Message, True, True)
            GoTo 1
        End Try
1:

    End Sub

    Public Sub SetPushTop(sender As Object, e As System.EventArgs)
        Try
            Dim GunaCirButton As Guna.UI2.WinForms.Guna2CircleButton = sender
            Dim MyPanel As Object = GunaCirButton.Parent


            ' Index 1, not 0, puts the card second in the flow panel, behind whatever control sits
            ' at index 0; SetGroupCardSortNO is called only after this reorder.
            FlowLayoutPanel_Group.Controls.SetChildIndex(MyPanel, 1)

            SetGroupCardSortNO()
        Catch ex As Exception
            Log_Add("異常", "委派置頂群組程序，" & ex.Message, True, True)
            GoTo 1
        End Try
1:
    End Sub
End Class
