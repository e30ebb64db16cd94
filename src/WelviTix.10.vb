' Part of the main form that handles strategy groups. It labels position changes, caps order
' totals, averages prices, and ranks the rows of _dataTable within a group. It also checks
' trading-session and weekend timing, and manages the dt_Group table, including selection,
' deletion and column visibility. Two tables are shared state: dt_Group is looked up by group name
' through Rows.Find, and _dataTable holds two columns per group, one named after the group and one
' with the name plus "Ranking". Row selection goes through SetCRUD_Group, which sets the 選取 flags,
' and SetSelectField_Group then redraws the header buttons from the count of selected rows.
' Deletion removes the panels, the per-group columns and the row, then saves through Dt2Update.
Imports Guna.UI2.WinForms

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panels and controls of the group page. SetDelete_Group and SetDelByName remove child
    ''' controls from the two panels by key. SetSelectField_Group changes the images and label text.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Group As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel_Symb As FlowLayoutPanel
    Friend WithEvents Lab_Group_SelectQty As Label
    Friend WithEvents Btn_Group_SelectAll As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Group_Filter As Guna.UI2.WinForms.Guna2CircleButton

    ''' <summary>
    ''' Sorts a position change into a label by comparing the signed old and new quantities
    ''' (positive is long, negative is short). The ElseIf order matters: a close (new = 0) is tested
    ''' first, so the reduce branches only see a new value with the same sign. For example, old 2
    ''' and new 5 is a long add, old 2 and new 1 is a long reduce, and old 2 and new -1 is a long
    ''' flip. Old 0 with new 0 matches no branch and returns an empty string.
    ''' </summary>
    Public Function GetentryOrderStatus(iNewOrder As Decimal, iOldOrder As Decimal) As String
        Dim status As String = ""
        Dim iNewOrder_Sub As Decimal = iNewOrder - iOldOrder

        If iOldOrder > 0 And iNewOrder = 0 Then
            status = "多單平倉"
        ElseIf iOldOrder < 0 And iNewOrder = 0 Then
            status = "空單平倉"
        ElseIf iOldOrder = 0 And iNewOrder > iOldOrder Then
            status = "多單進場"
        ElseIf iOldOrder = 0 And iNewOrder < iOldOrder Then
            status = "空單進場"
        ElseIf iOldOrder > 0 And iNewOrder > iOldOrder Then
            status = "多單加碼"
        ElseIf iOldOrder < 0 And iNewOrder < iOldOrder Then
            status = "空單加碼"
        ElseIf iOldOrder > 0 And iNewOrder > 0 And iNewOrder < iOldOrder Then
            status = "多單減碼"
        ElseIf iOldOrder < 0 And iNewOrder < 0 And iNewOrder > iOldOrder Then
            status = "空單減碼"
        ElseIf iOldOrder > 0 And iNewOrder < 0 Then
            status = "多單翻空"
        ElseIf iOldOrder < 0 And iNewOrder > 0 Then
            status = "空單翻多"
        ElseIf iOldOrder > 0 And iOldOrder = iNewOrder Then
            status = "多單持倉"
        ElseIf iOldOrder < 0 And iOldOrder = iNewOrder Then
            status = "空單持倉"
        End If

        Return status
    End Function

    ''' <summary>
    ''' Multiplies the quantity by the three factors and caps the size of the result at Max while
    ''' keeping its sign. For example, Qty 2 with factors 1.5, 2 and 1 gives 6, which becomes 5 when
    ''' Max is 5; a product of -6 becomes -5.
    ''' </summary>
    Public Function GetTotallOrder(Max As Decimal, Qty As Decimal, value1 As Double, value2 As Double, value3 As Double) As String
        Dim results As Decimal = Qty * value1 * value2 * value3

        ' Set TotallOrder to limit
        If Math.Abs(results) > Max Then
            If results > 0 Then
                results = Max
            Else
                results = -Max
            End If
        End If

        Return results
    End Function

    ''' <summary>
    ''' Divides the sum by the count and rounds to as many decimals as the sum's own text has. For
    ''' example, sum 301.5 and count 2 give 150.75, which rounds to one decimal. Decimal Math.Round
    ''' rounds half to even, so the result is 150.8. A count of zero returns the sum unchanged,
    ''' which avoids dividing by zero.
    ''' </summary>
    Public Function GetAvgPrice(SumPrice As Decimal, CountPrice As Short) As String
        Dim results As String = SumPrice

        If CountPrice = 0 Then
            Return results
        End If

        results = Math.Round(SumPrice / CountPrice, CInt(GetDecimalCount2(SumPrice)))

        Return results
    End Function

    ''' <summary>
    ''' Counts the digits after the decimal point in the text. "12.345" gives 3. Text with no dot,
    ''' or with more than one dot, gives 0.
    ''' </summary>
    Public Function GetDecimalCount2(str As String) As Short
        If str.Split("."c).Count() = 2 Then
        Else
            Return 0
        End If

        Return Len(str.Split("."c)(1))
    End Function

    ''' <summary>
    ''' Because And binds tighter than Or in VB, the rows are re-ranked when ResetSwitch is set, or
    ''' when ranking is on, the gap time has passed and the market is in session. In that case the
    ''' ranking numbers are rewritten and the rows come back sorted by the chosen item. Otherwise
    ''' the rows come back in the order of the ranking column already stored. In both cases disabled
    ''' rows (停用 DESC) are sorted first.
    ''' </summary>
    Public Function SetRanking(ResetSwitch As Boolean, RankingSwitch As Boolean, rGroupName As String, rItem As String, rType As String, rDotTime As String, rGapTime As Short, rTradTimeStatus As Boolean) As DataRow()
        Dim results As DataRow()
        Dim GetTimeStatus As Boolean = GetTimeOutUpdate(rDotTime, rGapTime)
        Dim swithc As Boolean = ResetSwitch Or RankingSwitch And GetTimeStatus And rTradTimeStatus

        Select Case swithc
            Case True
                SetRankingNewNO(rGroupName, rItem, rType)
                results = _dataTable.Select(GetGroupFilter(rGroupName), "停用 DESC , " & rItem & " " & rType)
                ' The log entry is written only when the gap time has passed, so a reset alone
                ' re-ranks without logging.
                If GetTimeStatus Then
                    Log_Add("群組", "執行名次排序更新作業【群組名稱 : " & rGroupName & "】", False, False)
                End If
            Case Else
                results = _dataTable.Select(GetGroupFilter(rGroupName), "停用 DESC , [" & rGroupName & "Ranking] ASC")
        End Select

        Return results
    End Function

    ''' <summary>
    ''' Writes ranks 1..n into the group's Ranking column, in the same sort order that SetRanking
    ''' uses. SetRanking can then read them back later with an ascending sort on that column.
    ''' </summary>
    Public Sub SetRankingNewNO(sGroupName As String, sItem As String, sType As String)
        Try
            Dim dr As DataRow() = _dataTable.Select(GetGroupFilter(sGroupName), "停用 DESC , " & sItem & " " & sType)

            For i = 0 To dr.Count - 1
                dr(i)(sGroupName & "Ranking") = i + 1
            Next

            ' Saves only while the start switch is unchecked.
            If CTLogout.Switch_Start.Checked = False Then
                Dt2Update()
            End If
        Catch ex As Exception
            Log_Add("異常", "名次排序程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the named group only when the given count is zero. Returns True when it removed the
    ''' group and False otherwise.
    ''' </summary>
    Public Function SetRemoveGroup(gCount As Short, gName As String)
        Dim gCountStatus As Boolean = gCount = 0

        Select Case gCountStatus
            Case True
                SetDelByName(gName)
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' A reset flag returns True at once. Otherwise it works like the two-argument overload below.
    ''' </summary>
    Public Function GetTimeOutUpdate(sReset As Boolean, DotTime As String, GapTime As Short) As Boolean
        Select Case sReset
            Case True
                Return True
        End Select

        Dim rDotTime As Date = CDate(DotTime)
        Dim total_minute As Double = (Date.Now - rDotTime).TotalMinutes

        Return If(total_minute > GapTime, True, False)

    End Function

    ''' <summary>
    ''' True only when strictly more than GapTime minutes have passed since DotTime. For example,
    ''' with DotTime 10:00 and GapTime 5, the result is True at 10:06, but at exactly 10:05 it is
    ''' False. DotTime must be text that CDate can parse, or CDate throws.
    ''' </summary>
    Public Function GetTimeOutUpdate(DotTime As String, GapTime As Short) As Boolean
        Dim rDotTime As Date = CDate(DotTime)
        Dim total_minute As Double = (Date.Now - rDotTime).TotalMinutes

        Return If(total_minute > GapTime, True, False)
    End Function

    ''' <summary>
    ''' Compares the stored session state in the row with the new one and logs an open or close
    ''' notice on a change, when the matching setting is on. A blank stored state is first set to
    ''' False. The new status is returned, adjusted for the weekend, but is not written into the
    ''' row.
    ''' </summary>
    Public Function GetTradingTimeStatusNotify(DR As DataRow, NewStatus As Boolean) As Boolean
        If DR("交易時段狀態").ToString() = "" Then
            DR("交易時段狀態") = False
        End If

        ' Forces the session closed during the weekend window for symbols that Get24Symb does not
        ' report True for.
        If Get24Symb(DR("時段開關1"), DR("交易時段1")) = False And GetHoliday() Then
            NewStatus = False
        End If

        If DR("交易時段狀態") = False And NewStatus = True Then
            If My.Settings.ShortCut_OpenTime Then
                Log_Add("系統", "開盤通知" & "【群組名稱 : " & DR("群組") & "、交易商品 : " & DR("商品") & "】", True, False)
            End If
            '關閉
        ElseIf DR("交易時段狀態") = True And NewStatus = False Then
            If My.Settings.ShortCut_CloseTime Then
                Log_Add("系統", "收盤通知" & "【群組名稱 : " & DR("群組") & "、交易商品 : " & DR("商品") & "】", True, False)
            End If
        End If

        Return NewStatus
    End Function

    ''' <summary>
    ''' And binds before Or, so this is True on Saturday after 05:10, all of Sunday, and Monday
    ''' before 05:57. The times are compared as zero-padded "HH:mm" text, so text order matches time
    ''' order.
    ''' </summary>
    Public Function GetHoliday() As Boolean
        Dim results As Boolean = False
        Dim condate As Date = New Date(Today.Year, Today.Month, Today.Day)
        Dim TodayWeekday As Short = Weekday(condate, FirstDayOfWeek.Sunday)

        If TodayWeekday = 7 And Format(Now, "HH:mm") > "05:10" Or TodayWeekday = 1 Or TodayWeekday = 2 And Format(Now, "HH:mm") < "05:57" Then
            results = True
        End If

        Return results
    End Function

    ''' <summary>
    ''' Warns that a group's market has opened while monitoring is still off. It logs only when the
    ''' market is open, the start switch is unchecked and the reminder setting is enabled.
    ''' </summary>
    Public Sub CheckOpenTradTimeStatus(groupName As String, opentime As Boolean)
        Try
            If opentime = False Then Exit Sub
            If CTLogout.Switch_Start.Checked = True Then Exit Sub
            If Not My.Settings.ShortCut_TradTimeNotice Then Exit Sub
            Log_Add("異常", "【 群組 : " & groupName & " 已開盤尚未開啟監控】【交易時段提醒】", True, False)
        Catch ex As Exception
            Log_Add("異常", "交易時段提醒程序，" & ex.Message, True, True)
        End Try

    End Sub

    Private Sub Btn_Group_Update_Click(sender As Object, e As EventArgs) Handles Btn_Group_Update.Click
        CTActionCenter2.SetActionCenter("群組更新", "", "")
    End Sub

#Region "Group Table"

    ''' <summary>
    ''' Sorts only the default view, so the row order of dt_Group itself stays the same.
    ''' </summary>
    Public Sub SetGroupRanking(rItem As String, rType As String)
        dt_Group.DefaultView.Sort = rItem & " " & rType
    End Sub

    ''' <summary>
    ''' Each column is shown unless its hide button is checked. The 14 visibility flags (columns
    ''' 3–12, 15 and 21–23) are saved in this order as comma-separated True/False text. Any code
    ''' that reads Group_FieldHide must use the same order.
    ''' </summary>
    Public Sub SetGroupColumns()
        Dim form1 = CTGroupRanking

        DataGridView_Group.Columns(3).Visible = Not form1.Btn_Hide_Module.Checked
        DataGridView_Group.Columns(4).Visible = Not form1.Btn_Hide_Symb.Checked
        DataGridView_Group.Columns(5).Visible = Not form1.Btn_Hide_Strategy.Checked
        DataGridView_Group.Columns(6).Visible = Not form1.Btn_Hide_On.Checked
        DataGridView_Group.Columns(7).Visible = Not form1.Btn_Hide_Off.Checked
        DataGridView_Group.Columns(8).Visible = Not form1.Btn_Hide_StopUsed.Checked
        DataGridView_Group.Columns(9).Visible = Not form1.Btn_Hide_Reverse.Checked
        DataGridView_Group.Columns(10).Visible = Not form1.Btn_Hide_Max.Checked
        DataGridView_Group.Columns(11).Visible = Not form1.Btn_Hide_GetNo.Checked
        DataGridView_Group.Columns(12).Visible = Not form1.Btn_Hide_TotalOrder.Checked
        DataGridView_Group.Columns(15).Visible = Not form1.Btn_Hide_TotalProfit.Checked
        DataGridView_Group.Columns(21).Visible = Not form1.Btn_Hide_Weights.Checked
        DataGridView_Group.Columns(22).Visible = Not form1.Btn_Hide_PFWeights.Checked
        DataGridView_Group.Columns(23).Visible = Not form1.Btn_Hide_DDWeights.Checked

        My.Settings.Group_FieldHide = DataGridView_Group.Columns(3).Visible & "," & DataGridView_Group.Columns(4).Visible & "," & DataGridView_Group.Columns(5).Visible & "," & DataGridView_Group.Columns(6).Visible & "," & DataGridView_Group.Columns(7).Visible & "," & DataGridView_Group.Columns(8).Visible & "," & DataGridView_Group.Columns(9).Visible & "," & DataGridView_Group.Columns(10).Visible & "," & DataGridView_Group.Columns(11).Visible & "," & DataGridView_Group.Columns(12).Visible & "," & DataGridView_Group.Columns(15).Visible & "," & DataGridView_Group.Columns(21).Visible & "," & DataGridView_Group.Columns(22).Visible & "," & DataGridView_Group.Columns(23).Visible
    End Sub

    ''' <summary>
    ''' Finds the row by its primary key and accepts the change at once, so the edit is not left
    ''' pending for a later save. It then passes the whole table to the quote monitor. A group name
    ''' that is not found leaves rowdr Nothing and the next line throws.
    ''' </summary>
    Public Sub SetEditQuoteMinute(GroupName As String, Value As Short)
        Dim rowdr As DataRow = dt_Group.Rows.Find(GroupName)
        rowdr("監控分鐘") = Value
        rowdr.EndEdit()
        rowdr.AcceptChanges()
        CTQuoteError.SetQuoteDataTable(dt_Group)
    End Sub

    ''' <summary>
    ''' Same pattern as SetEditQuoteMinute. The log message gives the current 監控分鐘 value when the
    ''' switch is turned on.
    ''' </summary>
    Public Sub SetEditQuoteSwitch(GroupName As String, bSwitch As Boolean)
        Dim rowdr As DataRow = dt_Group.Rows.Find(GroupName)
        rowdr("監控報價") = bSwitch
        rowdr.EndEdit()
        rowdr.AcceptChanges()
        CTQuoteError.SetQuoteDataTable(dt_Group)
        Log_Add("系統", "" & rowdr("群組") & "" & If(bSwitch, "開啟報價異常監控，" & rowdr("監控分鐘") & "分鐘未更新報價，系統將提醒與推播通知", "暫停報價異常監控"), True, False)
    End Sub

    ''' <summary>
    ''' Sets the select-all icon, the filter/delete icon and the label from the number of selected
    ''' rows. The cases are checked in order: zero selected, then all selected, and any other count
    ''' falls to the partial case. With an empty grid, zero matches the first case.
    ''' </summary>
    Public Sub SetSelectField_Group()
        Dim iSelectStatus As Short = GetSelectCount_Group()

        Select Case iSelectStatus
            Case 0 '未選件任何項目
                Btn_Group_SelectAll.Image = My.Resources.checkbox_blank_line
                Btn_Group_Filter.Image = My.Resources.filter_3_line
                SetBtnHideShow_Group(False)
                Lab_Group_SelectQty.Text = "選取"

            Case DataGridView_Group.Rows.Count '全選
                Btn_Group_SelectAll.Image = My.Resources.checkbox_fill
                Btn_Group_Filter.Image = My.Resources.delete_bin_line
                SetBtnHideShow_Group(True)
                Lab_Group_SelectQty.Text = "選取" & iSelectStatus & "個項目"

            Case Is > 0, Is < DataGridView_Group.Rows.Count '選長度小於全部
                Btn_Group_SelectAll.Image = My.Resources.checkbox_indeterminate_fill
                Btn_Group_Filter.Image = My.Resources.delete_bin_line
                SetBtnHideShow_Group(True)
                Lab_Group_SelectQty.Text = "選取" & iSelectStatus & "個項目"
        End Select
    End Sub

    ''' <summary>
    ''' True sets the tooltips for delete and deselect-all. False also clears the grid selection and
    ''' restores the sort and select-all tooltips. Each tooltip is set only when its text differs.
    ''' </summary>
    Public Sub SetBtnHideShow_Group(switch As Boolean)
        Select Case switch
            Case True
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Group_Filter) = "刪除" Then Guna2HtmlToolTip1.SetToolTip(Btn_Group_Filter, "刪除")
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Group_SelectAll) = "全部取消" Then Guna2HtmlToolTip1.SetToolTip(Btn_Group_SelectAll, "全部取消")
            Case Else
                DataGridView_Group.ClearSelection()
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Group_Filter) = "排序" Then Guna2HtmlToolTip1.SetToolTip(Btn_Group_Filter, "排序")
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Group_SelectAll) = "全部選取" Then Guna2HtmlToolTip1.SetToolTip(Btn_Group_SelectAll, "全部選取")
        End Select
    End Sub

    ''' <summary>
    ''' Marks every unselected row through SetCRUD_Group, so the checkbox image is changed too, then
    ''' refreshes the header controls.
    ''' </summary>
    Public Sub SetSelectAll_Group()
        Dim dr As DataRow() = dt_Group.Select("選取='0'")

        For i = 0 To dr.Count - 1
            SetCRUD_Group("選取", dr(i)("群組"))
        Next

        SetSelectField_Group()
    End Sub

    ''' <summary>
    ''' The reverse of SetSelectAll_Group: every selected row is cleared and the header is
    ''' refreshed.
    ''' </summary>
    Public Sub SetSelectRelease_Group()
        Dim dr As DataRow() = dt_Group.Select("選取='1'")

        For i = 0 To dr.Count - 1
            SetCRUD_Group("取消", dr(i)("群組"))
        Next

        SetSelectField_Group()
    End Sub

    ''' <summary>
    ''' Deletes every selected group. The count of the product is taken before the row is deleted,
    ''' so a value of 1 means this group is the last one using the product. Only then are the
    ''' product's panel and monitor removed. The group's two columns in _dataTable are dropped and
    ''' the deletion is sent to the client and AMA handlers. The saves and refreshes run once after
    ''' the loop.
    ''' </summary>
    Public Sub SetDelete_Group(delReport As Boolean)
        Try
            Dim dr As DataRow() = dt_Group.Select("選取='1'")

            For i = 0 To dr.Count - 1

                Log_Add("群組", "刪除了一個群組" & "【群組名稱 : " & dr(i)("群組") & "】", True, False)

                '移除顯示的面板
                FlowLayoutPanel_Group.Controls.RemoveByKey("GPPn_" & dr(i)("群組"))

                ' Single quotes in the product name are not escaped in this filter.
                Dim iCount As Short = SetObjetToInt(dt_Group.Compute("Count(商品)", "商品='" & dr(i)("商品") & "'"))
                If iCount = 1 Then
                    FlowLayoutPanel_Symb.Controls.RemoveByKey(dr(i)("商品"))
                    SetDelByMonitorName(dr(i)("商品"))
                End If

                '12. 策略庫存
                If delReport Then
                    SetDelReport(dr(i)("群組"))
                End If

                _dataTable.Columns.Remove(dr(i)("群組"))
                _dataTable.Columns.Remove(dr(i)("群組") & "Ranking")

                SetDelGroupToClient(dr(i)("群組"))
                SetDelGroupToAMA(dr(i)("群組"))
                SetCRUD_Group("刪除", dr(i)("群組"))
                dr(i).Delete()
            Next

            Dt2Update()
            SetSelectField_Group()
            UpdateMonitorData()
            SetImBackup()
            SetSubItem()

        Catch ex As Exception
            Log_Add("異常", "群組刪除程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Removes one group by name with the same last-user check on the product as SetDelete_Group.
    ''' It does not write a per-group report or send the deletion to the client and AMA handlers.
    ''' </summary>
    Public Sub SetDelByName(gName As String)
        Try
            Dim drGroup As DataRow = dt_Group.Rows.Find(gName)
            '移除顯示的面板
            FlowLayoutPanel_Group.Controls.RemoveByKey("GPPn_" & gName)

            Dim iCount As Short = SetObjetToInt(dt_Group.Compute("Count(商品)", "商品='" & drGroup("商品") & "'"))
            If iCount = 1 Then
                FlowLayoutPanel_Symb.Controls.RemoveByKey(drGroup("商品"))
                SetDelByMonitorName(drGroup("商品"))
            End If

            drGroup.Delete()
            drGroup.EndEdit()

            '移除監控面版的
            CTQuoteError.SetDelGroup(gName)

            _dataTable.Columns.Remove(gName)
            _dataTable.Columns.Remove(gName & "Ranking")

            Dt2Update()
            Log_Add("群組", "【" & gName & "】群組，從群組清單移除", False, False)
            SetImBackup()
            SetSubItem()

        Catch ex As Exception
            Log_Add("異常", "指定群組刪除程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Turns Compute output into a number; text from a DBNull result (empty) becomes 0.
    ''' </summary>
    Public Function SetObjetToInt(value As String) As Short
        If value = "" Then
            Return 0
        Else
            Return Convert.ToInt32(value)
        End If
    End Function

    ''' <summary>
    ''' Applies a select, deselect or delete action to one group row. It records whether the row was
    ''' Unchanged before the edit and accepts changes only in that case. Edits still pending from
    ''' before therefore stay pending for the next save. An unknown name does nothing.
    ''' </summary>
    Public Sub SetCRUD_Group(action As String, StrategyName As String)
        Try
            Dim imgCon = New ImageConverter
            Dim rowdr As DataRow = dt_Group.Rows.Find(StrategyName)
            Dim drAuggeRowUnchanged As Boolean = rowdr IsNot Nothing AndAlso rowdr.RowState = DataRowState.Unchanged

            If Not rowdr Is Nothing Then
                Select Case action
                    Case "選取"
                        rowdr("選取") = 1
                        ' Stores the checkbox icon as a byte array so the grid can show it as an
                        ' image column.
                        rowdr("選取Img") = imgCon.ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                    Case "取消"
                        rowdr("選取") = 0
                        rowdr("選取Img") = imgCon.ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                    Case "刪除"
                        rowdr.Delete()
                        CTQuoteError.SetDelGroup(StrategyName)
                End Select

                rowdr.EndEdit()

                If drAuggeRowUnchanged Then
                    rowdr.AcceptChanges()
                End If
            End If

        Catch ex As Exception
            Log_Add("異常", "群組CRUD程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the 選取 flags of the selected rows. When no row is selected, Compute returns DBNull,
    ''' whose text is empty, so the result is 0. For example, three selected rows give 3.
    ''' </summary>
    Public Function GetSelectCount_Group() As Short
        Dim iCount As Object = dt_Group.Compute("Sum(選取)", "選取=1")

        Return If(iCount.ToString = "", 0, Int(iCount))
    End Function

#End Region

    Private Sub Btn_AddGroupList_Click(sender As Object, e As EventArgs) Handles Btn_AddGroupList.Click
        Dim btn As Guna2CircleButton = sender
        Select Case btn.Name
            Case "Btn_AddGroupList"
                SetGoStrategyPage()
        End Select
    End Sub

    Private Sub ImgBtn_GroupArrow_Click(sender As Object, e As EventArgs) Handles ImgBtn_GroupArrow.Click
        ' Flips the arrow state and grows the top panel to 333 when checked, or shrinks it to 206.
        ImgBtn_GroupArrow.Checked = If(ImgBtn_GroupArrow.Checked = True, False, True)
        pnGroup_Top.Height = If(ImgBtn_GroupArrow.Checked = True, 333, 206)
    End Sub

    Private Sub Guna2ImageButton5_Click(sender As Object, e As EventArgs) Handles Guna2ImageButton5.Click
        SetGoStrategyPage()
    End Sub

    ''' <summary>
    ''' Opens the strategy page, clears any selection there and checks the strategy list button.
    ''' </summary>
    Public Sub SetGoStrategyPage()
        SetSelectPage("Btn_AddGroupList")
        SetDelSelect()
        Btn_ST_List.Checked = True
    End Sub

    ''' <summary>
    ''' True when dt_Group has a row keyed by the name.
    ''' </summary>
    Public Function GetSearchGroup(name As String) As Boolean
        Dim iCheck As Boolean
        Dim rowdr As DataRow = dt_Group.Rows.Find(name)
        iCheck = If(Not rowdr Is Nothing, True, False)
        Dim index As Integer = _dataTable.Columns.IndexOf(name)
        Return iCheck
    End Function

    ''' <summary>
    ''' IndexOf returns -1 for a missing column, so the result is True only when _dataTable has a
    ''' column with this name.
    ''' </summary>
    Public Function GetColumnsName(name As String) As Boolean
        Return If(_dataTable.Columns.IndexOf(name) >= 0, True, False)
    End Function

    ''' <summary>
    ''' Doubles single quotes so that the name is read as a literal inside the filter expression.
    ''' </summary>
    Public Function GetSearchMoudle(name As String) As Boolean
        Dim dr As DataRow() = dt_Group.Select("模組='" & Replace(name, "'", "''") & "'")
        Return If(dr.Length > 0, True, False)
    End Function
End Class
