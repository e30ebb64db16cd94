' Runs the form's group-card ordering and drag-moving, the group grid and its strategy view, and
' the product monitor table. Group cards in FlowLayoutPanel_Group get a round drag handle:
' pressing and moving it starts a drag that carries the card's panel, and the drop handler finds
' that card again by the name kept in _MouseName. Clicks in the group grid change selection flags
' in dt_Group or dt2, or open the strategy view, which runs through BindingSource2 to filter, sort
' and rank dt2 rows. SetCreatMonitorTable must run before CreatNew_Monitor, because it builds
' dt_Monitor with the product as primary key that Rows.Find needs.
Imports Guna.UI2.WinForms

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Monitor table keyed by product, built in SetCreatMonitorTable and bound through
    ''' BindingSource_Monitor_Strategy.
    ''' </summary>
    Dim dt_Monitor As DataTable
    ''' <summary>
    ''' File name, under the DB folder next to the executable, that the monitor table is read from.
    ''' </summary>
    Dim TextXML_Monitor As String
    ''' <summary>
    ''' Drag state shared by the handlers below: _MouseDown links a press on a drag handle to the
    ''' next move, _MouseName keeps the dragged card's name for the drop, and _pos keeps the press
    ''' point for C_MouseMove.
    ''' </summary>
    Dim _MouseDown As Boolean, _MouseName As String, _pos As MouseEventArgs

    Friend WithEvents BindingSource_Monitor_Strategy As BindingSource
    Friend WithEvents Btn_Chart2_Order As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart2_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart2_Stop As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart2_Off As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart2_On As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart1_Order As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart1_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart1_Stop As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart1_Off As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Chart1_On As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Monitor_Reverse As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Monitor_Stop As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Monitor_Off As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Monitor_On As Guna.UI2.WinForms.Guna2Button

    ''' <summary>
    ''' Walks the cards in their current panel order and writes a running number from 1 into each
    ''' matching dt_Group row. Controls whose name does not start with "GPPn_", and cards with no
    ''' matching row, use up no number. For example, GPPn_A, another button, then GPPn_B gives A=1
    ''' and B=2. Only the text between the first and second underscore is used as the key.
    ''' </summary>
    Sub SetGroupCardSortNO()

        Dim GroupNO As Int16 = 1
        For Each UpdateRule In FlowLayoutPanel_Group.Controls
            If UpdateRule.Name.split("_")(0) = "GPPn" Then
                Dim Group As String = UpdateRule.Name.split("_")(1)
                Dim row As DataRow = dt_Group.Rows.Find(Group)
                If row Is Nothing Then Continue For Else
                row.Item("序號") = GroupNO
                GroupNO += 1
            End If
        Next

    End Sub


    ''' <summary>
    ''' Adds a 23 by 23 round handle at (7, 11) on a group card. Pressing and then moving the handle
    ''' starts a drag of the whole card.
    ''' </summary>
    Sub DelMoveFunction(GP As Guna2Panel)
        Dim Btn As New Guna2CircleButton
        With Btn
            .FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.more_2_line
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(20, 20)
            .Width = 23
            .Height = 23
            .Location = New Point(7, 11)
            .Cursor = Cursors.Hand
            AddHandler .MouseDown, AddressOf SetMouseDown
            AddHandler .MouseMove, AddressOf SetMouseMove
        End With
        Me.Guna2HtmlToolTip1.SetToolTip(Btn, "移動位置")
        GP.Controls.Add(Btn)
    End Sub

    ''' <summary>
    ''' Only sets the flag. The drag itself begins in SetMouseMove, so a click without movement
    ''' starts no drag.
    ''' </summary>
    Sub SetMouseDown(sender As Object, e As MouseEventArgs)
        _MouseDown = True
    End Sub

    ''' <summary>
    ''' DoDragDrop blocks until the drop ends or is cancelled, so the flag is cleared only after the
    ''' drag finishes. The card's name is kept first so that the drop handler can find the card
    ''' among the panel's controls.
    ''' </summary>
    Sub SetMouseMove(sender As Object, e As MouseEventArgs)
        If _MouseDown AndAlso e.Button = MouseButtons.Left Then

            Dim Btn As Guna2CircleButton = DirectCast(sender, Guna2CircleButton)
            Dim GP As Guna2Panel = DirectCast(Btn.Parent, Guna2Panel)
            _MouseName = GP.Name
            GP.DoDragDrop(New DropControl(GP), DragDropEffects.Move)
            _MouseDown = False

        End If
    End Sub

    ''' <summary>
    ''' Allows a drop only when the data holds a DropControl payload, so other drags dropped on the
    ''' panel are refused.
    ''' </summary>
    Private Sub FlowLayoutPanel_Group_DragEnter(sender As Object, e As DragEventArgs) Handles FlowLayoutPanel_Group.DragEnter
        e.Effect = If(e.Data.GetDataPresent(GetType(DropControl)), DragDropEffects.All, DragDropEffects.None)
    End Sub
    ''' <summary>
    ''' Reads the dragged control back out of the DropControl payload. It then finds the card with
    ''' the saved name and copies the payload's size and colour onto it. The card is added to the
    ''' panel again, given a location from the drop point relative to the panel, and given handlers
    ''' for moving it by mouse.
    ''' </summary>
    Private Sub FlowLayoutPanel_Group_DragDrop(sender As Object, e As DragEventArgs) Handles FlowLayoutPanel_Group.DragDrop

        Dim CBX As Control = (TryCast(e.Data.GetData(GetType(DropControl)), DropControl)).Control

        If CBX.GetType = GetType(Guna2Panel) Then

            For Each GP In FlowLayoutPanel_Group.Controls
                If GP.Name.Equals(_MouseName) Then
                    With GP
                        GP.Width = CBX.Width
                        GP.Height = CBX.Height
                        GP.BackColor = CBX.BackColor
                        FlowLayoutPanel_Group.Controls.Add(GP)
                        ' The drop point arrives in screen coordinates, so it is converted to form
                        ' coordinates and then offset by the panel's location.
                        GP.Location = New Point(Me.PointToClient(New Point(e.X, e.Y)).X - FlowLayoutPanel_Group.Location.X, Me.PointToClient(New Point(e.X, e.Y)).Y - FlowLayoutPanel_Group.Location.Y)
                        Dim GPp As Guna2Panel = DirectCast(GP, Guna2Panel)
                        AddHandler GPp.MouseDown, AddressOf C_MouseDown
                        AddHandler GPp.MouseMove, AddressOf C_MouseMove
                    End With
                End If
            Next

        End If
    End Sub


    ''' <summary>
    ''' Moves the control by the distance from the press point while the left button is held and the
    ''' control has mouse capture. For example, with the pointer at Y=30, Top=100 and a press at
    ''' Y=10, the new Top is 120.
    ''' </summary>
    Private Sub C_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim c As Control = TryCast(sender, Control)
        If c.Capture Then
            If e.Button = MouseButtons.Left Then
                C.Top = e.Y + c.Location.Y - _pos.Y
                C.Left = e.X + c.Location.X - _pos.X
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the press point that C_MouseMove measures from. Only left-button presses replace it.
    ''' </summary>
    Private Sub C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            _pos = e
        End If
    End Sub

    ''' <summary>
    ''' The group key is read from the grid's third cell (index 2). Column 0 flips the row's 0/1
    ''' selection flag together with its checkbox image. Column 40 clears the strategy selections
    ''' and opens the strategy view only when the group has matching strategies. Column 41 opens the
    ''' edit form for the group row. Errors are logged and not raised again.
    ''' </summary>
    Private Sub DataGridView_Group_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Group.CellContentClick
        Try

            If e.RowIndex >= 0 Then
                Select Case e.ColumnIndex
                    Case 0 '群組選取
                        With DataGridView_Group
                            Dim dr As DataRow = dt_Group.Rows.Find(.Rows(e.RowIndex).Cells(2).Value)
                            If Not dr Is Nothing Then
                                Select Case dr.Item("選取") = 0
                                    Case True
                                        dr.Item("選取Img") = New ImageConverter().ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                                        dr.Item("選取") = 1
                                    Case False
                                        dr.Item("選取Img") = New ImageConverter().ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                                        dr.Item("選取") = 0
                                End Select
                                dr.EndEdit()
                                ' Committing the row leaves it unchanged in dt_Group, so the
                                ' toggle does not show as a pending edit.
                                dr.AcceptChanges()
                                SetSelectField_Group()

                            End If
                        End With
                    Case 40 '顯示群組模組

                        SetGroupView_SelectRelease()
                        If SetGroupView_Filter(DataGridView_Group.Rows(e.RowIndex).Cells(2).Value) Then
                            SetOpacityScreen()
                            SetGroupView_Show(DataGridView_Group.Rows(e.RowIndex).Cells(2).Value)
                        End If
                        CTGroupView.DataGridView_List.ClearSelection()

                    Case 41 '編輯群組
                        Me.SetOpacityScreen()
                        SetCloseStartStatus(Btn_Close.Checked, "編輯監控規則介面")
                        With CTAddGroupRule
                            .SetEditdolue(dt_Group.Rows.Find(DataGridView_Group.Rows(e.RowIndex).Cells(2).Value))
                            .SetLocationINI()
                            .Opacity = 1
                            .TopMost = True
                            .Show()
                        End With
                End Select
            End If

        Catch ex As Exception
            Log_Add("異常", "群組表單選取查看程序，" + ex.Message, True, True)
        End Try

    End Sub

    ''' <summary>
    ''' Sets, clears or deletes the dt2 row for one strategy. For a deleted row, AcceptChanges then
    ''' takes it out of the table for good. An unknown action only commits the row, a missing
    ''' strategy does nothing, and any exception is swallowed without logging.
    ''' </summary>
    Sub SetCRUD_GroupView(action As String, StrategyName As String)
        Try
            Dim itConverter As New System.Drawing.ImageConverter
            Dim dr As DataRow = dt2.Rows.Find(StrategyName)
            If Not dr Is Nothing Then
                Select Case action
                    Case "選取"
                        dr.Item("選取") = 1
                        dr.Item("選取Img") = itConverter.ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                    Case "取消"
                        dr.Item("選取") = 0
                        dr.Item("選取Img") = itConverter.ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                    Case "刪除"
                        dr.Delete()
                End Select
                dr.EndEdit()
                dr.AcceptChanges()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The label text decides the button's meaning: "選取" selects every group, and any other text
    ''' clears the selection.
    ''' </summary>
    Private Sub Btn_Group_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_Group_SelectAll.Click
        Select Case Lab_Group_SelectQty.Text = "選取"
            Case True
                SetSelectAll_Group()
            Case False
                SetSelectRelease_Group()


        End Select
    End Sub
    ''' <summary>
    ''' With the label at "選取" the button opens the ranking form. Otherwise it hands group deletion
    ''' to the action center, after recording the close status.
    ''' </summary>
    Private Sub Btn_Group_Filter_Click(sender As Object, e As EventArgs) Handles Btn_Group_Filter.Click
        Dim BTN As Guna2CircleButton = DirectCast(sender, Guna2CircleButton)
        Select Case BTN.Name
            Case "Btn_Group_Filter"
                Select Case Lab_Group_SelectQty.Text
                    Case "選取"
                        SetShowCTGroupRanking()
                    Case Else

                        SetCloseStartStatus(Btn_Close.Checked, "執行群組刪除程序")
                        CTActionCenter2.SetActionCenter("群組刪除", "", "")

                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Takes a snapshot array of the selected rows first, because each "取消" call edits the same
    ''' rows the filter matched.
    ''' </summary>
    Sub SetGroupView_SelectRelease()

        Dim dr_s() As DataRow = dt2.Select("選取='1'")

        For i As Int32 = 0 To dr_s.Count - 1
            SetCRUD_GroupView("取消", dr_s(i).Item("策略"))
        Next


    End Sub

    ''' <summary>
    ''' The filter keeps dt2 rows whose column named after the group holds the group's own name.
    ''' Rows are sorted with 停用 descending first, then by the group's sort column and direction. The
    ''' first SetNo rows get ranks 1 to SetNo and the rest get 0. SetNo is the group's 名次 when 排序開關
    ''' is on, and otherwise the row count. For example, 名次=3 with five rows gives 1, 2, 3, 0, 0.
    ''' The function returns whether any row passed the filter.
    ''' </summary>
    Function SetGroupView_Filter(sName As String) As Boolean

        Dim dr As DataRow = dt_Group.Rows.Find(sName)
        BindingSource2.RemoveFilter()


        BindingSource2.DataSource = dt2
        BindingSource2.Filter = sName + "='" + sName + "'"
        BindingSource2.Sort = "停用 DESC , " & dr.Item("排序項目") & " " & dr.Item("排序方式")

        Dim SetNo As Int16 = If(dr.Item("排序開關"), dr.Item("名次"), BindingSource2.Count)
        For i As Int32 = 0 To BindingSource2.Count - 1

            BindingSource2.Item(i).item("名次") = If(i + 1 <= SetNo, (i + 1), 0)

        Next

        Return If(BindingSource2.Count > 0, True, False)

    End Function

    ''' <summary>
    ''' Fills the view's header labels from the group row and binds the view's grid to the already
    ''' filtered BindingSource2. Columns from index 38 onward are hidden, and the view is placed at
    ''' fixed offsets from this form, sized from Tab_Group.
    ''' </summary>
    Sub SetGroupView_Show(sName As String)

        Dim dr As DataRow = dt_Group.Rows.Find(sName)

        With CTGroupView

            .Lab_RankingItem.Text = "排序 : " & dr.Item("排序項目")
            .Lab_RankingType.Text = "方式 : " + If(dr.Item("排序方式") = "DESC", "由大至小", "由小至大")
            .Lab_RankingNo.Text = "名次 : " & dr.Item("名次")
            .Lab_Group.Text = "群組 : " & dr.Item("群組")
            .Lab_Module.Text = "模組 : " & dr.Item("模組")
            .Lab_Symb.Text = "商品 : " & dr.Item("商品")

            .DataGridView_List.DataSource = BindingSource2
            For i As Int32 = 38 To .DataGridView_List.ColumnCount - 1
                .DataGridView_List.Columns(i).Visible = False
            Next

            .DataHandText()
            .DataHideColumns()

            .Top = Me.Top + 166
            .Left = Me.Left + 280
            .Width = Tab_Group.Width - 45
            .Height = Tab_Group.Height - 32 + 1
            .DataGridView_List.Left = 2
            .DataGridView_List.Width = .Width
            .Opacity = 1
            .TopMost = True

            .Show()
            .SetSortCondition(sName)


            ' Queued with BeginInvoke so that CloseBackground runs after the current message has
            ' been handled and the view is shown.
            Me.BeginInvoke(Sub() .CloseBackground())

        End With

    End Sub

    ''' <summary>
    ''' Centres the ranking form over this form. For example, Left=100, Width=1000 and a form width
    ''' of 400 give Left=100+(1000-400)/2=400.
    ''' </summary>
    Sub SetShowCTGroupRanking()
        SetOpacityScreen()
        With CTGroupRanking

            .Left = Me.Left + (Me.Width - .Width) / 2
            .Top = Me.Top + (Me.Height - .Height) / 2
            .Opacity = 1
            .TopMost = True
            .Show()

        End With
    End Sub


    ''' <summary>
    ''' 上架 and 下架 both filter on the shared 上下架 column. Every item except 停用 also requires 停用=1. For
    ''' example, group "A", item "上架" and key 1 give "A ='A' and 上下架=1 and 停用=1".
    ''' </summary>
    Sub SetSortGroupView(sName As String, item As String, ConditionKey As Int16)

        item = If(item = "上架" Or item = "下架", "上下架", item)

        If item <> "停用" Then
            BindingSource2.Filter = sName + " ='" + sName + "' and " + item + "=" & ConditionKey & " and 停用=1"
        End If

        If item = "停用" Then
            BindingSource2.Filter = sName + " ='" + sName + "' and " + item + "=" & ConditionKey
        End If

    End Sub

    ''' <summary>
    ''' Runs the group filter and ranks again, then binds the view to the result again.
    ''' </summary>
    Sub SetSortGroupView(sName As String)

        SetGroupView_Filter(sName)
        CTGroupView.DataGridView_List.DataSource = BindingSource2

    End Sub

    ''' <summary>
    ''' Builds the monitor schema with the product as primary key, then loads saved rows from the
    ''' XML file if it exists. After binding, it updates the chart, prepares prices, applies column
    ''' visibility and chart buttons, and clears the grid selection. Any failure is logged and stops
    ''' the remaining steps.
    ''' </summary>
    Sub SetCreatMonitorTable()
        Try

            dt_Monitor = New DataTable("ST_Monitor")
            With dt_Monitor

                .Columns.Add("商品", Type.GetType("System.String"))
                .Columns.Add("報價", Type.GetType("System.Decimal"))
                .Columns.Add("開盤價", Type.GetType("System.Decimal"))

                .Columns.Add("策略數", Type.GetType("System.Int32"))
                .Columns.Add("群組數", Type.GetType("System.Int32"))
                .Columns.Add("最大口數", Type.GetType("System.Decimal"))
                .Columns.Add("總口數", Type.GetType("System.Decimal"))
                .Columns.Add("下單口數", Type.GetType("System.Decimal"))

                .Columns.Add("上架數", Type.GetType("System.Int32"))
                .Columns.Add("下架數", Type.GetType("System.Int32"))
                .Columns.Add("停用數", Type.GetType("System.Int32"))
                .Columns.Add("反向數", Type.GetType("System.Int32"))

                .Columns.Add("總損益", Type.GetType("System.String"))
                .Columns.Add("獲利Img", Type.GetType("System.Byte[]"))
                .Columns.Add("回檔Img", Type.GetType("System.Byte[]"))
                .Columns.Add("交易時段Img", Type.GetType("System.Byte[]"))
                .Columns.Add("交易時段狀態", Type.GetType("System.Boolean"))
                .Columns.Add("回檔值", Type.GetType("System.Double"))
                .Columns.Add("獲利值", Type.GetType("System.Double"))
                .Columns.Add("序號", Type.GetType("System.Int64"))

                ' The key lets Rows.Find look up a product in CreatNew_Monitor, and it makes
                ' Rows.Add reject a product that is already in the table.
                .PrimaryKey = {.Columns("商品")}

            End With

            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/DB/" + TextXML_Monitor) Then dt_Monitor.ReadXml(Application.StartupPath + "/DB/" + TextXML_Monitor)
            BindingSource_Monitor_Strategy.DataSource = dt_Monitor
            ' The two grids bind when the window first shows this page, before Load makes this table, and
            ' Mono maps columns to fields only as a grid binds: bind them again, before the chart calls.
            For Each Grid In {DataGridView_Monitor1, DataGridView_Monitor2}
                Grid.DataSource = Nothing
                Grid.DataSource = BindingSource_Monitor_Strategy
            Next
            SetUpdateMonitorCheart()

            PriceObject_INI()

            SetBtnHide_Monitor()

            SetChartBtnCondition()

            SetClearSelection_Monitor()

        Catch ex As Exception
            Log_Add("異常", "初始化監控元件，" + ex.Message, True, True)
        End Try

    End Sub

    ''' <summary>
    ''' Adds 21 rows, TXFd0 to TXFd20, filled with random numbers. Random.Next leaves out its upper
    ''' bound, so quotes fall in 1000 to 4999. Rows.Add throws if any of these products is already
    ''' in the table.
    ''' </summary>
    Sub SetDataMonitor()

        Dim rd As New Random

        For i As Int32 = 0 To 20

            Dim dr As DataRow = dt_Monitor.NewRow
            Dim itConverter As New System.Drawing.ImageConverter

            dr.Item("商品") = "TXFd" & i
            dr.Item("報價") = rd.Next(1000, 5000)
            dr.Item("開盤價") = rd.Next(1000, 5000)


            dr.Item("策略數") = rd.Next(100, 500)
            dr.Item("群組數") = rd.Next(100, 200)
            dr.Item("最大口數") = rd.Next(100, 500)
            dr.Item("總口數") = rd.Next(100, 500)
            dr.Item("下單口數") = rd.Next(100, 500)


            dr.Item("上架數") = rd.Next(100, 500)
            dr.Item("下架數") = rd.Next(100, 500)
            dr.Item("停用數") = rd.Next(100, 500)
            dr.Item("反向數") = rd.Next(100, 500)


            ' The progress bar is set to a random value and captured as a bitmap, so that value is
            ' what the image shows. The same capture is stored in both the profit and the pullback
            ' image.
            Guna2ProgressBar1.Value = rd.Next(1, 100)
            dr.Item("獲利Img") = itConverter.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
            dr.Item("回檔Img") = itConverter.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
            dr.Item("交易時段Img") = itConverter.ConvertTo(My.Resources.tradON, Type.GetType("System.Byte[]"))

            dt_Monitor.Rows.Add(dr)

        Next

    End Sub

    ''' <summary>
    ''' Sends six fixed labels, paired with six decimal values and six string values, to the bar
    ''' chart and the pie chart.
    ''' </summary>
    Sub TestChart()
        Dim arr As Decimal() = {-0.004, 22, 33, -44, 56, 78}
        Dim io As String() = "11,22,33,44,55,66".Split(",")
        Dim Symb As String() = "Maria,Susan,Charles,Frida,Frida3,Frida5".Split(",")

        SetSymbOrderChart(Symb, arr)
        SetSymbOrderPieChart(Symb, io)
    End Sub

    ''' <summary>
    ''' The setting holds four comma-separated Boolean texts for columns 5 to 8 of the first monitor
    ''' grid and for the four filter buttons, in the same order. Any other number of parts leaves
    ''' everything as it is. Each value is written only when it differs from the current one.
    ''' </summary>
    Sub SetBtnHide_Monitor()
        Dim sSet As String() = My.Settings.Monitor_FieldHide.Split(",")
        If sSet.Count = 4 Then
            With DataGridView_Monitor1
                If .Columns(5).Visible <> sSet(0) Then .Columns(5).Visible = sSet(0)
                If .Columns(6).Visible <> sSet(1) Then .Columns(6).Visible = sSet(1)
                If .Columns(7).Visible <> sSet(2) Then .Columns(7).Visible = sSet(2)
                If .Columns(8).Visible <> sSet(3) Then .Columns(8).Visible = sSet(3)
            End With
            If Btn_Monitor_On.Checked <> sSet(0) Then Btn_Monitor_On.Checked = sSet(0)
            If Btn_Monitor_Off.Checked <> sSet(1) Then Btn_Monitor_Off.Checked = sSet(1)
            If Btn_Monitor_Stop.Checked <> sSet(2) Then Btn_Monitor_Stop.Checked = sSet(2)
            If Btn_Monitor_Reverse.Checked <> sSet(3) Then Btn_Monitor_Reverse.Checked = sSet(3)
        End If
    End Sub

    ''' <summary>
    ''' Checks the button that matches each chart's saved condition. A value outside the five known
    ''' ones checks nothing for that chart.
    ''' </summary>
    Sub SetChartBtnCondition()

        Select Case My.Settings.Chart1_Condition
            Case "上架"
                Btn_Chart1_On.Checked = True
            Case "下架"
                Btn_Chart1_Off.Checked = True
            Case "停用"
                Btn_Chart1_Stop.Checked = True
            Case "反向"
                Btn_Chart1_Reverse.Checked = True
            Case "訊號"
                Btn_Chart1_Order.Checked = True
        End Select

        Select Case My.Settings.Chart2_Condition
            Case "上架"
                Btn_Chart2_On.Checked = True
            Case "下架"
                Btn_Chart2_Off.Checked = True
            Case "停用"
                Btn_Chart2_Stop.Checked = True
            Case "反向"
                Btn_Chart2_Reverse.Checked = True
            Case "訊號"
                Btn_Chart2_Order.Checked = True
        End Select

    End Sub

    Sub SetClearSelection_Monitor()
        DataGridView_Monitor1.ClearSelection()
        DataGridView_Monitor2.ClearSelection()
    End Sub

    ''' <summary>
    ''' Passes True when the product is not yet in dt_Monitor, so SetAddNew_Monitor can tell a new
    ''' product from one already there.
    ''' </summary>
    Sub CreatNew_Monitor(SymbName As String)

        Dim dr As DataRow = dt_Monitor.Rows.Find(SymbName)
        SetAddNew_Monitor(If(dr Is Nothing, True, False), SymbName)

    End Sub

End Class
