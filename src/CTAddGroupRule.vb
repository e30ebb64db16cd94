''' <summary>
''' 監控規則 : 編輯模組的名次排序、績效/損益/海龜管理、交易時段與報價監控 (群組表單編輯欄開啟)，
''' 經由【模組編輯】確認後 SetSaveEdit 寫入同模組的所有群組。
''' </summary>
Public Class CTAddGroupRule

    ''' <summary>模組規則欄位 (dt_Group)，同模組的群組共用；順序同 GetRuleControls</summary>
    Public Shared ReadOnly RuleColumns As String() = {"績效開關", "績效權重", "損益開關", "損益目標", "損益增減", "損益倍數", "損益上限", "損益下限", "損益權重",
        "海龜開關", "海龜目標", "海龜增減", "海龜倍數", "海龜上限", "海龜下限", "海龜權重", "排序開關", "排序項目", "排序方式", "名次", "名次更新間隔", "損益管理更新間隔",
        "時段開關1", "時段開關2", "時段開關3", "交易時段1", "交易時段2", "交易時段3", "冬令時段", "監控報價", "監控分鐘"}
    ''' <summary>新模組的預設規則 (CTAddGroup 建立群組)，名次另以策略數設定</summary>
    Public Shared ReadOnly RuleDefaults As Object() = {False, 1, False, 0.1, False, 1, 2, 0, 1,
        False, 0.1, False, 1, 2, 0, 1, False, "損益", "DESC", "", 5, 5,
        True, False, False, "08:45~13:45", "08:45~13:45", "08:45~13:45", False, False, "5"}

    ''' <summary>
    ''' The module being edited. SetEditdolue sets it, and SetSaveEdit uses it to find every group
    ''' in that module.
    ''' </summary>
    Dim ModuleName As String = ""

    Function GetRuleControls() As Control()
        ' Index i must line up with RuleColumns(i), e.g. 0 Switch_PF with 績效開關 and 30
        ' TB_QuoteMinute with 監控分鐘; both lists hold 31 entries.
        Return {Switch_PF, TB_PFWeights, Switch_Profit, TB_ProfitTarget, Switch_ProfitAdd, TB_ProfitMultiple, TB_ProfitMax, TB_ProfitMin, TB_ProfitWeights,
            Switch_Turtle, TB_TurtleTarget, Switch_TurtleAdd, TB_TurtleMultiple, TB_TurtleMax, TB_TurtleMin, TB_TurtleWeights, Switch_Sort, Cmb_SortItem, Cmb_SortType, TB_SortNo, TB_SortGap, TB_ProfitGap,
            Switch_Time1, Switch_Time2, Switch_Time3, TB_Time1, TB_Time2, TB_Time3, Switch_Winter, Switch_Quote, TB_QuoteMinute}
    End Function

    ''' <summary>載入群組的模組規則</summary>
    Public Sub SetEditdolue(DR As DataRow)
        ModuleName = DR("模組").ToString
        Lab_Module.Text = "模組 : " & ModuleName
        Dim Ctrls As Control() = GetRuleControls()
        For i = 0 To RuleColumns.Count - 1
            If TypeOf Ctrls(i) Is CheckBox Then
                ' CheckBox controls are checked only when the cell's text is exactly "True"; any
                ' other value, DBNull included, leaves them unchecked.
                CType(Ctrls(i), CheckBox).Checked = DR(RuleColumns(i)).ToString = "True"
            Else
                Ctrls(i).Text = DR(RuleColumns(i)).ToString
            End If
        Next
        ' 排序方式 is stored as ASC/DESC but shown in words, replacing the raw text set by the loop;
        ' any value other than ASC shows 由大至小.
        Cmb_SortType.Text = If(DR("排序方式").ToString = "ASC", "由小至大", "由大至小")
    End Sub

    Public Sub SetLocationINI()
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
    End Sub

    Sub SetRowRule(DR As DataRow)
        Dim Ctrls As Control() = GetRuleControls()
        For i = 0 To RuleColumns.Count - 1
            If TypeOf Ctrls(i) Is CheckBox Then
                DR(RuleColumns(i)) = CType(Ctrls(i), CheckBox).Checked
            ElseIf DR.Table.Columns(RuleColumns(i)).DataType Is GetType(String) Then
                DR(RuleColumns(i)) = Ctrls(i).Text
            Else
                DR(RuleColumns(i)) = Val(Ctrls(i).Text)
            End If
        Next
        ' Turns the displayed word back into ASC/DESC, overwriting what the loop wrote from the
        ' combo text.
        DR("排序方式") = If(Cmb_SortType.Text = "由小至大", "ASC", "DESC")
    End Sub

    ''' <summary>【模組編輯】確定 : 規則寫入同模組所有群組，報價監控變更時通知報價異常監控，重新計算群組並存檔</summary>
    Public Sub SetSaveEdit()
        Try
            With WelviTix
                ' Every group in the module gets the same rules; single quotes are doubled to keep
                ' the filter valid.
                For Each DR As DataRow In .GetDt_Group().Select("模組='" & Replace(ModuleName, "'", "''") & "'")
                    ' The old quote settings are captured before the overwrite so changes can be
                    ' detected per group.
                    Dim QuoteSwitch As String = DR("監控報價").ToString
                    Dim QuoteMinute As String = DR("監控分鐘").ToString
                    SetRowRule(DR)
                    DR.EndEdit()
                    DR.AcceptChanges()
                    ' Compared as text, e.g. "5" changing to "10" calls SetEditQuoteMinute for
                    ' that group only; unchanged groups are not notified.
                    If DR("監控分鐘").ToString <> QuoteMinute Then .SetEditQuoteMinute(DR("群組"), Val(TB_QuoteMinute.Text))
                    If DR("監控報價").ToString <> QuoteSwitch Then .SetEditQuoteSwitch(DR("群組"), Switch_Quote.Checked)
                Next
                .Log_Add("群組", "編輯了一個模組【模組名稱 : " & ModuleName & "】", True, False)
                ' Recalculation runs once, after all rows are written.
                .UpdateGroupData(True)
                .SetImBackup()
            End With
        Catch ex As Exception
            WelviTix.Log_Add("異常", "模組編輯程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>隱藏視窗(保留背景黑幕)，開啟【模組編輯】確認</summary>
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' SetSaveEdit runs only after the prompt is confirmed, using the ModuleName still held
        ' here; False keeps the backdrop for that prompt.
        CloseFrom(False)
        CTActionCenter2.SetActionCenter("模組編輯", ModuleName, "")
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click, ImgBtn_Close.Click
        CloseFrom(True)
    End Sub

    ''' <summary>離開時恢復開啟前暫停的監控</summary>
    Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch Then CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
        ' Resumes the monitoring that was paused before this window opened.
        WelviTix.SetOpenStartStatus("離開編輯監控規則介面")
        If Not CTOpacityScreen.Visible Then WelviTix.SetBringToFront()
    End Sub

End Class
