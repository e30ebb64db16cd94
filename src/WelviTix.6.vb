' Manages the strategy list on the form. It builds the main strategy table, with calculated
' columns and one pair of columns per group, loads saved rows from XML, binds the table, and keeps
' a copied snapshot for the group view. It also limits order signals per strategy: SetAbnormal and
' SetContinuous count the signals that fall inside a time window, using tables keyed by strategy
' name. When a count crosses its limit, SetDateTableAction disables that strategy. The remaining
' methods apply saved settings to grid headers and column visibility, set row height, and drive
' the selection toolbar. SetCreatContinuous must run before SetContinuous, and SetCreatDataTable
' before anything that reads _dataTable or dt2.
Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One row per strategy name (the primary key), holding the start time of its current
    ''' one-second window and the number of signals seen in that window.
    ''' </summary>
    Private dt_Continuous As DataTable
    ''' <summary>
    ''' Check-all flag for the list, reset to False whenever SetBtnHideShow hides the selection
    ''' buttons.
    ''' </summary>
    Private SelectAllStatus As Boolean
    ''' <summary>
    ''' File name joined to the startup path's DB folder; if that file exists, SetCreatDataTable
    ''' reloads the saved strategy rows from it.
    ''' </summary>
    Private TextXML As String

    Friend WithEvents Lab_List_SelectQty As Label
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Btn_List_SelectAll As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_List_Filter As Guna.UI2.WinForms.Guna2CircleButton
    ''' <summary>
    ''' SetCreatDataTable sets its DataSource to _dataTable.
    ''' </summary>
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents Btn_List_AddGroup As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_List_CheckAll As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_List_Delete As Guna.UI2.WinForms.Guna2CircleButton

#Region "異常訊號"

    ''' <summary>
    ''' Counts abnormal signals per strategy inside a window whose length in seconds comes from
    ''' settings. With a 10-second window, signals at 0, 2, 4, 6 and 8 s give counts 1 to 5, and the
    ''' fifth one disables the strategy in AbnormalOut. A signal at 12 s would instead start a new
    ''' window with count 1.
    ''' </summary>
    Public Sub SetAbnormal(sName As String)
        ' When the abnormal switch is off, nothing is counted or recorded.
        If My.Settings.SignalControl_Switch_Abnormal = False Then Exit Sub
        Dim row As DataRow = dt_Abnormal.Rows.Find(sName)

        ' Maps the lookup result to 1 (strategy already tracked) or 0 (first signal for it).
        Select Case If(row IsNot Nothing, 1, 0)

            Case 1
                ' The window start stays fixed while signals keep arriving, so the window is
                ' measured from the first signal in it, not from the latest one.
                If GetTimeSpan(row("時間")).TotalSeconds <= My.Settings.SignalControl_Value_Abnormal Then
                    row("次數") += 1
                    AbnormalOut(row)
                Else
                    ' Past the window: this signal starts a fresh window and the count goes back
                    ' to 1.
                    row("時間") = DateTime.Now
                    row("次數") = 1
                End If
            Case 0
                ' A strategy not yet tracked gets a row with count 1, so its first signal can
                ' never trigger a disable.
                Dim Temp As DataRow = dt_Abnormal.NewRow
                Temp("策略") = sName
                Temp("時間") = DateTime.Now
                Temp("次數") = 1
                dt_Abnormal.Rows.Add(Temp)
        End Select
    End Sub

    ''' <summary>
    ''' Returns the time elapsed since Ctime; a past time gives a positive span.
    ''' </summary>
    Public Function GetTimeSpan(Ctime As DateTime) As TimeSpan
        GetTimeSpan = DateTime.Now - Ctime
    End Function

    ''' <summary>
    ''' Disables the strategy once its abnormal count exceeds 4, which is the fifth signal in a
    ''' window. Any further signal in the same window calls SetDateTableAction and logs again.
    ''' Exceptions from the conversion or the calls are discarded.
    ''' </summary>
    Public Sub AbnormalOut(DR As DataRow)
        Try
            Select Case Convert.ToInt16(DR("次數")) > 4
                Case True
                    SetDateTableAction("停用", DR("策略"))
                    Log_Add("異常", "異常下單策略停用-" & DR("策略"), True, False)
                Case False
                    Exit Sub
            End Select
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "連續訊號"

    ''' <summary>
    ''' Creates the empty continuous-signal table. It must run before SetContinuous, which calls
    ''' Rows.Find on dt_Continuous. The primary key on 策略 is what lets Rows.Find look rows up by
    ''' strategy name.
    ''' </summary>
    Public Sub SetCreatContinuous()
        Try
            dt_Continuous = New DataTable("Continuous")
            With dt_Continuous
                .Columns.Add("策略", Type.GetType("System.String"))
                .Columns.Add("時間", Type.GetType("System.DateTime"))
                .Columns.Add("次數", Type.GetType("System.Int32"))
                .PrimaryKey = New DataColumn() {.Columns("策略")}
            End With
        Catch ex As Exception
            Log_Add("異常", "初始化連續下單元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same counting scheme as SetAbnormal, but the window is fixed at one second and the limit
    ''' comes from settings. With a limit of 3, three signals within one second of the first one
    ''' disable the strategy.
    ''' </summary>
    Public Sub SetContinuous(sName As String)
        If My.Settings.SignalControl_Switch_Continuous = False Then Exit Sub
        Dim row As DataRow = dt_Continuous.Rows.Find(sName)

        Select Case If(row IsNot Nothing, 1, 0)

            Case 1
                ' Elapsed time is measured from the window start, so a fourth signal 1.2 s after
                ' the first one resets the count instead of adding to it.
                If GetTimeSpan(row("時間")).TotalSeconds <= 1 Then
                    row("次數") += 1
                    ContinuousOut(row)
                Else
                    row("時間") = DateTime.Now
                    row("次數") = 1
                End If
            Case 0
                Dim Temp As DataRow = dt_Continuous.NewRow
                Temp("策略") = sName
                Temp("時間") = DateTime.Now
                Temp("次數") = 1
                dt_Continuous.Rows.Add(Temp)
        End Select
    End Sub

    ''' <summary>
    ''' Uses &gt;= against the configured limit, while AbnormalOut uses a fixed &gt; 4. The count
    ''' equal to the setting is therefore already enough to disable the strategy.
    ''' </summary>
    Public Sub ContinuousOut(DR As DataRow)
        Try
            Select Case Convert.ToInt16(DR("次數")) >= My.Settings.SignalControl_Value_Continuous
                Case True
                    SetDateTableAction("停用", DR("策略"))
                    Log_Add("異常", "連續下單策略停用-" & DR("策略"), True, False)
                Case False
                    Exit Sub
            End Select

        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Builds the strategy table and its per-group columns, restores saved rows, binds the table,
    ''' then applies the snapshot, header, visibility and toolbar settings. Any exception, for
    ''' example two groups with the same name producing a duplicate column, is logged and skips
    ''' every later step in this method.
    ''' </summary>
    Public Sub SetCreatDataTable()
        Try
            _dataTable = New DataTable("ST_List")
            ' dt2 starts as an empty table with no rows, so the first Dt2Update call has no picks
            ' to carry over before it replaces dt2 with a copy.
            dt2 = New DataTable("ST_List")

            With _dataTable
                ' Each *Img byte-array column holds the icon shown for the Int32 flag column that
                ' follows it.
                .Columns.Add("選取Img", Type.GetType("System.Byte[]"))
                .Columns.Add("選取", Type.GetType("System.Int32"))
                .Columns.Add("商品", Type.GetType("System.String"))
                .Columns.Add("報價", Type.GetType("System.Decimal"))
                .Columns.Add("策略", Type.GetType("System.String"))
                .Columns.Add("Max", Type.GetType("System.Decimal"))
                .Columns.Add("上下架Img", Type.GetType("System.Byte[]"))
                .Columns.Add("上下架", Type.GetType("System.Int32"))
                .Columns.Add("停用", Type.GetType("System.Int32"))
                .Columns.Add("反向Img", Type.GetType("System.Byte[]"))
                .Columns.Add("反向", Type.GetType("System.Int32"))
                .Columns.Add("權重", Type.GetType("System.Double"))
                .Columns.Add("持倉", Type.GetType("System.Decimal"))
                .Columns.Add("進場日", Type.GetType("System.String"))
                .Columns.Add("均價", Type.GetType("System.Double"))
                .Columns.Add("損益", Type.GetType("System.Double"))
                .Columns.Add("勝率", Type.GetType("System.Double"))
                .Columns.Add("盈虧比", Type.GetType("System.Double"))
                .Columns.Add("期望值", Type.GetType("System.Double"))
                .Columns.Add("Kelly值", Type.GetType("System.Double"))
                .Columns.Add("Risk值", Type.GetType("System.Double"))
                .Columns.Add("評價值", Type.GetType("System.Double"))
                .Columns.Add("淨利", Type.GetType("System.Double"))
                .Columns.Add("回檔", Type.GetType("System.Double"))
                .Columns.Add("MDD", Type.GetType("System.Double"))
                .Columns.Add("RDD", Type.GetType("System.Double"))
                .Columns.Add("自訂1", Type.GetType("System.Double"))
                .Columns.Add("自訂2", Type.GetType("System.Double"))
                .Columns.Add("自訂3", Type.GetType("System.Double"))
                .Columns.Add("自訂4", Type.GetType("System.Double"))
                .Columns.Add("自訂5", Type.GetType("System.Double"))
                .Columns.Add("自訂6", Type.GetType("System.Double"))
                .Columns.Add("自訂7", Type.GetType("System.Double"))
                .Columns.Add("自訂8", Type.GetType("System.Double"))
                .Columns.Add("自訂9", Type.GetType("System.Double"))
                .Columns.Add("自訂10", Type.GetType("System.Double"))
                .Columns.Add("名次", Type.GetType("System.Int32"))
                Dim col_Maxexp As New DataColumn("Maxexp", GetType(Decimal))
                ' The DataTable recomputes this column from its operands: Max 3 with 權重 1 gives 3.
                ' A null operand gives a null result.
                col_Maxexp.Expression = "Max * 權重"
                _dataTable.Columns.Add(col_Maxexp)
                Dim col_持倉exp As New DataColumn("持倉exp", GetType(Decimal))
                ' Example: 持倉 2, 反向 1 and 權重 0.5 give 1.
                col_持倉exp.Expression = "持倉 * 反向 * 權重"
                _dataTable.Columns.Add(col_持倉exp)
                .Columns.Add("開盤價", Type.GetType("System.Decimal"))

                ' Groups are processed in ascending 序號 order, so their columns and message panels
                ' appear in that order.
                Dim dt_Groups() As DataRow = dt_Group.Select("", "序號 ASC")
                For i = 0 To dt_Groups.Count - 1
                    ' Each group adds a string column named after the group and an Int32 column
                    ' with the same name plus "Ranking".
                    .Columns.Add(dt_Groups(i)("群組"), Type.GetType("System.String"))
                    .Columns.Add(dt_Groups(i)("群組") & "Ranking", Type.GetType("System.Int32"))
                    SetCreatMsgPnael_04(
                                        (dt_Groups(i)("群組")),
                                        (dt_Groups(i)("商品")),
                                        (dt_Groups(i)("部位exp")),
                                        CInt(GetRatio(dt_Groups(i)("Max"), dt_Groups(i)("部位exp"))),
                                        (dt_Groups(i)("上架") & "/" & dt_Groups(i)("策略")),
                                        (dt_Groups(i)("排序項目")),
                                        (dt_Groups(i)("排序方式")),
                                        (dt_Groups(i)("名次"))
                                    )
                    ' The panel height is set once, after the last group. With no groups this line
                    ' is never reached.
                    If i = dt_Groups.Count - 1 Then SetGroupObjectPanelHeigh(dt_Groups.Count)
                Next

                ' The primary key on 策略 makes each strategy name unique in the table, both for the
                ' rows read from XML and for the rows added later.
                .PrimaryKey = New DataColumn() {.Columns("策略")}
            End With

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML) Then
                ' Saved rows are read only after every column, including the per-group ones, has
                ' been added.
                _dataTable.ReadXml(Application.StartupPath & "/DB/" & TextXML)
            End If
            BindingSource1.DataSource = _dataTable
            ' The snapshot is taken after loading, so dt2 starts with the saved rows.
            Dt2Update()
            SetBtnName()
            SetBtnHide()
            SetSelectField()
        Catch ex As Exception
            Log_Add("異常", "初始化策略元件，" & ex.Message, True, True)
        End Try
    End Sub

    ' 臨時的
    Public Sub SetDataList()
        ' Fills the table with 301 sample strategies named A0 to A300. Random.Next(10000, 20000)
        ' yields 10000 to 19999. Because 策略 is the primary key, running this twice on the same
        ' table would repeat A0 and throw.
        Dim RanNum As New Random
        ' 創建新的行
        For n As Integer = 0 To 300
            Dim row As DataRow = _dataTable.NewRow()
            ' ImageConverter turns each resource image into the byte array that the *Img columns
            ' store.
            Dim ImgTemp As New ImageConverter
            ' 設置行的數據
            row("選取Img") = ImgTemp.ConvertTo(My.Resources.checkbox_blank_line, System.Type.GetType("System.Byte[]"))
            row("選取") = 0
            row("商品") = "TXF"
            row("報價") = RanNum.Next(10000, 20000)
            row("策略") = "A" & n
            row("上下架Img") = ImgTemp.ConvertTo(My.Resources.myBtn_ONtable, System.Type.GetType("System.Byte[]"))
            row("上下架") = 1
            row("停用") = 1
            row("反向Img") = ImgTemp.ConvertTo(My.Resources.myBtn_OFF, System.Type.GetType("System.Byte[]"))
            row("反向") = 1
            row("權重") = 1
            row("Max") = 3
            row("持倉") = 1
            row("進場日") = Now.ToString("yyyy/MM/dd")
            row("均價") = RanNum.Next(10000, 20000)
            row("損益") = RanNum.Next(10000, 20000)
            row("勝率") = Math.Round(RanNum.NextDouble(), 2)
            row("盈虧比") = Math.Round(RanNum.NextDouble(), 2)
            row("期望值") = Math.Round(RanNum.NextDouble(), 2)
            row("Kelly值") = Math.Round(RanNum.NextDouble(), 2)
            row("Risk值") = Math.Round(RanNum.NextDouble(), 2)
            row("評價值") = Math.Round(RanNum.NextDouble(), 2)
            row("淨利") = RanNum.Next(10000, 20000) * 1
            row("回檔") = RanNum.Next(10000, 20000) * -1
            row("MDD") = RanNum.Next(10000, 20000) * -1
            row("RDD") = RanNum.Next(10000, 20000) * -1
            row("自訂1") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂2") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂3") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂4") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂5") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂6") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂7") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂8") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂9") = Math.Round(RanNum.NextDouble(), 2)
            row("自訂10") = Math.Round(RanNum.NextDouble(), 2)
            row("開盤價") = RanNum.Next(10000, 20000)
            _dataTable.Rows.Add(row)
        Next
    End Sub


    ''' <summary>
    ''' The picks are read from the old dt2 before it is replaced, then applied again by strategy
    ''' name after SetGroupView_SelectRelease has cleared the group view.
    ''' </summary>
    Public Sub Dt2Update()
        Try
            ' Copy is a snapshot. Later edits to _dataTable are not seen in dt2 until this runs
            ' again. The group view's picks (選取) go over to the new copy, the list's selection does not.
            Dim Picks As DataRow() = dt2.Select().Where(Function(r) r("選取").Equals(1)).ToArray
            dt2 = _dataTable.Copy
            SetGroupView_SelectRelease()
            For Each dr As DataRow In Picks : SetCRUD_GroupView("選取", dr("策略")) : Next
        Catch ex As Exception
            Log_Add("異常", "資料表2更新程序，" & ex.Message, True, False)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the live table, not the dt2 snapshot, so edits made through it are not seen in dt2
    ''' until Dt2Update runs again.
    ''' </summary>
    Public Function GetDt() As DataTable
        Return _dataTable
    End Function

    ''' <summary>
    ''' Applies the custom field names, which are stored as one comma-separated setting.
    ''' </summary>
    Public Sub SetBtnName()
        Dim ArrBtnName As String() = My.Settings.List_FieldName.Split(",")

        ' Exactly ten names are required. Any other count, for example "a,b" splitting into two,
        ' leaves the current names unchanged.
        If Not ArrBtnName.Count = 10 Then Exit Sub

        SetFieldName(ArrBtnName(0), ArrBtnName(1), ArrBtnName(2), ArrBtnName(3), ArrBtnName(4), ArrBtnName(5), ArrBtnName(6), ArrBtnName(7), ArrBtnName(8), ArrBtnName(9))
    End Sub

    ''' <summary>
    ''' Applies 30 comma-separated visibility flags, in order, to grid columns 2, 4, 5, 8, 11, 12
    ''' and 14 through 37. Columns 0, 1, 3, 6, 7, 9, 10 and 13 are never changed here. Each string
    ''' is converted to Boolean implicitly, so a value that is not a Boolean throws.
    ''' </summary>
    Public Sub SetBtnHide()
        Dim BtnVisible As String() = My.Settings.List_FieldHide.Split(",")
        ' A setting that does not split into exactly 30 parts is ignored as a whole.
        If Not BtnVisible.Count = 30 Then Exit Sub

        ' Each column is written only when its visibility differs from the flag, so matching
        ' columns are left untouched.
        If Not DataGridView_List.Columns(2).Visible = BtnVisible(0) Then DataGridView_List.Columns(2).Visible = BtnVisible(0)
        If Not DataGridView_List.Columns(4).Visible = BtnVisible(1) Then DataGridView_List.Columns(4).Visible = BtnVisible(1)
        If Not DataGridView_List.Columns(5).Visible = BtnVisible(2) Then DataGridView_List.Columns(5).Visible = BtnVisible(2)
        If Not DataGridView_List.Columns(8).Visible = BtnVisible(3) Then DataGridView_List.Columns(8).Visible = BtnVisible(3)
        If Not DataGridView_List.Columns(11).Visible = BtnVisible(4) Then DataGridView_List.Columns(11).Visible = BtnVisible(4)
        If Not DataGridView_List.Columns(12).Visible = BtnVisible(5) Then DataGridView_List.Columns(12).Visible = BtnVisible(5)
        If Not DataGridView_List.Columns(14).Visible = BtnVisible(6) Then DataGridView_List.Columns(14).Visible = BtnVisible(6)
        If Not DataGridView_List.Columns(15).Visible = BtnVisible(7) Then DataGridView_List.Columns(15).Visible = BtnVisible(7)
        If Not DataGridView_List.Columns(16).Visible = BtnVisible(8) Then DataGridView_List.Columns(16).Visible = BtnVisible(8)
        If Not DataGridView_List.Columns(17).Visible = BtnVisible(9) Then DataGridView_List.Columns(17).Visible = BtnVisible(9)
        If Not DataGridView_List.Columns(18).Visible = BtnVisible(10) Then DataGridView_List.Columns(18).Visible = BtnVisible(10)
        If Not DataGridView_List.Columns(19).Visible = BtnVisible(11) Then DataGridView_List.Columns(19).Visible = BtnVisible(11)
        If Not DataGridView_List.Columns(20).Visible = BtnVisible(12) Then DataGridView_List.Columns(20).Visible = BtnVisible(12)
        If Not DataGridView_List.Columns(21).Visible = BtnVisible(13) Then DataGridView_List.Columns(21).Visible = BtnVisible(13)
        If Not DataGridView_List.Columns(22).Visible = BtnVisible(14) Then DataGridView_List.Columns(22).Visible = BtnVisible(14)
        If Not DataGridView_List.Columns(23).Visible = BtnVisible(15) Then DataGridView_List.Columns(23).Visible = BtnVisible(15)
        If Not DataGridView_List.Columns(24).Visible = BtnVisible(16) Then DataGridView_List.Columns(24).Visible = BtnVisible(16)
        If Not DataGridView_List.Columns(25).Visible = BtnVisible(17) Then DataGridView_List.Columns(25).Visible = BtnVisible(17)
        If Not DataGridView_List.Columns(26).Visible = BtnVisible(18) Then DataGridView_List.Columns(26).Visible = BtnVisible(18)
        If Not DataGridView_List.Columns(27).Visible = BtnVisible(19) Then DataGridView_List.Columns(27).Visible = BtnVisible(19)
        If Not DataGridView_List.Columns(28).Visible = BtnVisible(20) Then DataGridView_List.Columns(28).Visible = BtnVisible(20)
        If Not DataGridView_List.Columns(29).Visible = BtnVisible(21) Then DataGridView_List.Columns(29).Visible = BtnVisible(21)
        If Not DataGridView_List.Columns(30).Visible = BtnVisible(22) Then DataGridView_List.Columns(30).Visible = BtnVisible(22)
        If Not DataGridView_List.Columns(31).Visible = BtnVisible(23) Then DataGridView_List.Columns(31).Visible = BtnVisible(23)
        If Not DataGridView_List.Columns(32).Visible = BtnVisible(24) Then DataGridView_List.Columns(32).Visible = BtnVisible(24)
        If Not DataGridView_List.Columns(33).Visible = BtnVisible(25) Then DataGridView_List.Columns(33).Visible = BtnVisible(25)
        If Not DataGridView_List.Columns(34).Visible = BtnVisible(26) Then DataGridView_List.Columns(34).Visible = BtnVisible(26)
        If Not DataGridView_List.Columns(35).Visible = BtnVisible(27) Then DataGridView_List.Columns(35).Visible = BtnVisible(27)
        If Not DataGridView_List.Columns(36).Visible = BtnVisible(28) Then DataGridView_List.Columns(36).Visible = BtnVisible(28)
        If Not DataGridView_List.Columns(37).Visible = BtnVisible(29) Then DataGridView_List.Columns(37).Visible = BtnVisible(29)


    End Sub

    ''' <summary>
    ''' True sets rows to 25 px and False to 38 px. The loop stops at the first row already at the
    ''' target height, so any rows after that row keep whatever height they had.
    ''' </summary>
    Public Sub SetDenseTable(ByVal switch As Boolean)
        With DataGridView_List
            For i As Integer = 0 To .Rows.Count - 1
                If Not .Rows(i).Height = If(switch, 25, 38) Then
                    .Rows(i).Height = If(switch, 25, 38)
                Else
                    Exit For
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Sets the select-all icon, filter icon, action buttons and label from the number of selected
    ''' rows. With 10 rows, 3 selected gives the indeterminate icon and the label "選取3個項目".
    ''' </summary>
    Public Sub SetSelectField()
        Dim SelectCount As Short = GetSelectCount()

        Select Case SelectCount
            ' Zero is tested first, so an empty grid with nothing selected shows the blank state,
            ' not the all-selected state.
            Case 0
                Btn_List_SelectAll.Image = My.Resources.checkbox_blank_line
                Btn_List_Filter.Image = My.Resources.filter_3_line
                SetBtnHideShow(False)
                Lab_List_SelectQty.Text = "選取"
            Case DataGridView_List.Rows.Count
                Btn_List_SelectAll.Image = My.Resources.checkbox_fill
                Btn_List_Filter.Image = My.Resources.settings_3_line_w
                SetBtnHideShow(True)
                Lab_List_SelectQty.Text = "選取" & SelectCount & "個項目"
            ' The comma combines the two tests with OR, so any count not caught by the earlier
            ' cases lands here.
            Case Is > 0, Is < DataGridView_List.Rows.Count
                Btn_List_SelectAll.Image = My.Resources.checkbox_indeterminate_fill
                Btn_List_Filter.Image = My.Resources.settings_3_line_w
                SetBtnHideShow(True)
                Lab_List_SelectQty.Text = "選取" & SelectCount & "個項目"
        End Select

    End Sub
    ''' <summary>
    ''' True shows the group, delete and check-all buttons and switches the tooltips to their
    ''' selection meanings. False also unchecks check-all, resets SelectAllStatus and clears the
    ''' grid selection.
    ''' </summary>
    Public Sub SetBtnHideShow(ByVal switch As Boolean)
        Btn_List_AddGroup.Visible = switch
        Btn_List_Delete.Visible = switch
        Btn_List_CheckAll.Visible = switch
        Select Case switch
            Case True
                ' Tooltips are set only when the text differs, so repeated calls do not reassign
                ' the same text.
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_List_Filter) = "設定參數" Then
                    Guna2HtmlToolTip1.SetToolTip(Btn_List_Filter, "設定參數")
                End If
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_List_SelectAll) = "全部取消" Then
                    Guna2HtmlToolTip1.SetToolTip(Btn_List_SelectAll, "全部取消")
                End If
            Case Else
                Btn_List_CheckAll.Checked = False
                SelectAllStatus = False
                DataGridView_List.ClearSelection()
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_List_Filter) = "排序" Then
                    Guna2HtmlToolTip1.SetToolTip(Btn_List_Filter, "排序")
                End If
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_List_SelectAll) = "全部選取" Then
                    Guna2HtmlToolTip1.SetToolTip(Btn_List_SelectAll, "全部選取")
                End If
        End Select
    End Sub

End Class
