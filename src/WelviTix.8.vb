' Manages the strategy list grid on the main form: it shows or hides columns by button name,
' renames the evaluation column headers, toggles the selection of single rows, and routes toolbar
' clicks to filtering, select-all, deletion, group creation and strategy add or refresh. Row
' selection lives in the "選取" and "選取Img" columns of _dataTable, and several handlers choose their
' branch by comparing the text of Lab_List_SelectQty with the literal "選取". Before group creation
' goes further, GetLicenceCountByAddGroup checks the group count against the limit from
' GetSoftwareLimitQty.
Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the grid's KeyDown handler when Control is the exact modifier set, and cleared by its
    ''' KeyUp handler.
    ''' </summary>
    Private CtrlStatus As Boolean

    Friend WithEvents Btn_Add_StrategyList As Guna.UI2.WinForms.Guna2GradientButton

    ''' <summary>
    ''' Maps a button name to a fixed positional column index and sets that column's visibility, so
    ''' reordering grid columns changes which column each button controls. For example,
    ''' "Btn_Show_Kelly" with switch False hides column 21. Names that are not listed change
    ''' nothing, and any exception, such as an index past the column count, is swallowed.
    ''' </summary>
    Public Sub SetShowHide(ByVal showName As String, ByVal switch As Boolean)
        Try
            With DataGridView_List
                Select Case showName
                    Case "Btn_Show_Symb" : CType(DataGridView_List, DataGridView).Columns(2).Visible = switch
                    Case "Btn_Show_Strategy" : CType(DataGridView_List, DataGridView).Columns(4).Visible = switch
                    Case "Btn_Show_OnOff" : CType(DataGridView_List, DataGridView).Columns(5).Visible = switch
                    Case "Btn_Show_Reverse" : CType(DataGridView_List, DataGridView).Columns(8).Visible = switch
                    Case "Btn_Show_Max" : CType(DataGridView_List, DataGridView).Columns(11).Visible = switch
                    Case "Btn_Show_Weights" : CType(DataGridView_List, DataGridView).Columns(12).Visible = switch
                    Case "Btn_Show_OrderQty" : CType(DataGridView_List, DataGridView).Columns(14).Visible = switch
                    Case "Btn_Show_EntryDay" : CType(DataGridView_List, DataGridView).Columns(15).Visible = switch
                    Case "Btn_Show_AvgPrice" : CType(DataGridView_List, DataGridView).Columns(16).Visible = switch
                    Case "Btn_Show_OrderProfit" : CType(DataGridView_List, DataGridView).Columns(17).Visible = switch
                    Case "Btn_Show_WinRatio" : CType(DataGridView_List, DataGridView).Columns(18).Visible = switch
                    Case "Btn_Show_WinLossRatio" : CType(DataGridView_List, DataGridView).Columns(19).Visible = switch
                    Case "Btn_Show_Ex" : CType(DataGridView_List, DataGridView).Columns(20).Visible = switch
                    Case "Btn_Show_Kelly" : CType(DataGridView_List, DataGridView).Columns(21).Visible = switch
                    Case "Btn_Show_Risk" : CType(DataGridView_List, DataGridView).Columns(22).Visible = switch
                    Case "Btn_Show_Ev" : CType(DataGridView_List, DataGridView).Columns(23).Visible = switch
                    Case "Btn_Show_Profit" : CType(DataGridView_List, DataGridView).Columns(24).Visible = switch
                    Case "Btn_Show_DD" : CType(DataGridView_List, DataGridView).Columns(25).Visible = switch
                    Case "Btn_Show_MDD" : CType(DataGridView_List, DataGridView).Columns(26).Visible = switch
                    Case "Btn_Show_RDD" : CType(DataGridView_List, DataGridView).Columns(27).Visible = switch
                    Case "Btn_Show_Eva1" : CType(DataGridView_List, DataGridView).Columns(28).Visible = switch
                    Case "Btn_Show_Eva2" : CType(DataGridView_List, DataGridView).Columns(29).Visible = switch
                    Case "Btn_Show_Eva3" : CType(DataGridView_List, DataGridView).Columns(30).Visible = switch
                    Case "Btn_Show_Eva4" : CType(DataGridView_List, DataGridView).Columns(31).Visible = switch
                    Case "Btn_Show_Eva5" : CType(DataGridView_List, DataGridView).Columns(32).Visible = switch
                    Case "Btn_Show_Eva6" : CType(DataGridView_List, DataGridView).Columns(33).Visible = switch
                    Case "Btn_Show_Eva7" : CType(DataGridView_List, DataGridView).Columns(34).Visible = switch
                    Case "Btn_Show_Eva8" : CType(DataGridView_List, DataGridView).Columns(35).Visible = switch
                    Case "Btn_Show_Eva9" : CType(DataGridView_List, DataGridView).Columns(36).Visible = switch
                    Case "Btn_Show_Eva10" : CType(DataGridView_List, DataGridView).Columns(37).Visible = switch
                End Select
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An empty argument keeps the current header, and a header is written only when the new text
    ''' differs. The first nine arguments go to EvaluationColumn1 to EvaluationColumn9, and N10 goes
    ''' to EvaluationColumn.
    ''' </summary>
    Public Sub SetFieldName(ByVal N1 As String, ByVal N2 As String, ByVal N3 As String, ByVal N4 As String, ByVal N5 As String, ByVal N6 As String, ByVal N7 As String, ByVal N8 As String, ByVal N9 As String, ByVal N10 As String)
        If N1 <> "" And EvaluationColumn1.HeaderText <> N1 Then EvaluationColumn1.HeaderText = N1
        If N2 <> "" And EvaluationColumn2.HeaderText <> N2 Then EvaluationColumn2.HeaderText = N2
        If N3 <> "" And EvaluationColumn3.HeaderText <> N3 Then EvaluationColumn3.HeaderText = N3
        If N4 <> "" And EvaluationColumn4.HeaderText <> N4 Then EvaluationColumn4.HeaderText = N4
        If N5 <> "" And EvaluationColumn5.HeaderText <> N5 Then EvaluationColumn5.HeaderText = N5
        If N6 <> "" And EvaluationColumn6.HeaderText <> N6 Then EvaluationColumn6.HeaderText = N6
        If N7 <> "" And EvaluationColumn7.HeaderText <> N7 Then EvaluationColumn7.HeaderText = N7
        If N8 <> "" And EvaluationColumn8.HeaderText <> N8 Then EvaluationColumn8.HeaderText = N8
        If N9 <> "" And EvaluationColumn9.HeaderText <> N9 Then EvaluationColumn9.HeaderText = N9
        If N10 <> "" And EvaluationColumn.HeaderText <> N10 Then EvaluationColumn.HeaderText = N10
    End Sub

    ''' <summary>
    ''' The order matters: status first, then the opacity call, then CTAddGroup loads its table and
    ''' module, takes the current selection count into both of its count labels, positions itself,
    ''' and only then becomes opaque, topmost and visible. Any failure is written to the log instead
    ''' of being raised.
    ''' </summary>
    Public Sub SetAddGroupShow()
        Try
            SetCloseStartStatus(Btn_Close.Checked, "執行群組建立程序")
            SetOpacityScreen()
            With CTAddGroup
                .SetGroupTable()
                .SetGroupModule()
                .Lab_CreatCount.Text = Lab_List_SelectQty.Text
                .Lab_AddCount.Text = Lab_List_SelectQty.Text
                .SetLocationINI()
                .Opacity = 1.0#
                .TopMost = True
                .Show()
            End With
        Catch ex As Exception
            Log_Add("異常", "呼叫建立群組視窗程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' The switch is read as a CheckBox, and its checked state picks the dense or normal table
    ''' layout.
    ''' </summary>
    Private Sub MaterialSwitch1_Click(sender As Object, e As EventArgs) Handles MaterialSwitch1.Click
        SetDenseTable(CType(MaterialSwitch1, CheckBox).Checked)
    End Sub

    ''' <summary>
    ''' Only clicks in column 0 do anything. Any exception in the toggle is swallowed, so a failed
    ''' click leaves the selection as it was.
    ''' </summary>
    Private Sub DataGridView_List_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_List.CellContentClick
        Try
            Select Case True
                Case e.ColumnIndex = 0
                    With DataGridView_List
                        Dim row As DataRow
                        ' Rows.Find looks the row up by the primary key of _dataTable, using the
                        ' value in grid cell 4. If no row matches, nothing changes.
                        row = _dataTable.Rows.Find(.Rows(e.RowIndex).Cells(4).Value)
                        If Not row Is Nothing Then
                            ' A "選取" value of 0 becomes 1 with the filled checkbox image, and any
                            ' other value becomes 0 with the blank image. For example, clicking a
                            ' row with 0 selects it, and clicking again clears it.
                            Select Case row.Item("選取") = 0
                                Case True
                                    row.Item("選取Img") = New ImageConverter().ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                                    row.Item("選取") = 1
                                Case False
                                    row.Item("選取Img") = New ImageConverter().ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                                    row.Item("選取") = 0
                            End Select
                            ' AcceptChanges commits the edit so the row does not stay marked as
                            ' modified. SetSelectField then updates the selection display from the
                            ' new values.
                            row.EndEdit()
                            row.AcceptChanges()
                            SetSelectField()
                        End If
                    End With
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView_List_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView_List.KeyDown
        ' Ctrl combined with Shift or Alt does not set the flag, because Modifiers must equal
        ' Control exactly.
        If e.Modifiers = Keys.Control Then CtrlStatus = True
    End Sub

    Private Sub DataGridView_List_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView_List.KeyUp
        ' The flag clears either when a key is released while Control is still held, or when the
        ' released key is Control itself.
        If e.Modifiers = Keys.Control Or e.KeyCode = Keys.ControlKey Then CtrlStatus = False
    End Sub

    ''' <summary>
    ''' One handler serves four circle buttons and dispatches on the sender's Name. When the label
    ''' reads "選取", Filter opens the filter view and AddGroup is ignored; otherwise Filter applies
    ''' the condition and AddGroup opens group creation.
    ''' </summary>
    Private Sub Btn_List_Filter_Click(sender As Object, e As EventArgs) Handles Btn_List_Filter.Click, Btn_List_CheckAll.Click, Btn_List_Delete.Click, Btn_List_AddGroup.Click
        With CType(sender, Guna.UI2.WinForms.Guna2CircleButton)
            Select Case .Name
                Case "Btn_List_Filter"
                    If Lab_List_SelectQty.Text = "選取" Then
                        SetFiterShow()
                    Else
                        SetCondition()
                    End If
                Case "Btn_List_CheckAll" : SetSelectField_All(True)
                Case "Btn_List_Delete"
                    ' Deletion goes through the action center with the "策略刪除" key and no further
                    ' arguments.
                    CTActionCenter2.SetActionCenter("策略刪除", "", "")
                Case "Btn_List_AddGroup" : If Lab_List_SelectQty.Text <> "選取" Then SetAddGroupShow()
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Returns True when one more group still fits the limit; the count comes from
    ''' dt_Group.Select(), which returns every current row. For example, with a limit of 5 and 5
    ''' rows, 6 &lt;= 5 is False, so the limit notice is shown, CTAddGroup is closed, and when
    ''' UpdateSwitch is True CTLogout starts with an over-limit message.
    ''' </summary>
    Public Function GetLicenceCountByAddGroup(ByVal UpdateSwitch As Boolean) As Boolean
        Dim SoftwareLimitQty As Short = GetSoftwareLimitQty()
        GetLicenceCountByAddGroup = dt_Group.Select.Count + 1 <= SoftwareLimitQty
        If GetLicenceCountByAddGroup = False Then
            CTActionCenter2.SetActionCenter("設備上限", "", My.Settings.Software_Ver & "上限 : " & SoftwareLimitQty & "組")
            CTAddGroup.CloseFrom(False)
            If UpdateSwitch Then CTLogout.SetStart(False, "已超過群組開啟上限，" & My.Settings.Software_Ver & "上限 : " & SoftwareLimitQty & "組")
        End If
    End Function

    ''' <summary>
    ''' Works as a toggle: with an existing selection it releases all, and otherwise it selects.
    ''' When the search box has text it clears first and then calls SetSelect_All_New; with no
    ''' search text it calls SetSelect_All.
    ''' </summary>
    Private Sub Btn_List_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_List_SelectAll.Click
        Select Case True
            Case Lab_List_SelectQty.Text <> "選取"
                SetSelectRelease()
            Case Lab_List_SelectQty.Text = "選取"
                If TB_SerachStrategy.Text <> "" Then
                    SetSelectRelease()
                    SetSelect_All_New()
                Else
                    SetSelect_All()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Update calls Runing before SetReUpdateStrategy starts the refresh.
    ''' </summary>
    Private Sub Btn_Add_StrategyList_Click(sender As Object, e As EventArgs) Handles Btn_Add_StrategyList.Click, Btn_Update_StrategyList.Click
        With CType(sender, Guna.UI2.WinForms.Guna2GradientButton)
            Select Case .Name
                Case "Btn_Add_StrategyList"
                    SetShowCTAddStrategy()
                Case "Btn_Update_StrategyList"
                    Runing()
                    SetReUpdateStrategy()
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The form is made visible before SetINI runs, so its settings load while it is already shown.
    ''' </summary>
    Public Sub SetShowCTAddStrategy()
        SetOpacityScreen()
        With CTAddStrategy
            .Opacity = 1.0#
            .TopMost = True
            .Show()
            .SetINI()
        End With
    End Sub

End Class
