''' <summary>
''' 群組策略檢視：WelviTix 以 BindingSource2 (dt2 依群組篩選與排名) 繫結 DataGridView_List，見 SetGroupView_Filter /
''' SetGroupView_Show。條件按鈕交給 WelviTix.SetSortGroupView；勾選的策略經 CTActionCenter2「關閉監控」/「策略解除」
''' 由 WelviTix.SetCancelStrategy 解除綁定。
''' </summary>
Public Class CTGroupView

    ''' <summary>
    ''' Group on show; SetSortCondition sets it, and the filters and timer read it.
    ''' </summary>
    Dim GroupName As String = ""

    ''' <summary>自訂1–10 的欄位名稱，同策略清單 (My.Settings.List_FieldName，見 WelviTix.SetBtnName)</summary>
    Public Sub DataHandText()
        Dim ArrBtnName As String() = My.Settings.List_FieldName.Split(",")
        ' Exactly 10 names are required; otherwise the headers stay unchanged.
        If Not ArrBtnName.Count = 10 Then Exit Sub
        For i = 0 To 9
            ' Custom fields are grid columns 28–37; an empty name keeps the existing header.
            If ArrBtnName(i) <> "" Then DataGridView_List.Columns(28 + i).HeaderText = ArrBtnName(i)
        Next
    End Sub

    ''' <summary>欄位顯示，同策略清單 (My.Settings.List_FieldHide 的 30 個旗標，欄位順序同 WelviTix.SetBtnHide)</summary>
    Public Sub DataHideColumns()
        Dim BtnVisible As String() = My.Settings.List_FieldHide.Split(",")
        ' Exactly 30 flags are required; otherwise visibility stays unchanged.
        If Not BtnVisible.Count = 30 Then Exit Sub
        ' Maps flag i to a grid column, e.g. flag 0 to column 2 and flag 4 to column 11.
        Dim Cols As Integer() = {2, 4, 5, 8, 11, 12, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37}
        For i = 0 To 29
            ' The text "True" or "False" converts to the Boolean Visible.
            DataGridView_List.Columns(Cols(i)).Visible = BtnVisible(i)
        Next
    End Sub

    ''' <summary>開啟 sName 的檢視：條件回到「全部」，並開始與 dt2 同步</summary>
    Public Sub SetSortCondition(sName As String)
        GroupName = sName
        For Each Btn As Guna.UI2.WinForms.Guna2Button In {Btn_Sort_On, Btn_Sort_Off, Btn_Sort_StopUsed, Btn_Sort_Reverse}
            Btn.Checked = False
        Next
        Btn_Sort_All.Checked = True
        SetSelectField()
        ' The timer keeps this view in sync until CloseView stops it.
        Timer_GroupView.Start()
    End Sub

    ''' <summary>關閉開啟檢視前顯示的背景黑幕</summary>
    Public Sub CloseBackground()
        CTOpacityScreen.Hide()
    End Sub

    ''' <summary>dt2 中本群組符合條件的策略</summary>
    Function GetGroupRows(Condition As String) As DataRow()
        ' Condition is appended to the group filter, so it must begin with " and " or be empty.
        Return CType(WelviTix.BindingSource2.DataSource, DataTable).Select(WelviTix.GetGroupFilter(GroupName) & Condition)
    End Function

    ''' <summary>選取數量 (用語同策略清單) 與各條件的策略數</summary>
    Public Sub SetSelectField()
        Dim Qty As Integer = GetGroupRows(" and 選取=1").Count
        Dim AllQty As Integer = GetGroupRows("").Count
        Lab_List_SelectQty.Text = If(Qty = 0, "選取", "選取" & Qty & "個項目")
        ' Blank when nothing is selected, full when every group row is selected, and indeterminate
        ' otherwise.
        Btn_SelectAll.Image = If(Qty = 0, My.Resources.checkbox_blank_line, If(Qty = AllQty, My.Resources.checkbox_fill, My.Resources.checkbox_indeterminate_fill))
        ' 條件同 WelviTix.SetSortGroupView：停用以外都只算 停用=1
        Btn_Sort_All.Text = "全部 " & AllQty
        ' A stopped strategy (停用=0) is counted only under 停用 and 全部, never under 上架, 下架 or 反向.
        Btn_Sort_On.Text = "上架 " & GetGroupRows(" and 上下架=1 and 停用=1").Count
        Btn_Sort_Off.Text = "下架 " & GetGroupRows(" and 上下架=0 and 停用=1").Count
        Btn_Sort_StopUsed.Text = "停用 " & GetGroupRows(" and 停用=0").Count
        Btn_Sort_Reverse.Text = "反向 " & GetGroupRows(" and 反向=-1 and 停用=1").Count
    End Sub

    Private Sub Btn_Sort_All_Click(sender As Object, e As EventArgs) Handles Btn_Sort_All.Click, Btn_Sort_On.Click, Btn_Sort_Off.Click, Btn_Sort_StopUsed.Click, Btn_Sort_Reverse.Click
        ' Dispatch uses the button's Name text, so the cases must match the designer names.
        Select Case CType(sender, Guna.UI2.WinForms.Guna2Button).Name
            Case "Btn_Sort_All" : WelviTix.SetSortGroupView(GroupName)
            Case "Btn_Sort_On" : WelviTix.SetSortGroupView(GroupName, "上架", 1)
            Case "Btn_Sort_Off" : WelviTix.SetSortGroupView(GroupName, "下架", 0)
            Case "Btn_Sort_StopUsed" : WelviTix.SetSortGroupView(GroupName, "停用", 0)
            Case "Btn_Sort_Reverse" : WelviTix.SetSortGroupView(GroupName, "反向", -1)
        End Select
        SetSelectField()
    End Sub

    ''' <summary>第 0 欄切換選取，同策略清單 (WelviTix.DataGridView_List_CellContentClick)，寫入 dt2</summary>
    Private Sub DataGridView_List_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_List.CellContentClick
        Try
            If e.ColumnIndex = 0 Then
                ' SetCRUD_GroupView gets 選取 when the row is currently unselected (0), and 取消
                ' otherwise.
                Dim row As DataRowView = DataGridView_List.Rows(e.RowIndex).DataBoundItem
                WelviTix.SetCRUD_GroupView(If(row("選取") = 0, "選取", "取消"), row("策略"))
                SetSelectField()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>未選取時選取目前條件下的全部策略，否則全部取消</summary>
    Private Sub Btn_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_SelectAll.Click
        ' The label reads exactly "選取" only when nothing in the group is selected.
        If Lab_List_SelectQty.Text = "選取" Then
            ' ToArray takes a fixed copy of the rows now in the binding list, i.e. those passing
            ' the active condition.
            For Each row As DataRowView In WelviTix.BindingSource2.List.Cast(Of DataRowView).ToArray()
                WelviTix.SetCRUD_GroupView("選取", row("策略"))
            Next
        Else
            WelviTix.SetGroupView_SelectRelease()
        End If
        SetSelectField()
    End Sub

    Private Sub Btn_Unbind_Click(sender As Object, e As EventArgs) Handles Btn_Unbind.Click
        SetUnbind()
    End Sub

    ''' <summary>
    ''' 解除選取的策略："s1,s2" 交給 CTActionCenter2。監控中先到「關閉監控」(確定後關閉監控再到「策略解除」)，
    ''' 否則直接「策略解除」；確定後 WelviTix.SetCancelStrategy 清除策略的群組欄位。
    ''' </summary>
    Public Sub SetUnbind()
        Dim SelectRows As DataRow() = GetGroupRows(" and 選取=1")
        ' With nothing selected, no prompt opens.
        If SelectRows.Count = 0 Then Exit Sub
        SetSelectField()
        ' The prompt depends on the monitoring switch on CTLogout: it goes to 關閉監控 when that
        ' switch is on, and to 策略解除 otherwise.
        CTActionCenter2.SetActionCenter(If(CTLogout.Switch_Start.Checked, "關閉監控", "策略解除"), GroupName, String.Join(",", SelectRows.Select(Function(r) r("策略").ToString)))
    End Sub

    ''' <summary>
    ''' 把 BindingSource2 換成新的 dt2 (WelviTix.UpdateGroupView，條件篩選保留)，例如策略解除後移除已解除的策略。
    ''' 監控中每次掃描都會產生新的 dt2，檢視中的選取由 WelviTix.Dt2Update 帶到新的 dt2。
    ''' </summary>
    Private Sub Timer_GroupView_Tick(sender As Object, e As EventArgs) Handles Timer_GroupView.Tick
        ' 解除全部策略後空群組會被移除 (SetRemoveGroup)，群組欄位已不在策略表時關閉檢視
        If Not WelviTix.GetDt().Columns.Contains(GroupName) Then CloseView() : Exit Sub
        ' Each tick rebinds to the current dt2 and then refreshes the counts.
        WelviTix.UpdateGroupView()
        SetSelectField()
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        CloseView()
    End Sub

    Sub CloseView()
        ' The timer is stopped first, so no tick rebinds a hidden view.
        Timer_GroupView.Stop()
        Hide()
    End Sub

End Class
