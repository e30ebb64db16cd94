Imports System.Reflection

''' <summary>Steps the group tests share: strategies listed through SetAddList, groups made through CTAddGroup, grid clicks.</summary>
Friend Module GroupSteps
    ''' <summary>
    ''' Every step and test reaches the running main form through this shortcut, so all of them act
    ''' on the one instance that AppFixture.Main holds.
    ''' </summary>
    Function M() As WelviTix
        Return AppFixture.Main
    End Function

    ''' <summary>
    ''' The dialogs used below (CTAddGroup, CTActionCenter2, CTGroupView and so on) are read through
    ''' My.Forms. These are the default instances, so a step and the test that follows it work with
    ''' the same form object.
    ''' </summary>
    Function Forms() As My.MyProject.MyForms
        Return My.MyProject.Forms
    End Function

    ''' <summary>Writes strategy files ("name:symbol:onShelf:max:position:profit") and lists them, selected alone.</summary>
    Sub ListStrategies(ParamArray specs As String())
        ' Collects the text of each strategy file in the order of the specs, because SetAddList
        ' takes the file contents rather than the names.
        Dim Lines As New ArrayList
        For Each s In specs
            ' Each spec splits on ':' into exactly six fields, so no field may itself contain ':'.
            ' For example "C_A1:CTA:1:2:1:10" writes strategy C_A1 on symbol CTA, listed (1), Max
            ' 2, position 1 and profit 10.
            Dim f = s.Split(":"c)
            AppFixture.WriteStrategy(f(0), f(1), CInt(f(2)), CDec(f(3)), CDec(f(4)), CDbl(f(5)))
            ' Reads back the file at Strategy/<name>.txt, so the list receives exactly what was
            ' just written to disk.
            Lines.Add(File.ReadAllText(AppFixture.Dir & "Strategy/" & f(0) & ".txt"))
        Next
        AppFixture.Run(Sub()
                           ' Releasing the selection first means that only the strategies of this
                           ' call end up selected. A following CreateGroup, SetListCondition or
                           ' SetAddGroupShow then acts on these strategies alone.
                           M.SetSelectRelease()
                           M.SetAddList(Lines, True)
                       End Sub)
    End Sub

    ''' <summary>
    ''' Replaces the strategy selection with exactly the given names. Tests call this when a group
    ''' must take strategies that separate ListStrategies calls listed, because each of those calls
    ''' kept only its own strategies selected.
    ''' </summary>
    Sub SelectOnly(ParamArray names As String())
        AppFixture.Run(Sub()
                           M.SetSelectRelease()
                           For Each n In names
                               M.SetDateTableAction("選取", n)
                           Next
                           ' Runs once, after every name has been marked with "選取".
                           M.SetSelectField()
                       End Sub)
    End Sub

    ''' <summary>Creates a group of the selected strategies through CTAddGroup, leaves the 群組建立 page and the selection.</summary>
    Sub CreateGroup(g As String, Optional moduleName As String = "")
        ' The group is built from whatever is selected at this moment, usually what the last
        ' ListStrategies or SelectOnly left selected. moduleName defaults to an empty module text.
        ' Two groups given the same module, such as CMK, share the rules later saved through
        ' EditRules.
        AppFixture.Run(Sub()
                           M.SetAddGroupShow()
                           Forms.CTAddGroup.TB_GroupName.Text = g
                           Forms.CTAddGroup.Cmb_Module.Text = moduleName
                           Forms.CTAddGroup.Btn_Creat.PerformClick()
                           ' Cancel closes the 群組建立 result page. The group already exists at this
                           ' point, as the first test shows by checking its row right after this
                           ' page appears. Unlike OK, Cancel leaves Tab_Home where it was.
                           Forms.CTActionCenter2.Btn_Create_Group_Cancel.PerformClick()
                           ' Clears the selection so that the next group is built only from
                           ' strategies selected after this call.
                           M.SetSelectRelease()
                       End Sub)
    End Sub

    ''' <summary>
    ''' Looks the group up by its key in the group table. Find returns Nothing for a missing key,
    ''' which is how tests check that a group was removed.
    ''' </summary>
    Function Row(g As String) As DataRow
        Return AppFixture.Run(Function() M.GetDt_Group().Rows.Find(g))
    End Function

    ''' <summary>
    ''' Each group adds a column named after itself (and one with "Ranking" appended) to this table.
    ''' A member's cell in that column holds the group's name, and the cell is empty once the member
    ''' is unbound.
    ''' </summary>
    Function Strategy(name As String) As DataRow
        Return AppFixture.Run(Function() M.GetDt().Rows.Find(name))
    End Function

    ''' <summary>
    ''' Reads the main form's dt_Monitor table through AppFixture.Field, keyed by symbol. There is
    ''' one row per symbol that still has a group, so the result is Nothing once the last group of
    ''' the symbol is gone.
    ''' </summary>
    Function Monitor(symbol As String) As DataRow
        Return AppFixture.Run(Function() AppFixture.Field(Of DataTable)("dt_Monitor").Rows.Find(symbol))
    End Function

    ''' <summary>A control of group g's card, e.g. "GPQty_".</summary>
    Function Card(g As String, Optional part As String = Nothing) As Control
        ' Cards are panels named "GPPn_" & g in FlowLayoutPanel_Group, and their parts are named
        ' part & g. For example, Card("CGU", "GPQty_") returns the control "GPQty_CGU" inside the
        ' panel "GPPn_CGU".
        Return AppFixture.Run(Function()
                                  Dim Pn = M.FlowLayoutPanel_Group.Controls("GPPn_" & g)
                                  ' Without a part, or when the card is missing, the panel itself
                                  ' is returned, which may be Nothing. This keeps
                                  ' Assert.Null(Card(g)) usable after a deletion, with no call
                                  ' made on a missing panel.
                                  Return If(part Is Nothing OrElse Pn Is Nothing, Pn, Pn.Controls(part & g))
                              End Function)
    End Function

    ''' <summary>
    ''' Not wrapped in AppFixture.Run, so callers invoke it from inside their own Run block. It
    ''' selects tab index 1 of Tab_Group before the grid steps click DataGridView_Group.
    ''' </summary>
    Sub ShowGroupPage()
        M.SetSelectPage("Btn_ST_Group")
        M.Tab_Group.SelectTab(1)
    End Sub

    ''' <summary>A click on a grid cell's content, as the user makes it.</summary>
    Sub ClickCell(grid As DataGridView, col As Integer, rowIndex As Integer)
        ' Calls the protected OnCellContentClick by reflection, so every CellContentClick handler
        ' runs as it would for a real click, with no mouse input and no visible grid. col and
        ' rowIndex are grid indices, which GridRow supplies.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, rowIndex)})
    End Sub

    Function GridRow(grid As DataGridView, col As Integer, key As String) As Integer
        ' Returns the grid's own row index under its current sort and filter. The leading "" &
        ' turns a Nothing or DBNull cell into text so the comparison does not fail. First throws
        ' when no row matches, so a missing key fails the calling test at this point.
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(col).Value = key).Index
    End Function

    ''' <summary>Opens group g's module rules from the grid's column 41, edits them and saves through 模組編輯 OK.</summary>
    Sub EditRules(g As String, edit As Action(Of CTAddGroupRule))
        ' Column 2 of DataGridView_Group holds the group name, which locates the row. Column 41 of
        ' that row opens CTAddGroupRule.
        AppFixture.Run(Sub()
                           ShowGroupPage()
                           ClickCell(M.DataGridView_Group, 41, GridRow(M.DataGridView_Group, 2, g))
                           ' Checked before the edit runs, so a click that opened nothing fails
                           ' here instead of inside the caller's edit action.
                           Assert.True(Forms.CTAddGroupRule.Visible)
                           edit(Forms.CTAddGroupRule)
                           ' OK on the rule dialog only moves CTActionCenter2 to its 模組編輯 page.
                           ' Btn_EditModule_OK is what completes the save, and the ModuleRules
                           ' test then sees the rules on every group of the module.
                           Forms.CTAddGroupRule.Btn_OK.PerformClick()
                           Assert.Equal("模組編輯", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                           Forms.CTActionCenter2.Btn_EditModule_OK.PerformClick()
                       End Sub)
    End Sub

    ''' <summary>Deletes the groups that still exist, with their reports, through SetDelete_Group.</summary>
    Sub DeleteGroups(ParamArray groups As String())
        ' Tests call this from Finally, often after the group was already deleted or never
        ' created. So it first releases the group selection and keeps only the names
        ' GetSearchGroup reports as existing.
        AppFixture.Run(Sub()
                           M.SetSelectRelease_Group()
                           ' ToArray evaluates GetSearchGroup once for each name before any group
                           ' is marked, so the marking loop works on a fixed list.
                           Dim Found = groups.Where(Function(g) M.GetSearchGroup(g)).ToArray
                           For Each g In Found
                               M.SetCRUD_Group("選取", g)
                           Next
                           ' SetDelete_Group runs only when at least one group was marked, which
                           ' makes repeated calls for the same names do nothing. Its True argument
                           ' covers the reports, as the summary above states.
                           If Found.Length > 0 Then M.SetDelete_Group(True)
                           ' CTOpacityScreen is hidden at the end of every call, whether or not a
                           ' deletion ran.
                           Forms.CTOpacityScreen.Hide()
                       End Sub)
    End Sub
End Module

''' <summary>
''' xUnit runs the tests of one collection one at a time and shares the collection's fixture. All of
''' these tests therefore drive the same running application. Each test uses its own strategy,
''' symbol and group names (C_A/CTA/CGA, C_U/CTU/CGU and so on) and deletes its groups in Finally.
''' </summary>
<Collection("App")>
Public Class GroupTests

    <Fact>
    Public Sub CreateJoinAndRefuseGroupsThroughTheAddGroupDialog()
        Try
            ' Both strategies are selected together, so the dialog's count label below reads
            ' "選取2個項目".
            ListStrategies("C_A1:CTA:1:2:1:10", "C_A2:CTA:1:1:0:0")
            AppFixture.Run(Sub()
                               M.SetAddGroupShow()
                               With Forms.CTAddGroup
                                   Assert.True(.Visible)
                                   Assert.Equal("選取2個項目", .Lab_CreatCount.Text)
                                   .TB_GroupName.Text = "CGA"
                                   ' Creating hides the dialog and hands over to CTActionCenter2's
                                   ' 群組建立 page. OK there returns Tab_Home to Page_GroupST, and the
                                   ' strategy table gains the CGA and CGARanking columns.
                                   .Btn_Creat.PerformClick()
                                   Assert.False(.Visible)
                               End With
                               With Forms.CTActionCenter2
                                   Assert.True(.Visible)
                                   Assert.Equal("群組建立", .TabControlExt_ActionCenter.SelectedTab.Name)
                                   Assert.Contains("已建立【CGA】群組", .Lab_Create_Group.Text)
                                   .Btn_Create_Group_OK.PerformClick()
                                   Assert.False(.Visible)
                               End With
                               Assert.Same(M.Page_GroupST, M.Tab_Home.SelectedTab)
                               Assert.True(M.GetDt().Columns.Contains("CGA") And M.GetDt().Columns.Contains("CGARanking"))
                           End Sub)
            Dim r = Row("CGA")
            ' With no module chosen in the dialog, the group's 模組 cell holds the group's own name
            ' "CGA". 策略 counts the two members.
            Assert.Equal("CGA,CTA,2", r("模組") & "," & r("商品") & "," & r("策略"))
            Assert.Equal("CGA", Strategy("C_A2")("CGA"))
            Assert.NotNull(Card("CGA"))
            ' Creating the first group of a symbol adds that symbol's row to the monitor table.
            Assert.NotNull(Monitor("CTA"))

            ' joining writes the group's name into the selected strategies
            ListStrategies("C_A3:CTA:1:1:0:0")
            AppFixture.Run(Sub()
                               M.SetAddGroupShow()
                               ' Picking the existing group in Cmb_Group and pressing Btn_Add
                               ' joins the newly listed C_A3. Cancel on the 群組加入 page that follows
                               ' still leaves it joined, as the next asserts show.
                               Forms.CTAddGroup.Cmb_Group.SelectedItem = "CGA"
                               Forms.CTAddGroup.Btn_Add.PerformClick()
                               Assert.Equal("群組加入", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Forms.CTActionCenter2.Btn_Add_Group_Cancel.PerformClick()
                           End Sub)
            Assert.Equal("CGA", Strategy("C_A3")("CGA"))
            Assert.Equal(3, Row("CGA")("策略"))

            ' refused names: empty, with "_", an existing group or strategy-list column; then the edition's limit
            ListStrategies("C_A4:CTA:1:1:0:0")
            AppFixture.Run(Sub()
                               M.SetAddGroupShow()
                               With Forms.CTAddGroup
                                   ' Each entry is "name:expected message", split at the first
                                   ' ':'. The first entry therefore tries an empty name. After
                                   ' every refusal the dialog stays open, with the reason in
                                   ' Lab_Msg.
                                   For Each t In {":請輸入群組名稱", "CG_B:群組名稱不可包含 _", "CGA:群組名稱已存在", "報價:群組名稱已存在"}
                                       .TB_GroupName.Text = t.Split(":"c)(0)
                                       .Btn_Creat.PerformClick()
                                       Assert.Equal(t.Split(":"c)(1), .Lab_Msg.Text)
                                       Assert.True(.Visible)
                                   Next
                                   ' The name containing "_" was refused without leaving a group
                                   ' row behind.
                                   Assert.Null(M.GetDt_Group().Rows.Find("CG_B"))
                                   ' With CGA already present, switching Software_Ver to 體驗版
                                   ' reaches that edition's limit of one group. The valid name CGB
                                   ' then closes the dialog but lands on the 設備上限 page instead of
                                   ' creating the group.
                                   My.Settings.Software_Ver = "體驗版"
                                   .TB_GroupName.Text = "CGB"
                                   .Btn_Creat.PerformClick()
                                   Assert.False(.Visible)
                               End With
                               Assert.Equal("設備上限", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Assert.Contains("體驗版上限 : 1組", Forms.CTActionCenter2.Lab_Device_LimintQty.Text)
                               Assert.Null(M.GetDt_Group().Rows.Find("CGB"))
                               ' C_A4 did not join CGA either. The "" & turns an empty cell into
                               ' "" for the comparison.
                               Assert.Equal("", "" & Strategy("C_A4")("CGA"))
                           End Sub)
        Finally
            AppFixture.Run(Sub()
                               ' My.Settings outlives the test in the shared application, so the
                               ' edition is set back to 專業版 even when an assertion above failed.
                               My.Settings.Software_Ver = "專業版"
                               ' Closes CTActionCenter2 in case a failed assertion left one of its
                               ' pages open.
                               Forms.CTActionCenter2.CloseFrom(True)
                               M.SetSelectRelease()
                           End Sub)
            DeleteGroups("CGA")
        End Try
    End Sub

    <Fact>
    Public Sub UpdateGroupDataSumsMembersIntoTheRowTheCardAndTheMonitor()
        ' Log baseline. LogSince(n) then returns only the lines written after this point.
        Dim n = AppFixture.LogCount()
        Try
            ListStrategies("C_U2:CTU:1:3:2:50")
            ' Applies to the selection, which is C_U2 alone because ListStrategies selected only
            ' it. The same holds for C_U4 below.
            AppFixture.Run(Sub() M.SetListCondition(False, True, False, 0))     ' 反向
            ListStrategies("C_U4:CTU:1:4:3:30")
            AppFixture.Run(Sub() M.SetListCondition(True, False, False, 0))     ' 停用
            ' C_U3 is listed with onShelf 0, making it the 下架 member. SelectOnly is needed
            ' afterwards because every ListStrategies call replaced the selection.
            ListStrategies("C_U1:CTU:1:2.5:1:100", "C_U3:CTU:0:1:0:0")
            SelectOnly("C_U1", "C_U2", "C_U3", "C_U4")
            CreateGroup("CGU")
            Dim r = Row("CGU")
            ' counts; Max, 口數, 部位exp and 損益 over the listed (上架, not 停用) members: C_U1 and reversed C_U2
            Assert.Equal("4,2,1,1,1", String.Join(",", {"策略", "上架", "下架", "停用", "反向"}.Select(Function(c) r(c).ToString)))
            ' The sums cover only C_U1 and the reversed C_U2. Max is 2.5 + 3 = 5.5. The position
            ' is +1 from C_U1 plus the reversed +2 of C_U2, so 1 − 2 = −1. The disabled C_U4 (Max
            ' 4, position 3) and the unlisted C_U3 are left out.
            Assert.Equal({5.5D, -1D, -1D}, {CDec(r("Max")), CDec(r("口數")), CDec(r("部位exp"))})
            ' 損益 is 100 + 50 = 150, so the reversal changes C_U2's position but not the sign of
            ' its profit.
            Assert.Equal({150.0, 2000.0, 100.0}, {CDbl(r("損益")), CDbl(r("淨利")), CDbl(r("報價"))})
            ' The card's quantity shows the group's −1, and GPOnOff_ shows listed members over all
            ' members, 2 of 4.
            Assert.Equal("-1", Card("CGU", "GPQty_").Text)
            Assert.Equal("2/4", Card("CGU", "GPOnOff_").Text)
            Assert.Equal(18, CType(Card("CGU", "GPRatioBar_"), Guna.UI2.WinForms.Guna2ProgressBar).Value)

            ' a second group of the symbol: the monitor row sums both (fractional Max included)
            ListStrategies("C_U5:CTU:1:1:1:20")
            CreateGroup("CGU2")
            Dim Mo = Monitor("CTU")
            ' The monitor row adds both groups together: 策略數 4 + 1 = 5, 群組數 2, and 最大口數 5.5 + 1 =
            ' 6.5, which keeps the fraction.
            Assert.Equal("5,2,6.5,0,0", String.Join(",", {"策略數", "群組數", "最大口數", "總口數", "下單口數"}.Select(Function(c) Mo(c).ToString)))
            ' 上架數 counts CGU's two listed members plus C_U5, giving 3. 總損益 is 150 + 20 = 170.
            Assert.Equal("3,1,1,1,170", String.Join(",", {"上架數", "下架數", "停用數", "反向數", "總損益"}.Select(Function(c) Mo(c).ToString)))
            ' No log line since the baseline mentions 最大口數, so storing the fractional 6.5 in that
            ' column wrote nothing to the log.
            Assert.DoesNotContain("最大口數", AppFixture.LogSince(n))
        Finally
            DeleteGroups("CGU", "CGU2")
        End Try
    End Sub

    <Fact>
    Public Sub ModuleRulesSavedFromColumn41ReachEveryGroupAndRankAndClampThePosition()
        Try
            ' CGK1 holds C_K1 (Max 2, position 1, profit 100) and C_K2 (Max 3, position −2, profit
            ' 50). CGK2 holds C_K3 (Max 2, position −1, profit 10). Both groups use module CMK.
            ListStrategies("C_K1:CTK:1:2:1:100", "C_K2:CTK:1:3:-2:50")
            CreateGroup("CGK1", "CMK")
            ListStrategies("C_K3:CTK:1:2:-1:10")
            CreateGroup("CGK2", "CMK")
            ' Before any rules apply, 部位exp is the plain sum 1 − 2 = −1.
            Assert.Equal(-1D, CDec(Row("CGK1")("部位exp")))
            Dim n = AppFixture.LogCount()
            EditRules("CGK1", Sub(f)
                                  Assert.Equal("模組 : CMK", f.Lab_Module.Text)
                                  ' Sorting is off until this edit turns it on. The edit ranks by
                                  ' 損益 from high to low, keeps the top 1 and sets the performance
                                  ' weight to 3.
                                  Assert.False(f.Switch_Sort.Checked)
                                  f.Switch_Sort.Checked = True
                                  f.Cmb_SortItem.SelectedItem = "損益"
                                  f.Cmb_SortType.SelectedItem = "由大至小"
                                  f.TB_SortNo.Text = "1"
                                  f.Switch_PF.Checked = True
                                  f.TB_PFWeights.Text = "3"
                              End Sub)
            Assert.Contains("編輯了一個模組【模組名稱 : CMK】", AppFixture.LogSince(n))
            ' Only CGK1's rules were opened, yet both groups carry them, because the rules belong
            ' to module CMK.
            For Each g In {"CGK1", "CGK2"}
                Dim r = Row(g)
                Assert.Equal("True,1,DESC,True,3", String.Join(",", {"排序開關", "名次", "排序方式", "績效開關", "績效權重"}.Select(Function(c) r(c).ToString)))
            Next
            ' only the top 1 by 損益 (C_K1: 1 lot, Max 2) counts; 1 x 3 is clamped to +Max, -1 x 3 to -Max
            Assert.Equal({1D, 2D, 2D}, {CDec(Row("CGK1")("口數")), CDec(Row("CGK1")("Max")), CDec(Row("CGK1")("部位exp"))})
            ' CGK2's only member C_K3 gives −1 × 3 = −3, which is clamped to its −Max of −2.
            Assert.Equal(-2D, CDec(Row("CGK2")("部位exp")))
            Assert.Equal("名次 : 1", Card("CGK1", "GPSortNo_").Text)
            ' The card's quantity follows the clamped 部位exp (2), not 口數 (1).
            Assert.Equal("2", Card("CGK1", "GPQty_").Text)
        Finally
            DeleteGroups("CGK1", "CGK2")
        End Try
    End Sub

    <Fact>
    Public Sub Column40ShowsTheGroupsStrategiesFiltersThemAndUnbindsTheSelected()
        Try
            ' C_V2 is unlisted. The listed C_V1 and C_V3 have profits 30 and 60.
            ListStrategies("C_V1:CTV:1:1:0:30", "C_V2:CTV:0:1:0:0", "C_V3:CTV:1:1:0:60")
            CreateGroup("CGV")
            AppFixture.Run(Sub()
                               ShowGroupPage()
                               ' Column 40 of the group's grid row opens CTGroupView, which shows
                               ' the group's strategies through M.BindingSource2.
                               ClickCell(M.DataGridView_Group, 40, GridRow(M.DataGridView_Group, 2, "CGV"))
                               With Forms.CTGroupView
                                   Assert.True(.Visible)
                                   Assert.Equal("群組 : CGV", .Lab_Group.Text)
                                   Assert.Equal(3, M.BindingSource2.Count)
                                   ' C_V3, with the highest profit of 60, comes first with 名次 1.
                                   Assert.Equal("C_V3 1", M.BindingSource2(0)("策略") & " " & M.BindingSource2(0)("名次"))
                                   ' Btn_Sort_On keeps the two listed members and Btn_Sort_Off
                                   ' keeps the one unlisted member. The On button's text keeps
                                   ' showing the listed count, "上架 2", while another filter is
                                   ' active.
                                   .Btn_Sort_On.PerformClick()
                                   Assert.Equal(2, M.BindingSource2.Count)
                                   .Btn_Sort_Off.PerformClick()
                                   Assert.Equal(1, M.BindingSource2.Count)
                                   Assert.Equal("上架 2", .Btn_Sort_On.Text)
                                   .Btn_Sort_All.PerformClick()
                                   Assert.Equal(3, M.BindingSource2.Count)
                                   ' In the view's grid, column 4 holds the strategy name and
                                   ' column 0 toggles the pick, so this picks C_V2 alone.
                                   ClickCell(.DataGridView_List, 0, GridRow(.DataGridView_List, 4, "C_V2"))
                                   Assert.Equal("選取1個項目", .Lab_List_SelectQty.Text)
                                   .Btn_Unbind.PerformClick()
                               End With
                               Assert.Equal("策略解除", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Assert.Contains("【CGV】", Forms.CTActionCenter2.Lab_Cancel_Strategy.Text)
                               Forms.CTActionCenter2.Btn_Cancel_Strategy_OK.PerformClick()
                           End Sub)
            ' The count is polled with WaitFor instead of being read right after the OK click.
            Assert.True(AppFixture.WaitFor(Function() Row("CGV")("策略") = 2))
            ' The unbound C_V2 loses its CGV cell, while the group keeps its other two members.
            Assert.Equal("", Strategy("C_V2")("CGV").ToString)
            Assert.True(AppFixture.WaitFor(Function() M.BindingSource2.Count = 2))    ' the open view follows

            ' while monitoring, 關閉監控 stops it first; unbinding the rest removes the emptied group
            Dim n = AppFixture.LogCount()
            AppFixture.Run(Sub()
                               ' With monitoring on, Unbind first brings up the 關閉監控 page. Its OK
                               ' turns monitoring off and only then moves on to 策略解除.
                               Forms.CTLogout.Switch_Start.Checked = True
                               Forms.CTGroupView.Btn_SelectAll.PerformClick()
                               Forms.CTGroupView.Btn_Unbind.PerformClick()
                               Assert.Equal("關閉監控", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Forms.CTActionCenter2.Btn_GPview_SetStop_OK.PerformClick()
                               Assert.False(Forms.CTLogout.Switch_Start.Checked)
                               Assert.Equal("策略解除", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Forms.CTActionCenter2.Btn_Cancel_Strategy_OK.PerformClick()
                           End Sub)
            ' Unbinding every remaining member removes the group entirely. That takes its row, its
            ' card, its strategy-table column and, as CGV was CTV's only group, the CTV monitor
            ' row, and it closes the open view.
            Assert.True(AppFixture.WaitFor(Function() Row("CGV") Is Nothing))
            ' The log records that the unbind stopped monitoring.
            Assert.Contains("策略解除關閉監控", AppFixture.LogSince(n))
            Assert.True(AppFixture.WaitFor(Function() Not Forms.CTGroupView.Visible))
            Assert.Null(Card("CGV"))
            Assert.False(AppFixture.Run(Function() M.GetDt().Columns.Contains("CGV")))
            Assert.Null(Monitor("CTV"))
        Finally
            AppFixture.Run(Sub()
                               ' Turns monitoring off and closes the view even when the test
                               ' stopped midway, so later tests in the shared application start
                               ' with monitoring off.
                               Forms.CTLogout.Switch_Start.Checked = False
                               Forms.CTGroupView.CloseView()
                           End Sub)
            DeleteGroups("CGV")
        End Try
    End Sub

    <Fact>
    Public Sub WhileMonitoringTheViewKeepsItsPicksAcrossScansAndUnbindsOnlyThem()
        Try
            ListStrategies("C_W1:CTW:1:1:0:0", "C_W2:CTW:1:1:0:0", "C_W3:CTW:1:1:0:0")
            CreateGroup("CGW")
            ' These two picks belong to the list page. The view must ignore them, which the final
            ' check confirms by leaving C_W1 and C_W3 in the group.
            SelectOnly("C_W1", "C_W3")                                   ' the 策略清單 page's selection
            AppFixture.Run(Sub() M.Btn_Start.PerformClick())
            AppFixture.Run(Sub()
                               ' Btn_Start only brings up the confirmation page, and this OK
                               ' starts monitoring.
                               Forms.CTActionCenter2.Btn_Start_Monitor_OK.PerformClick()
                               ShowGroupPage()
                               ClickCell(M.DataGridView_Group, 40, GridRow(M.DataGridView_Group, 2, "CGW"))
                               M.Runing()                                    ' a scan replaces dt2
                               ' The pick is made after the scan has replaced dt2. The label check
                               ' below shows the view still holds exactly this one pick.
                               ClickCell(Forms.CTGroupView.DataGridView_List, 0, GridRow(Forms.CTGroupView.DataGridView_List, 4, "C_W2"))
                           End Sub)
            Assert.True(AppFixture.WaitFor(Function() Forms.CTGroupView.Lab_List_SelectQty.Text = "選取1個項目"))
            AppFixture.Run(Sub()
                               Forms.CTGroupView.Btn_Sort_All.PerformClick()
                               Forms.CTGroupView.Btn_Unbind.PerformClick()
                               ' Monitoring is still on, so 關閉監控 comes before 策略解除, as in the
                               ' previous test.
                               Forms.CTActionCenter2.Btn_GPview_SetStop_OK.PerformClick()
                               Forms.CTActionCenter2.Btn_Cancel_Strategy_OK.PerformClick()
                           End Sub)
            Assert.True(AppFixture.WaitFor(Function() Row("CGW")("策略") = 2))
            ' Only C_W2 lost its CGW cell, and the two strategies picked on the list page stayed
            ' in the group.
            Assert.Equal("CGW,,CGW", String.Join(",", {"C_W1", "C_W2", "C_W3"}.Select(Function(s) Strategy(s)("CGW").ToString)))
        Finally
            AppFixture.Run(Sub()
                               ' Stops monitoring, closes the view and releases the list-page
                               ' selection that SelectOnly left behind.
                               SystemTestHelp.StopMonitoring()
                               Forms.CTGroupView.CloseView()
                               M.SetSelectRelease()
                           End Sub)
            DeleteGroups("CGW")
        End Try
    End Sub

    <Fact>
    Public Sub TradingSessionsDecideWhetherAGroupIsInSession()
        ' T(a, b) gives the session from now+a to now+b minutes as "HH:mm~HH:mm". At 10:00, T(−30,
        ' 30) is "09:30~10:30" and T(60, −60) is "11:00~09:00". The three leading flags choose
        ' which of the three session strings GetRunTime uses.
        Dim T = Function(a As Integer, b As Integer) Now.AddMinutes(a).ToString("HH:mm") & "~" & Now.AddMinutes(b).ToString("HH:mm")
        AppFixture.Run(Sub()
                           Assert.True(M.GetRunTime(True, False, False, T(-30, 30), "", "", False))
                           Assert.False(M.GetRunTime(True, False, False, T(30, 90), "", "", False))
                           Assert.False(M.GetRunTime(False, True, False, T(-30, 30), T(60, -60), "", False))    ' across midnight, now outside
                           ' At 10:00, T(−60, −90) is "09:00~08:30". That session runs from 09:00
                           ' through midnight to 08:30, so 10:00 falls inside it.
                           Assert.True(M.GetRunTime(False, False, True, "", "", T(-60, -90), False))           ' across midnight, now inside
                           ' At 10:00, T(−90, −30) is "08:30~09:30". With the last argument True,
                           ' the session is read an hour later as 09:30~10:30, which contains
                           ' 10:00. The same call with False stays outside.
                           Assert.True(M.GetRunTime(False, True, False, "", T(-90, -30), "", True))            ' 冬令時段: an hour later
                           Assert.False(M.GetRunTime(False, True, False, "", T(-90, -30), "", False))
                           Assert.True(M.GetRunTime(True, False, False, T(120, 120), "", "", False))           ' start = end: all day
                           ' Get24Symb treats both "00:00~23:59" and a start equal to the end as
                           ' all day, but only when its flag is True.
                           Assert.True(M.Get24Symb(True, "00:00~23:59"))
                           Assert.True(M.Get24Symb(True, "08:45~08:45"))
                           Assert.False(M.Get24Symb(True, "08:45~13:45"))
                           Assert.False(M.Get24Symb(False, "00:00~23:59"))
                       End Sub)
        Try
            ListStrategies("C_S1:CTS:1:1:0:0")
            ' Each group gets its own symbol, CTS and CTS2, so each monitor row reflects one
            ' group's session state.
            CreateGroup("CGS1")
            ListStrategies("C_S2:CTS2:1:1:0:0")
            CreateGroup("CGS2")
            EditRules("CGS1", Sub(f)
                                  f.Switch_Time1.Checked = True
                                  f.TB_Time1.Text = "00:00~23:59"
                              End Sub)
            EditRules("CGS2", Sub(f)
                                  f.Switch_Time1.Checked = False
                                  f.Switch_Time2.Checked = True
                                  ' CGS2 uses only session 2, which starts an hour from now, so it
                                  ' is not yet in session.
                                  f.TB_Time2.Text = T(60, 120)
                              End Sub)
            Assert.Equal("00:00~23:59", Row("CGS1")("交易時段1"))
            Assert.True(CBool(Row("CGS1")("交易時段狀態")))
            Assert.False(CBool(Row("CGS2")("交易時段狀態")))
            ' The monitor rows take each symbol's session state from its group.
            Assert.True(CBool(Monitor("CTS")("交易時段狀態")))
            Assert.False(CBool(Monitor("CTS2")("交易時段狀態")))
        Finally
            DeleteGroups("CGS1", "CGS2")
        End Try
    End Sub

    <Fact>
    Public Sub RankingWindowHidesGridColumnsAndTheSettingRestoresThem()
        ' The hide setting and the grid's sort are saved here and restored in Finally, because
        ' both persist in the shared application.
        Dim Saved = My.Settings.Group_FieldHide, SavedSort = AppFixture.Run(Function() M.GetDt_Group().DefaultView.Sort)
        Try
            AppFixture.Run(Sub()
                               ShowGroupPage()
                               M.SetSelectRelease_Group()
                               ' With no group selected, Btn_Group_Filter opens CTGroupRanking.
                               ' The delete test shows the same button leading to 群組刪除 when groups
                               ' are selected.
                               M.Btn_Group_Filter.PerformClick()
                               With Forms.CTGroupRanking
                                   Assert.True(.Visible)
                                   ' Each button is first set unchecked, so the click that follows
                                   ' hides its column whatever state an earlier run left.
                                   .Btn_Hide_Module.Checked = False
                                   .Btn_Hide_DDWeights.Checked = False
                                   .Btn_Hide_Module.PerformClick()
                                   .Btn_Hide_DDWeights.PerformClick()
                                   .Cmb_SortItem.SelectedItem = "群組"
                                   .Cmb_SortType.SelectedItem = "由大至小"
                                   .Btn_OK.PerformClick()
                                   Assert.False(.Visible)
                               End With
                               Assert.False(M.DataGridView_Group.Columns(3).Visible)
                               Assert.False(M.DataGridView_Group.Columns(23).Visible)
                               Assert.True(M.DataGridView_Group.Columns(4).Visible)
                               ' 群組 with 由大至小 becomes the sort "群組 DESC" on the group table's
                               ' default view.
                               Assert.Equal("群組 DESC", M.GetDt_Group().DefaultView.Sort)
                               Dim F = My.Settings.Group_FieldHide.Split(","c)
                               ' The setting stores each entry's visibility as "True" or "False",
                               ' so the hidden columns read "False".
                               Assert.Equal({"False", "True", "False"}, {F(0), F(1), F(13)})
                               ' at start the setting is restored into the same columns (entry 0 is 模組, column 3)
                               My.Settings.Group_FieldHide = "True," & String.Join(",", F.Skip(1))
                               M.SetBtnHide_Group()
                               Assert.True(M.DataGridView_Group.Columns(3).Visible)
                               Assert.True(M.DataGridView_Group.Columns(2).Visible)
                               Assert.False(M.DataGridView_Group.Columns(23).Visible)
                           End Sub)
        Finally
            AppFixture.Run(Sub()
                               My.Settings.Group_FieldHide = Saved
                               M.GetDt_Group().DefaultView.Sort = SavedSort
                               M.SetBtnHide_Group()
                               Forms.CTGroupRanking.CloseFrom()
                           End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub DeletingSelectedGroupsRemovesRowCardColumnsMonitorAndOptionallyTheReport()
        Try
            ListStrategies("C_D1:CTD:1:1:1:0")
            CreateGroup("CGD1")
            ListStrategies("C_D2:CTD:1:1:1:0")
            CreateGroup("CGD2")
            For Each g In {"CGD1", "CGD2"}
                ' Each group gets a report file holding an empty DocumentElement, so the delete
                ' can be checked against the file.
                File.WriteAllText(AppFixture.Dir & "Report/" & g, "<DocumentElement />")
            Next
            Dim n = AppFixture.LogCount()
            AppFixture.Run(Sub()
                               ShowGroupPage()
                               M.SetSelectRelease_Group()
                               ' The first press selects every group row and the label counts
                               ' them. The second press clears the selection and the label returns
                               ' to "選取".
                               M.Btn_Group_SelectAll.PerformClick()
                               Assert.Equal("選取" & M.GetDt_Group().Select().Length & "個項目", M.Lab_Group_SelectQty.Text)
                               M.Btn_Group_SelectAll.PerformClick()
                               Assert.Equal("選取", M.Lab_Group_SelectQty.Text)
                               ' Each click on column 0 toggles 選取, so three clicks leave CGD1
                               ' selected.
                               For i = 1 To 3                                  ' column 0 toggles 選取
                                   ClickCell(M.DataGridView_Group, 0, GridRow(M.DataGridView_Group, 2, "CGD1"))
                               Next
                               Assert.Equal("選取1個項目", M.Lab_Group_SelectQty.Text)
                               M.Btn_Group_Filter.PerformClick()
                               With Forms.CTActionCenter2
                                   Assert.Equal("群組刪除", .TabControlExt_ActionCenter.SelectedTab.Name)
                                   ' After the group delete is confirmed, a second page asks about
                                   ' the report. Its OK removes the Report/CGD1 file.
                                   .Btn_Del_Group_OK.PerformClick()
                                   Assert.Equal("績效刪除", .TabControlExt_ActionCenter.SelectedTab.Name)
                                   .Bnt_Del_Report_OK.PerformClick()
                               End With
                           End Sub)
            Assert.Null(Row("CGD1"))
            Assert.Null(Card("CGD1"))
            Assert.False(AppFixture.Run(Function() M.GetDt().Columns.Contains("CGD1") Or M.GetDt().Columns.Contains("CGD1Ranking")))
            Assert.False(File.Exists(AppFixture.Dir & "Report/CGD1"))
            ' The symbol's monitor row survives with one group, because CGD2 still uses CTD.
            Assert.Equal(1, Monitor("CTD")("群組數"))
            Assert.Contains("刪除了一個群組【群組名稱 : CGD1】", AppFixture.LogSince(n))
            ' the last group of the symbol takes its monitor row; Cancel on 績效刪除 keeps the report
            AppFixture.Run(Sub()
                               ClickCell(M.DataGridView_Group, 0, GridRow(M.DataGridView_Group, 2, "CGD2"))
                               M.Btn_Group_Filter.PerformClick()
                               Forms.CTActionCenter2.Btn_Del_Group_OK.PerformClick()
                               Forms.CTActionCenter2.Bnt_Del_Report_Cancel.PerformClick()
                               Assert.Equal("選取", M.Lab_Group_SelectQty.Text)
                           End Sub)
            Assert.Null(Row("CGD2"))
            Assert.Null(Monitor("CTD"))
            Assert.True(File.Exists(AppFixture.Dir & "Report/CGD2"))
        Finally
            DeleteGroups("CGD1", "CGD2")
        End Try
    End Sub

    <Fact>
    Public Sub GroupUpdateButtonReranksTheGroupNow()
        Try
            ' C_R1 (position 1, profit 100) and C_R2 (position −1, profit 50). With only the top 1
            ' kept, C_R1 ranks first and 口數 is 1.
            ListStrategies("C_R1:CTR:1:2:1:100", "C_R2:CTR:1:2:-1:50")
            CreateGroup("CGR")
            EditRules("CGR", Sub(f)
                                 f.Switch_Sort.Checked = True
                                 f.TB_SortNo.Text = "1"
                                 f.TB_SortGap.Text = "60"
                             End Sub)
            Assert.Equal(1D, CDec(Row("CGR")("口數")))
            ' The profits swap order, to 10 and 200, so a fresh ranking would put C_R2 first.
            AppFixture.WriteStrategy("C_R1", "CTR", 1, 2, 1, 10)
            AppFixture.WriteStrategy("C_R2", "CTR", 1, 2, -1, 200)
            AppFixture.Run(Sub() M.Runing())                     ' a scan keeps the ranking until its interval is up
            Assert.Equal(1D, CDec(Row("CGR")("口數")))
            AppFixture.Run(Sub()
                               ShowGroupPage()
                               ' Btn_Group_Update asks for confirmation on the 群組更新 page. After
                               ' its OK, the group takes C_R2's −1 and C_R2's CGRRanking becomes
                               ' 1.
                               M.Btn_Group_Update.PerformClick()
                               Assert.Equal("群組更新", Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name)
                               Forms.CTActionCenter2.Btn_Update_Group_OK.PerformClick()
                               Assert.False(Forms.CTActionCenter2.Visible)
                           End Sub)
            Assert.Equal(-1D, CDec(Row("CGR")("口數")))
            Assert.Equal(1, Strategy("C_R2")("CGRRanking"))
        Finally
            DeleteGroups("CGR")
        End Try
    End Sub

    <Fact>
    Public Sub QuoteWatchLogsOnceWhenAWatchedGroupsQuoteStalls()
        Try
            ListStrategies("C_Q1:CTQ:1:1:0:0")
            CreateGroup("CGQ")
            EditRules("CGQ", Sub(f)
                                 f.Switch_Time1.Checked = True
                                 f.TB_Time1.Text = "00:00~23:59"
                             End Sub)
            Dim n = AppFixture.LogCount()
            AppFixture.Run(Sub()
                               ' Sets the quote watch for CGQ to 1 minute and turns it on. The log
                               ' then records "CGQ開啟報價異常監控".
                               M.SetEditQuoteMinute("CGQ", 1)
                               M.SetEditQuoteSwitch("CGQ", True)
                               Dim Q = Forms.CTQuoteError
                               Dim QRow = Q.GetQuoteRow("CGQ")
                               ' not monitoring: nothing is watched
                               QRow.Cells(3).Value = Now.AddMinutes(-5)
                               Q.SetQuoteCheck()
                               Assert.Equal("未監控", QRow.Cells(6).Value)
                               ' The inner Finally turns monitoring off even if one of these
                               ' asserts fails.
                               Try
                                   Forms.CTLogout.Switch_Start.Checked = True
                                   Q.SetQuoteCheck()
                                   Assert.Equal("監控中", QRow.Cells(6).Value)
                                   Q.SetQuoteCheck()
                                   Assert.Equal("監控中", QRow.Cells(6).Value)
                                   QRow.Cells(3).Value = Now.AddMinutes(-2)       ' the quote last changed two minutes ago
                                   Q.SetQuoteCheck()
                                   ' Two checks both see the stale quote, yet the log must hold
                                   ' exactly one matching alarm line, as asserted below.
                                   Q.SetQuoteCheck()
                                   Assert.Equal("報價異常", QRow.Cells(6).Value)
                               Finally
                                   Forms.CTLogout.Switch_Start.Checked = False
                               End Try
                           End Sub)
            Dim Log = AppFixture.LogSince(n)
            Assert.Contains("CGQ開啟報價異常監控，1分鐘未更新報價", Log)
            Assert.Single(Log.Split(CChar(vbLf)).Where(Function(l) l.StartsWith("【異常】【CGQ】報價100已超過1分鐘未更新")))
            ' Deleting the group also removes its row from CTQuoteError. The call in Finally then
            ' finds no group and does nothing.
            DeleteGroups("CGQ")
            Assert.Null(AppFixture.Run(Function() Forms.CTQuoteError.GetQuoteRow("CGQ")))
        Finally
            DeleteGroups("CGQ")
        End Try
    End Sub

    <Fact>
    Public Sub ClosedPositionsAddToThePerformanceReportAndShortPF()
        Try
            ListStrategies("C_P1:CTP:1:2:2:120")
            CreateGroup("CGP")
            ListStrategies("C_P2:CTP:1:2:0:0")
            CreateGroup("CGP2")
            SelectOnly("C_P1")
            ' C_P1 joins this third group as well, through a name containing a space and a single
            ' quote. Closing its position must therefore reach both CGP and CG P'3.
            CreateGroup("CG P'3")                                       ' a name with a space and a quote
            ' Clone copies only the schema of the main report table. The one row added below is a
            ' past day for CGP with 50 as its fourth field.
            Dim Rep As DataTable = AppFixture.Run(Function() M.GetMyreport().Clone())
            Rep.Rows.Add(1, Today.AddDays(-1), "CGP", 50D, 0D, 0D)
            Rep.WriteXml(AppFixture.Dir & "Report/CGP")
            AppFixture.WriteStrategy("C_P1", "CTP", 1, 2, 0, 0)          ' C_P1 closes its 2 lots, realising 120
            AppFixture.Run(Sub() M.Runing())
            ' The 120 realised by C_P1 counts in full for each group that holds it. CGP2, whose
            ' member never closed a position, stays at 0.
            Assert.Equal(120D, AppFixture.Run(Function() CDec(M.dt_Profit.Rows.Find("CGP")("原績效"))))
            Assert.Equal(0D, AppFixture.Run(Function() CDec(M.dt_Profit.Rows.Find("CGP2")("原績效"))))
            Assert.Equal(120D, AppFixture.Run(Function() CDec(M.dt_Profit.Rows.Find("CG P'3")("原績效"))))
            ' 績效報告 on the card: the report file's day plus today's profit row
            AppFixture.Run(Sub()
                               ShowGroupPage()
                               ' The card's report button has no name lookup here and is found by
                               ' its tooltip text "績效報告".
                               Dim Btn = Card("CGP").Controls.Cast(Of Control).First(Function(c) M.Guna2HtmlToolTip1.GetToolTip(c) = "績效報告")
                               CType(Btn, Button).PerformClick()
                               With Forms.CTReport
                                   Assert.True(.Visible)
                                   Assert.Equal("CGP", .Lab_GroupName.Text)
                                   Assert.Equal("天數 : 2", .Lab_Days.Text)
                                   ' Two days: the file's day plus today. The 原績效 total is 50 +
                                   ' 120 = 170, and the 上架 total shows today's 120.
                                   Assert.Equal("原績效合計 : 170", .Lab_Sum_PF.Text)
                                   Assert.Equal("上架績效合計 : 120", .Lab_Sum_OnTable.Text)
                                   .ImgBtn_Close.PerformClick()
                               End With
                               ' a client's 取GroupView資料 loads CGP's report into the shared table; other groups' ShortPF stays its own
                               M.ReturnGroupReport("0", "CGP")
                               ' After CGP's report is loaded into the shared table, SumShortPF
                               ' gives CGP the file's 50 while CGP2 keeps 0.
                               M.SumShortPF()
                           End Sub)
            Assert.Equal({"50", "0"}, {Row("CGP")("ShortPF").ToString, Row("CGP2")("ShortPF").ToString})
        Finally
            ' Hides the report window in case an assertion left it open.
            AppFixture.Run(Sub() Forms.CTReport.Hide())
            DeleteGroups("CGP", "CGP2", "CG P'3")
        End Try
    End Sub

    <Fact>
    Public Sub MonitorPageButtonsShowColumnsAndSaveTheirSettings()
        ' Both settings persist in the shared application, so they are saved here and restored in
        ' Finally.
        Dim SavedHide = My.Settings.Monitor_FieldHide, SavedChart = My.Settings.Chart1_Condition
        Try
            ListStrategies("C_M1:CTM:1:1:0:0")                          ' the monitor table shows once it has a symbol
            CreateGroup("CGM")
            AppFixture.Run(Sub()
                               M.SetSelectPage("Btn_Monitor")
                               ' Set unchecked first so that the click opens the column-button
                               ' panel.
                               M.Btn_Monitor1.Checked = False
                               M.Btn_Monitor1.PerformClick()
                               Dim Btns = {M.Btn_Monitor_On, M.Btn_Monitor_Off, M.Btn_Monitor_Stop, M.Btn_Monitor_Reverse}
                               ' Buttons On, Off, Stop and Reverse map to monitor columns 5 to 8
                               ' and to entries 0 to 3 of Monitor_FieldHide. Each click flips one
                               ' column's visibility, writes the new value into its entry, and a
                               ' second click restores the column.
                               For i = 0 To 3
                                   Dim Was = Btns(i).Checked
                                   Btns(i).PerformClick()
                                   Assert.Equal(Not Was, M.DataGridView_Monitor1.Columns(5 + i).Visible)
                                   Assert.Equal((Not Was).ToString, My.Settings.Monitor_FieldHide.Split(","c)(i))
                                   Btns(i).PerformClick()
                                   Assert.Equal(Was, M.DataGridView_Monitor1.Columns(5 + i).Visible)
                               Next
                               ' Applying a stored setting sets both the columns and the button
                               ' states. Here columns 5 and 8 become hidden and their buttons end
                               ' up unchecked.
                               My.Settings.Monitor_FieldHide = "False,True,True,False"
                               M.SetBtnHide_Monitor()
                               Assert.Equal("False,True,True,False", String.Join(",", {5, 6, 7, 8}.Select(Function(c) M.DataGridView_Monitor1.Columns(c).Visible)))
                               Assert.False(M.Btn_Monitor_On.Checked Or M.Btn_Monitor_Reverse.Checked)
                               M.Btn_Chart1.Checked = False
                               M.Btn_Chart1.PerformClick()
                               Try
                                   ' Even when the redraw throws, the choice is already saved and
                                   ' the button checked, as the next two asserts show.
                                   M.Btn_Chart1_Off.PerformClick()
                               Catch ex As Exception                             ' the redraw needs WPF, which Mono lacks
                               End Try
                               Assert.Equal("下架", My.Settings.Chart1_Condition)
                               Assert.True(M.Btn_Chart1_Off.Checked)
                               ' Pressing each toggle again closes its panel.
                               M.Btn_Chart1.PerformClick()
                               M.Btn_Monitor1.PerformClick()
                               Assert.False(M.pnBtnChart1.Visible Or M.pnBtnMonitor1.Visible)
                           End Sub)
        Finally
            AppFixture.Run(Sub()
                               My.Settings.Monitor_FieldHide = SavedHide
                               My.Settings.Chart1_Condition = SavedChart
                               M.SetBtnHide_Monitor()
                               M.SetChartBtnCondition()
                           End Sub)
            DeleteGroups("CGM")
        End Try
    End Sub

    <Fact>
    Public Sub MonitorGridShowsTheSymbolAndItsCountsFromTheMonitorTable()
        Try
            ListStrategies("C_Y1:CTY:1:2:1:0", "C_Y2:CTY:0:1:0:0")
            CreateGroup("CGY")
            AppFixture.Run(Sub()
                               M.SetSelectPage("Btn_Monitor")
                               ' The row is found by its index in BindingSource_Monitor_Strategy,
                               ' which is used directly as the grid row index.
                               Dim Cells = M.DataGridView_Monitor1.Rows(M.BindingSource_Monitor_Strategy.Find("商品", "CTY")).Cells
                               ' FormattedValue compares the text the grid shows. Columns 5 and 6
                               ' are the ones toggled by Btn_Monitor_On and Btn_Monitor_Off, and
                               ' here they show one listed member (C_Y1) and one unlisted member
                               ' (C_Y2).
                               Assert.Equal("CTY,2,1,1,1,2", String.Join(",", {0, 3, 4, 5, 6, 9}.Select(Function(c) Cells(c).FormattedValue)))
                           End Sub)
        Finally
            DeleteGroups("CGY")
        End Try
    End Sub
End Class
