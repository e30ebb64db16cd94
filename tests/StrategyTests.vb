Imports System.Reflection

''' <summary>The strategy list page (area B): add, scan, guards, selection, CTFiter, edit, delete, refresh, dense, option copy trading.</summary>
<Collection("App")>
Public Class StrategyListTests
    ''' <summary>
    ''' Read through the fixture on every access, so the helpers reach whatever window
    ''' AppFixture.Main returns at that moment rather than a cached one.
    ''' </summary>
    Private Shared ReadOnly Property Win As WelviTix
        Get
            Return AppFixture.Main
        End Get
    End Property

    ''' <summary>The row's values of the columns, joined by commas.</summary>
    Private Shared Function Vals(r As DataRow, ParamArray columns() As String) As String
        ' Each cell goes through ToString and the output follows the argument order, so a row
        ' holding 1, 0 and the decimal 101.5 in the asked columns yields "1,0,101.5".
        Return String.Join(",", columns.Select(Function(c) r(c).ToString()))
    End Function

    Private Shared Function TxtPath(name As String) As String
        ' Plain concatenation, so AppFixture.Dir must end with a path separator; with a Dir of
        ' "D/" the name B_Ed maps to "D/Strategy/B_Ed.txt".
        Return AppFixture.Dir & "Strategy/" & name & ".txt"
    End Function

    Private Shared Function Row(name As String) As DataRow
        ' Rows.Find looks the name up by the table's primary key and returns Nothing when the
        ' strategy is not listed, which tests assert after scans and deletes.
        Return Win.GetDt().Rows.Find(name)
    End Function

    ''' <summary>Puts strategies into the list as the add dialog's OK does (SetAddList), from their files (written with defaults when absent).</summary>
    Private Shared Sub AddListed(ParamArray names() As String)
        ' Whole file texts are collected, one per strategy, because SetAddList receives contents
        ' rather than names; a file a test wrote beforehand keeps its custom values.
        Dim lines As New ArrayList
        For Each n In names
            ' Defaults come from WriteStrategy; the logs and values expected later show they
            ' include a max of 2 and a quote of 100.
            If Not File.Exists(TxtPath(n)) Then AppFixture.WriteStrategy(n, "BTX")
            lines.Add(File.ReadAllText(TxtPath(n)))
        Next
        ' The list update runs inside AppFixture.Run; the file reads above happen outside it.
        AppFixture.Run(Sub() Win.SetAddList(lines, False))
    End Sub

    Private Shared Sub Pick(ParamArray names() As String)
        AppFixture.Run(Sub()
                           For Each n In names
                               Win.SetDateTableAction("選取", n)
                           Next
                           ' Called once after every name is ticked, so the selection label and
                           ' buttons reflect the whole batch.
                           Win.SetSelectField()
                       End Sub)
    End Sub

    ''' <summary>Takes the strategies out of the list again, releases the selection and removes their files.</summary>
    Private Shared Sub Drop(ParamArray names() As String)
        AppFixture.Run(Sub()
                           ' Closing the action center first means a dialog a failing test left
                           ' open does not stay open for the next test.
                           My.MyProject.Forms.CTActionCenter2.CloseFrom(True)
                           For Each n In names
                               ' Names that were never listed are passed as well, such as the
                               ' unticked B_Add2 of the add test.
                               Win.SetDateTableAction("刪除", n)
                           Next
                           ' Releasing the selection and then calling Dt2Update leaves no ticked
                           ' rows behind for tests that read the selection label.
                           Win.SetSelectRelease()
                           Win.Dt2Update()
                       End Sub)
        For Each n In names
            ' Only files still present are deleted, so a test that already removed one, as the
            ' missing-file scan does, needs no extra checks.
            If File.Exists(TxtPath(n)) Then File.Delete(TxtPath(n))
        Next
    End Sub

    Private Shared Sub Scan()
        ' Runing is the scan whose effects the tests below check after rewriting strategy files.
        AppFixture.Run(Sub() Win.Runing())
    End Sub

    Private Shared Function GridRow(name As String) As Integer
        ' Cell 4 holds the strategy name; the lookup goes by name because grid order follows the
        ' view's sort, as the sort test shows, not the table's order.
        For Each r As DataGridViewRow In Win.DataGridView_List.Rows
            If CStr(r.Cells(4).Value) = name Then Return r.Index
        Next
        ' -1 when no grid row shows the name.
        Return -1
    End Function

    Private Shared Function GridNames(prefix As String) As String()
        ' Grid display order is kept, so the sort test compares ordered arrays; the prefix filter
        ' ignores any other rows in the list.
        Return Win.DataGridView_List.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(4).Value)).Where(Function(s) s.StartsWith(prefix)).ToArray()
    End Function

    ''' <summary>A user's click on a grid cell's content.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, column As Integer, rowIndex As Integer)
        ' OnCellContentClick is protected, so it is reached by reflection; invoking it raises
        ' CellContentClick for the given column and row, as a real click on a tick box would.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, rowIndex)})
    End Sub

    ''' <summary>A user's click on a control without PerformClick (a switch).</summary>
    Private Shared Sub ClickControl(c As Control)
        ' OnClick is protected on Control and is invoked by reflection so the control's own Click
        ' handling runs; the dense test relies on it to flip MaterialSwitch1.Checked.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AddDialogListsNewFilesAndAddsTheTickedOnes()
        ' Quote 123 is checked on the added row later, proving the row's values come from this
        ' file.
        AppFixture.WriteStrategy("B_Add1", "BTX", quote:=123)
        AppFixture.WriteStrategy("B_Add2", "BTX")
        ' Three comma fields instead of the layout WriteStrategy produces; the dialog must leave
        ' this file out of its list.
        File.WriteAllText(TxtPath("B_AddBad"), "BTX,1,2")
        ' Already listed, so the dialog must not offer it again, while B_Add1 and B_Add2 exist
        ' only as files.
        AddListed("B_Add0")
        ' Declared outside the lambda so the log count taken inside Run can still be read after it
        ' returns.
        Dim n As Integer
        Try
            AppFixture.Run(Sub()
                               Win.SetSelectPage("Btn_ST_List")
                               Win.Btn_Add_StrategyList.PerformClick()
                               Dim f = My.MyProject.Forms.CTAddStrategy
                               Assert.True(f.Visible)
                               ' Column 1 of the add grid holds the names in row order, so an
                               ' index in this list is also the grid row index passed to ClickCell
                               ' below.
                               Dim listed = f.DataGridView_AddList.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToList()
                               Assert.Contains("B_Add1", listed)
                               Assert.Contains("B_Add2", listed)
                               Assert.DoesNotContain("B_Add0", listed)
                               Assert.DoesNotContain("B_AddBad", listed)
                               ' The count label reads 選取 with nothing ticked and 選取N個項目 with N
                               ' ticked, here 1 after one click.
                               Assert.Equal("選取", f.Lab_List_SelectQty.Text)
                               ClickCell(f.DataGridView_AddList, 0, listed.IndexOf("B_Add1"))
                               Assert.Equal("選取1個項目", f.Lab_List_SelectQty.Text)
                               ' OK hides the dialog and opens the action center on its 策略新增 tab;
                               ' the strategy is added when that tab is confirmed.
                               f.Btn_Add_OK.PerformClick()
                               Assert.False(f.Visible)
                               Dim ac = My.MyProject.Forms.CTActionCenter2
                               Assert.True(ac.Visible)
                               Assert.Equal("策略新增", ac.TabControlExt_ActionCenter.SelectedTab.Name)
                               ' Counted just before the confirm, so LogSince(n) sees only the
                               ' entries this add writes.
                               n = AppFixture.LogCount()
                               ac.Btn_Add_Strategy_OK.PerformClick()
                           End Sub)
            ' Polled with WaitFor instead of asserted at once, since the row may appear after the
            ' click returns.
            Assert.True(AppFixture.WaitFor(Function() Row("B_Add1") IsNot Nothing))
            AppFixture.Run(Sub()
                               Dim r = Row("B_Add1")
                               ' A new row starts with 選取, 停用, 反向 and 權重 at 1, with product and
                               ' quote taken from its file.
                               Assert.Equal("1,1,1,1,BTX,123", Vals(r, "選取", "停用", "反向", "權重", "商品", "報價"))
                               ' B_Add2 was offered but not ticked, so it stays out of the table.
                               Assert.Null(Row("B_Add2"))
                               Assert.Contains("新增了一個策略【B_Add1】", AppFixture.LogSince(n))
                               Assert.Equal("選取1個項目", Win.Lab_List_SelectQty.Text)
                               Assert.False(My.MyProject.Forms.CTActionCenter2.Visible)
                               Assert.False(My.MyProject.Forms.CTOpacityScreen.Visible)
                           End Sub)
        Finally
            ' B_AddBad and B_Add2 were never listed; Drop still removes their files.
            Drop("B_Add0", "B_Add1", "B_Add2", "B_AddBad")
        End Try
    End Sub

    <Fact>
    Public Sub ScanReadsEachFileIntoTheListAndLogsChanges()
        ' Listed with default values first, then the file is rewritten, so the scan has
        ' differences to apply and log.
        AddListed("B_Scan")
        Try
            ' Each argument differs from the defaults, among them max 3 against the default 2 seen
            ' in the expected log below.
            AppFixture.WriteStrategy("B_Scan", "BTX2", onShelf:=0, max:=3, position:=1, profit:=50, quote:=101.5D)
            Dim n = AppFixture.Run(Function() AppFixture.LogCount())
            Scan()
            AppFixture.Run(Sub()
                               Dim r = Row("B_Scan")
                               ' The table takes each of these six values from the file, including
                               ' the decimal quote 101.5.
                               Assert.Equal("BTX2,101.5,0,3,1,50", Vals(r, "商品", "報價", "上下架", "Max", "持倉", "損益"))
                               Dim log = AppFixture.LogSince(n)
                               ' One log entry per kind of change: shelf state, max count with old
                               ' and new values, and position with its product.
                               Assert.Contains("策略狀態已下架【策略名稱 : B_Scan", log)
                               Assert.Contains("策略最大口數已改變，策略名稱 : B_Scan【2 → 3】", log)
                               Assert.Contains("策略部位已改變【策略名稱 : B_Scan、交易商品 : BTX2", log)
                           End Sub)
        Finally
            Drop("B_Scan")
        End Try
    End Sub

    <Fact>
    Public Sub ScanDropsMissingFilesSkipsMalformedOnesAndKeepsStoppedOnesQuiet()
        AddListed("B_Gone", "B_Bad", "B_Stop")
        Try
            ' Deleting the file after listing makes the scan drop the row and log the removal.
            File.Delete(TxtPath("B_Gone"))
            ' Three fields again; the scan skips this file and the row keeps its earlier quote of
            ' 100.
            File.WriteAllText(TxtPath("B_Bad"), "BTX,1,999")
            ' Quote 1.2345675 is expected back as 1.234568, six decimals, and position 2 is
            ' applied even though the strategy is stopped.
            AppFixture.WriteStrategy("B_Stop", "BTX", position:=2, quote:=1.2345675D)
            ' Runs the 停用 action on B_Stop before the scan; its changes then reach the table
            ' without any log line naming it.
            AppFixture.Run(Sub() Win.SetDateTableAction("停用", "B_Stop"))
            Dim n = AppFixture.Run(Function() AppFixture.LogCount())
            Scan()
            AppFixture.Run(Sub()
                               Dim log = AppFixture.LogSince(n)
                               Assert.Null(Row("B_Gone"))
                               Assert.Contains("策略文字檔不存在，移除 - B_Gone", log)
                               Assert.Equal("100", Vals(Row("B_Bad"), "報價"))
                               Assert.Equal("2,1.234568", Vals(Row("B_Stop"), "持倉", "報價"))
                               Assert.DoesNotContain("B_Stop", log)
                           End Sub)
        Finally
            Drop("B_Gone", "B_Bad", "B_Stop")
        End Try
    End Sub

    ''' <summary>Moves a strategy's position (1, 2, 1, ...) through its file and the scan, count times.</summary>
    Private Shared Sub MovePosition(name As String, count As Integer)
        ' Reads the current 持倉 inside Run and writes the other value, 1 becoming 2 and anything
        ' else becoming 1, so every call makes one position change for the scan.
        For i = 1 To count
            AppFixture.WriteStrategy(name, "BTX", position:=If(CInt(AppFixture.Run(Function() Row(name)("持倉"))) = 1, 2, 1))
            Scan()
        Next
    End Sub

    <Fact>
    Public Sub PositionBurstsStopTheStrategy()
        Dim s = My.MySettings.Default
        ' Shared settings are saved here and restored in Finally, since the test changes both
        ' switches and both limits.
        Dim saved = {s.SignalControl_Switch_Abnormal, s.SignalControl_Switch_Continuous}
        Dim savedValues = {s.SignalControl_Value_Abnormal, s.SignalControl_Value_Continuous}
        AddListed("B_Burst", "B_Slow", "B_Fast", "B_Pause")
        Try
            ' 異常: more than 4 changes within SignalControl_Value_Abnormal seconds of the first
            s.SignalControl_Switch_Continuous = False : s.SignalControl_Switch_Abnormal = True : s.SignalControl_Value_Abnormal = 10
            Dim n = AppFixture.Run(Function() AppFixture.LogCount())
            ' Four changes within 10 seconds stay within the limit and B_Burst keeps 停用 1; the
            ' fifth change below stops it, setting 停用 to 0.
            MovePosition("B_Burst", 4)
            AppFixture.Run(Sub() Assert.Equal(1, CInt(Row("B_Burst")("停用"))))
            MovePosition("B_Burst", 1)
            ' Polled because the stop may land after the scan returns.
            Assert.True(AppFixture.WaitFor(Function() CInt(Row("B_Burst")("停用")) = 0))
            ' n was counted before the first change, so this log read covers the whole burst.
            Assert.Contains("異常下單策略停用-B_Burst", AppFixture.Run(Function() AppFixture.LogSince(n)))
            MovePosition("B_Slow", 4)
            ' Backdates B_Slow's first recorded change by 11 seconds, past the 10-second window,
            ' so its fifth change is no longer a burst and 停用 stays 1.
            AppFixture.Run(Sub() AppFixture.Field(Of DataTable)("dt_Abnormal").Rows.Find("B_Slow")("時間") = Now.AddSeconds(-11))
            MovePosition("B_Slow", 1)
            AppFixture.Run(Sub() Assert.Equal(1, CInt(Row("B_Slow")("停用"))))
            ' 連續: SignalControl_Value_Continuous changes within one second
            s.SignalControl_Switch_Abnormal = False : s.SignalControl_Switch_Continuous = True : s.SignalControl_Value_Continuous = 3
            ' Two changes with the limit at 3 keep B_Fast active.
            MovePosition("B_Fast", 2)
            AppFixture.Run(Sub()
                               Assert.Equal(1, CInt(Row("B_Fast")("停用")))
                               ' Resetting its recorded time to now puts the third change inside
                               ' the one-second window however long the first two scans took.
                               AppFixture.Field(Of DataTable)("dt_Continuous").Rows.Find("B_Fast")("時間") = Now
                           End Sub)
            MovePosition("B_Fast", 1)
            Assert.True(AppFixture.WaitFor(Function() CInt(Row("B_Fast")("停用")) = 0))
            ' Same n as above, so both stop messages are searched from the start of the test.
            Assert.Contains("連續下單策略停用-B_Fast", AppFixture.Run(Function() AppFixture.LogSince(n)))
            MovePosition("B_Pause", 2)
            ' Two seconds back lies outside the one-second window, so B_Pause's third change
            ' leaves it active.
            AppFixture.Run(Sub() AppFixture.Field(Of DataTable)("dt_Continuous").Rows.Find("B_Pause")("時間") = Now.AddSeconds(-2))
            MovePosition("B_Pause", 1)
            AppFixture.Run(Sub() Assert.Equal(1, CInt(Row("B_Pause")("停用"))))
        Finally
            ' Restored before Drop, so later tests see the settings as they were.
            s.SignalControl_Switch_Abnormal = saved(0) : s.SignalControl_Switch_Continuous = saved(1)
            s.SignalControl_Value_Abnormal = savedValues(0) : s.SignalControl_Value_Continuous = savedValues(1)
            Drop("B_Burst", "B_Slow", "B_Fast", "B_Pause")
        End Try
    End Sub

    <Fact>
    Public Sub RowToggleSelectAllAndFilterButtonFollowTheSelection()
        AddListed("B_Sel1", "B_Sel2")
        Try
            AppFixture.Run(Sub()
                               Win.SetSelectPage("Btn_ST_List")
                               ' Starts from no selection so the counts asserted below follow from
                               ' these clicks alone.
                               Win.SetSelectRelease()
                               ' Column 0 is the tick box; clicking its content toggles that row's
                               ' 選取.
                               ClickCell(Win.DataGridView_List, 0, GridRow("B_Sel1"))
                               Assert.Equal(1, CInt(Row("B_Sel1")("選取")))
                               Assert.Equal("選取1個項目", Win.Lab_List_SelectQty.Text)
                               Assert.True(Win.Btn_List_Delete.Visible)
                               ' With a row ticked the filter button opens CTListCondition; with
                               ' none ticked, a few lines below, it opens CTFiter instead.
                               Win.Btn_List_Filter.PerformClick()
                               Assert.True(My.MyProject.Forms.CTListCondition.Visible)
                               My.MyProject.Forms.CTListCondition.Btn_Cancel.PerformClick()
                               ClickCell(Win.DataGridView_List, 0, GridRow("B_Sel1"))
                               Assert.Equal(0, CInt(Row("B_Sel1")("選取")))
                               Assert.Equal("選取", Win.Lab_List_SelectQty.Text)
                               Win.Btn_List_Filter.PerformClick()
                               Assert.True(My.MyProject.Forms.CTFiter.Visible)
                               My.MyProject.Forms.CTFiter.Btn_Cancel.PerformClick()
                               ' B_Sel1 is ticked again and B_Sel2 only highlighted; CheckAll then
                               ' ticks the highlighted row too, for two in total.
                               ClickCell(Win.DataGridView_List, 0, GridRow("B_Sel1"))
                               Win.DataGridView_List.ClearSelection()
                               Win.DataGridView_List.Rows(GridRow("B_Sel2")).Selected = True
                               Win.Btn_List_CheckAll.PerformClick()
                               Assert.Equal("1,1", Vals(Row("B_Sel1"), "選取") & "," & Vals(Row("B_Sel2"), "選取"))
                               Assert.Equal("選取2個項目", Win.Lab_List_SelectQty.Text)
                               ' With a selection the button releases it; searched, it selects the rows found only.
                               Win.Btn_List_SelectAll.PerformClick()
                               Assert.Equal("選取", Win.Lab_List_SelectQty.Text)
                               ' With search text the button ticks matching rows; the text is
                               ' cleared before checking that exactly B_Sel1 and B_Sel2, sorted by
                               ' 策略, are ticked.
                               Win.TB_SerachStrategy.Text = "B_Sel"
                               Win.Btn_List_SelectAll.PerformClick()
                               Win.TB_SerachStrategy.Text = ""
                               Assert.Equal({"B_Sel1", "B_Sel2"}, Win.GetDt().Select("選取=1", "策略").Select(Function(r) CStr(r("策略"))))
                               ' The first press releases the two ticked rows; the second, with no
                               ' search text, ticks every row.
                               Win.Btn_List_SelectAll.PerformClick()
                               Win.Btn_List_SelectAll.PerformClick()
                               Dim all = Win.GetDt().Select().Length
                               ' The sum of 選取 equals the row count, so with 5 rows the label
                               ' would read 選取5個項目.
                               Assert.Equal(all, CInt(Win.GetDt().Compute("Sum(選取)", "")))
                               Assert.Equal("選取" & all & "個項目", Win.Lab_List_SelectQty.Text)
                               ' A third press releases everything again.
                               Win.Btn_List_SelectAll.PerformClick()
                               Assert.Equal(0, Win.GetDt().Select("選取=1").Length)
                               Assert.Equal("選取", Win.Lab_List_SelectQty.Text)
                               Assert.False(My.MyProject.Forms.CTOpacityScreen.Visible)
                           End Sub)
        Finally
            Drop("B_Sel1", "B_Sel2")
        End Try
    End Sub

    <Fact>
    Public Sub FilterDialogSortsHidesColumnsAndSavesNames()
        Dim s = My.MySettings.Default
        ' savedSort is filled inside Run below, where the view's sort is read before the dialog
        ' changes it.
        Dim savedHide = s.List_FieldHide, savedName = s.List_FieldName, savedSort = ""
        ' Max values 1, 5 and 3, listed in the order 2, 1, 3, so insertion, name and max order all
        ' differ.
        AppFixture.WriteStrategy("B_Srt1", "BTX", max:=1)
        AppFixture.WriteStrategy("B_Srt2", "BTX", max:=5)
        AppFixture.WriteStrategy("B_Srt3", "BTX", max:=3)
        AddListed("B_Srt2", "B_Srt1", "B_Srt3")
        Try
            AppFixture.Run(Sub()
                               savedSort = Win.GetDt().DefaultView.Sort
                               Win.SetSelectPage("Btn_ST_List")
                               Win.Btn_List_Filter.PerformClick()
                               Dim f = My.MyProject.Forms.CTFiter
                               Assert.True(f.Visible)
                               ' Sorting by Max orders 5, 3, 1, that is B_Srt2, B_Srt3, B_Srt1;
                               ' sorting by strategy then restores name order.
                               f.Btn_Sort_Max.PerformClick()
                               Assert.Equal({"B_Srt2", "B_Srt3", "B_Srt1"}, GridNames("B_Srt"))
                               f.Btn_Sort_Strategy.PerformClick()
                               Assert.Equal({"B_Srt1", "B_Srt2", "B_Srt3"}, GridNames("B_Srt"))
                               ' Hides grid column 11 at once; after OK the same choice shows as
                               ' the fifth entry of List_FieldHide being False.
                               f.Btn_Show_Max.PerformClick()
                               Assert.False(Win.DataGridView_List.Columns(11).Visible)
                               ' The first name box feeds both the first List_FieldName entry and
                               ' EvaluationColumn1's header once OK is pressed.
                               f.Tb_Name01.Text = "B夏普"
                               f.Btn_OK.PerformClick()
                               Assert.False(f.Visible)
                               Assert.Equal("False", s.List_FieldHide.Split(","c)(4))
                               Assert.Equal("B夏普", s.List_FieldName.Split(","c)(0))
                               Assert.Equal("B夏普", Win.EvaluationColumn1.HeaderText)
                               ' Opened again and confirmed unchanged, the dialog keeps what was saved.
                               Win.Btn_List_Filter.PerformClick()
                               My.MyProject.Forms.CTFiter.Btn_OK.PerformClick()
                               Assert.Equal("False", s.List_FieldHide.Split(","c)(4))
                               Assert.Equal("B夏普", s.List_FieldName.Split(","c)(0))
                               Assert.False(Win.DataGridView_List.Columns(11).Visible)
                               Assert.Equal("B夏普", Win.EvaluationColumn1.HeaderText)
                           End Sub)
        Finally
            ' Settings go back first, then SetBtnHide and SetBtnName reapply them to the grid, and
            ' the view's sort returns to what was read at the start.
            s.List_FieldHide = savedHide : s.List_FieldName = savedName
            AppFixture.Run(Sub()
                               Win.SetBtnHide()
                               Win.SetBtnName()
                               Win.GetDt().DefaultView.Sort = savedSort
                           End Sub)
            Drop("B_Srt1", "B_Srt2", "B_Srt3")
        End Try
    End Sub

    <Fact>
    Public Sub EditSetsStopReverseAndWeightOfTheSelected()
        AddListed("B_Ed")
        ' Rewritten with position 1 and scanned so 持倉 is known; with 反向 -1 and 權重 2 the expected
        ' 持倉exp is 1 × -1 × 2 = -2.
        AppFixture.WriteStrategy("B_Ed", "BTX", position:=1)
        Scan()
        ' Ticking B_Ed makes the filter button open CTListCondition rather than CTFiter.
        Pick("B_Ed")
        Try
            Dim n As Integer
            AppFixture.Run(Sub()
                               Win.SetSelectPage("Btn_ST_List")
                               Win.Btn_List_Filter.PerformClick()
                               Dim c = My.MyProject.Forms.CTListCondition
                               Assert.True(c.Visible)
                               ' All three switches start off for a strategy with default values.
                               Assert.False(c.Switch_StopUse.Checked Or c.Switch_Reverse.Checked Or c.Switch_Weights.Checked)
                               c.Switch_StopUse.Checked = True : c.Switch_Reverse.Checked = True : c.Switch_Weights.Checked = True : c.TB_Weights.Text = "2"
                               c.Btn_OK.PerformClick()
                               Dim ac = My.MyProject.Forms.CTActionCenter2
                               Assert.Equal("策略編輯", ac.TabControlExt_ActionCenter.SelectedTab.Name)
                               n = AppFixture.LogCount()
                               ' Counted just before confirming so the edit's log entry can be
                               ' matched alone.
                               ac.Btn_Edit_Strategy_OK.PerformClick()
                               Assert.False(ac.Visible)
                               Dim r = Row("B_Ed")
                               ' Stopping sets 停用 to 0, reverse stores -1 in 反向, and the weight 2
                               ' lands in 權重.
                               Assert.Equal("0,-1,2,-2", Vals(r, "停用", "反向", "權重", "持倉exp"))
                               Assert.Contains("編輯了一個策略【策略名稱 : B_Ed、策略停用 : 使用、反向下單 : 使用、下單權重 : 1 → 2】", AppFixture.LogSince(n))
                               ' Released again: 上下架 2 lets the scan that follows restore it without a 上架 log.
                               Win.Btn_List_Filter.PerformClick()
                               c = My.MyProject.Forms.CTListCondition
                               ' The dialog reopens with the saved state of the ticked strategy,
                               ' so all three switches are on.
                               Assert.True(c.Switch_StopUse.Checked And c.Switch_Reverse.Checked And c.Switch_Weights.Checked)
                               c.Switch_StopUse.Checked = False : c.Switch_Reverse.Checked = False : c.Switch_Weights.Checked = False
                               c.Btn_OK.PerformClick()
                               n = AppFixture.LogCount()
                               My.MyProject.Forms.CTActionCenter2.Btn_Edit_Strategy_OK.PerformClick()
                               ' Turning every switch off returns 停用, 反向 and 權重 to 1, and 上下架
                               ' reads 1 after this confirm.
                               Assert.Equal("1,1,1,1", Vals(r, "停用", "反向", "權重", "上下架"))
                               Dim log = AppFixture.LogSince(n)
                               Assert.Contains("策略停用 : 關閉、反向下單 : 關閉、下單權重 : 2 → 1】", log)
                               Assert.DoesNotContain("策略狀態已上架【策略名稱 : B_Ed", log)
                           End Sub)
        Finally
            Drop("B_Ed")
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedAndTheirFilesWhenTicked()
        AddListed("B_Del1", "B_Del2", "B_Del3")
        Try
            ' Two passes: B_Del1 with file deletion ticked, then B_Del2 without it, each picked
            ' alone.
            For Each withTxt In {True, False}
                Dim name = If(withTxt, "B_Del1", "B_Del2")
                Pick(name)
                Dim n As Integer
                AppFixture.Run(Sub()
                                   Win.SetSelectPage("Btn_ST_List")
                                   Win.Btn_List_Delete.PerformClick()
                                   Dim ac = My.MyProject.Forms.CTActionCenter2
                                   Assert.Equal("策略刪除", ac.TabControlExt_ActionCenter.SelectedTab.Name)
                                   ' StartsWith, since the label carries more text after the
                                   ' count.
                                   Assert.StartsWith("選取1個項目", ac.Lab_Del_Strategy.Text)
                                   ac.CheckBox_DelTXT.Checked = withTxt
                                   n = AppFixture.LogCount()
                                   ac.Btn_Del_Strategy_OK.PerformClick()
                               End Sub)
                ' Polled until the row is gone and the action center has closed.
                Assert.True(AppFixture.WaitFor(Function() Row(name) Is Nothing AndAlso Not My.MyProject.Forms.CTActionCenter2.Visible))
                Assert.True(AppFixture.WaitFor(Function() AppFixture.LogSince(n).Contains("刪除了一個策略【" & name & "】")))
                ' The file survives exactly when the box was unticked.
                Assert.Equal(Not withTxt, File.Exists(TxtPath(name)))
                AppFixture.Run(Sub()
                                   ' B_Del3 was never picked and stays; the delete box is unticked
                                   ' again afterwards, which is why each pass sets it explicitly.
                                   Assert.NotNull(Row("B_Del3"))
                                   Assert.False(My.MyProject.Forms.CTActionCenter2.CheckBox_DelTXT.Checked)
                                   Assert.Equal("選取", Win.Lab_List_SelectQty.Text)
                               End Sub)
            Next
        Finally
            ' Drop removes B_Del2's remaining file and B_Del3.
            Drop("B_Del1", "B_Del2", "B_Del3")
        End Try
    End Sub

    <Fact>
    Public Sub RefreshButtonScansAndRedrawsTheStatusImages()
        AddListed("B_Ref")
        Try
            ' Quote 222 is written after listing, so only a scan can bring it into the table.
            AppFixture.WriteStrategy("B_Ref", "BTX", quote:=222)
            AppFixture.Run(Sub()
                               ' The status image is cleared so the assertion below proves the
                               ' refresh drew it again.
                               Row("B_Ref")("上下架Img") = DBNull.Value
                               Win.SetSelectPage("Btn_ST_List")
                               Win.Btn_Update_StrategyList.PerformClick()
                               ' Compared with 222D, so the 報價 cell must hold a Decimal for this
                               ' equality to pass.
                               Assert.Equal(222D, Row("B_Ref")("報價"))
                               Assert.IsType(Of Byte())(Row("B_Ref")("上下架Img"))
                           End Sub)
        Finally
            Drop("B_Ref")
        End Try
    End Sub

    <Fact>
    Public Sub DenseSwitchChangesTheRowHeight()
        AddListed("B_Dense")
        Try
            AppFixture.Run(Sub()
                               Win.SetSelectPage("Btn_ST_List")
                               ' Distinct heights, so a one-element array means every row has that
                               ' height.
                               Dim heights = Function() Win.DataGridView_List.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Height).Distinct().ToArray()
                               ' Switched on, rows are 25 high; switched off again, 38.
                               ClickControl(Win.MaterialSwitch1)
                               Assert.True(Win.MaterialSwitch1.Checked)
                               Assert.Equal({25}, heights())
                               ClickControl(Win.MaterialSwitch1)
                               Assert.False(Win.MaterialSwitch1.Checked)
                               Assert.Equal({38}, heights())
                           End Sub)
        Finally
            Drop("B_Dense")
        End Try
    End Sub

    <Fact>
    Public Sub OptionCopyTradingReadsTxFilesIntoItsList()
        Dim s = My.MySettings.Default
        Dim saved = s.Setup_OptionCopyTrading_Switch
        Dim files = {"TXB_OP1", "TXB_OP2", "TXB_OP3"}
        ' -1 marks a symbol missing from dt_ListOP; otherwise its 訊號口數 is returned as a decimal.
        Dim qty = Function(symbol As String) AppFixture.Run(Function()
                                                                 Dim r = AppFixture.Field(Of DataTable)("dt_ListOP").Rows.Find(symbol)
                                                                 Return If(r Is Nothing, -1D, CDec(r("訊號口數")))
                                                             End Function)
        Try
            ' Turned on for the test and restored at the end.
            s.Setup_OptionCopyTrading_Switch = True
            File.WriteAllText(TxtPath(files(0)), "BTXO1,2")
            File.WriteAllText(TxtPath(files(1)), "BTXO2,1")
            ' The first two files hold symbol and quantity; this one has an extra field and is not
            ' read, so its lookup gives -1.
            File.WriteAllText(TxtPath(files(2)), "BTXO3,1,2")
            Scan()
            Assert.Equal({2D, 1D, -1D}, {qty("BTXO1"), qty("BTXO2"), qty("BTXO3")})
            ' Quantity changed to 3 and file 2 deleted: the next scan updates BTXO1 and removes
            ' BTXO2.
            File.WriteAllText(TxtPath(files(0)), "BTXO1,3")
            File.Delete(TxtPath(files(1)))
            Scan()
            Assert.Equal({3D, -1D}, {qty("BTXO1"), qty("BTXO2")})
        Finally
            For Each f In files
                If File.Exists(TxtPath(f)) Then File.Delete(TxtPath(f))
            Next
            ' This scan runs after the files are gone and before the switch is restored, so the
            ' list drops the test symbols.
            Scan()
            s.Setup_OptionCopyTrading_Switch = saved
        End Try
    End Sub
End Class
