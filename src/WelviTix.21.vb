' Keeps a per-day operation log in a DataTable, adds messages to it, saves it to daily XML files
' and shows it in a grid filtered by category and search text, and also builds comma-separated
' cumulative performance strings for each group from report files. Log_Add is the single entry
' point for logging: it first rolls the table over to a new day if needed, then drops a message
' equal to the last one, and starts a timer whose tick writes today's file. The grid is bound
' either to the live table through BindingSource_Log or to a past day's file loaded into dt_Log2
' through BindingSource_Log_Filter, and SetLogShowItem writes the same filter to both sources so
' switching dates keeps the selected category. Report strings are cached per key in SumShortPF and
' SumShortPF_GPT, so each distinct key reads its report file only once.
Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindingSource_Log As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView_Logs As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Btn_Log_ALL As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Group As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Strategy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_System As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Error As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DateTimePicker_Log As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents pnLogFlag As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents BindingSource_Log_Filter As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Holds a past day's log loaded by SetSearchLog; it shares dt_Log's column schema so the same
    ''' grid columns and filters apply to it.
    ''' </summary>
    Dim dt_Log2 As DataTable
    Dim dt_Messages As DataTable
    Dim dt_MessagesNotice As DataTable
    Dim TextXML_Messages As String
    Dim TextXML_MessagesNotice As String
    Dim Dir As String
    ''' <summary>
    ''' The day whose rows dt_Log currently holds; Log_Save_OverToday compares it with today's date
    ''' to detect a day change.
    ''' </summary>
    Dim TodayDate As DateTime
    ''' <summary>
    ''' Gates the date picker handler so that setting the picker during start-up does not trigger a
    ''' log reload.
    ''' </summary>
    Dim ShownStatus As Boolean

    ''' <summary>
    ''' Currently selected log category, or an empty string when "全部" is selected.
    ''' </summary>
    Dim LogItem As String
#Region "彙整10筆"
    ''' <summary>
    ''' Rows of dt_Group that share a "模組" value all get the same ShortPF string, computed once from
    ''' the group of the first such row; list_MD and list_ShortPF are parallel lists, so the index
    ''' of a module in list_MD is the index of its string in list_ShortPF.
    ''' </summary>
    Public Sub SumShortPF() '彙整10筆 '彙整同模組資料(或該群組有包含docker 則容器內的群組都會更新為一樣數值)
        Dim list_MD As New ArrayList
        Dim list_ShortPF As New ArrayList
        Dim newRows_Group() As DataRow = dt_Group.Select()
        If newRows_Group.Count = 0 Then Exit Sub
        For i = 0 To newRows_Group.Count - 1
            ' Example: rows A and B with module 1 and row C with module 2 give two report reads,
            ' for A and C, and B copies A's string.
            Select Case (list_MD.IndexOf(newRows_Group(i).Item("模組")) < 0)
                Case True '新增
                    list_MD.Add(newRows_Group(i).Item("模組"))

                    newRows_Group(i)("ShortPF") = GetGroupReport_GPT(newRows_Group(i).Item("群組"), Convert.ToBoolean(GetNullChange(newRows_Group(i).Item("排序開關").ToString)), GetNullChange(newRows_Group(i).Item("名次").ToString)) '記錄30筆績
                    list_ShortPF.Add(newRows_Group(i).Item("ShortPF"))
                Case Else '更新
                    Dim v_tmpStr_SortPF = list_ShortPF.Item(list_MD.IndexOf(newRows_Group(i).Item("模組")))
                    newRows_Group(i)("ShortPF") = list_ShortPF.Item(list_MD.IndexOf(newRows_Group(i).Item("模組")))
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Same caching idea as SumShortPF, but keyed by "群組", so every distinct group gets its own
    ''' report string and only repeated rows of the same group reuse it.
    ''' </summary>
    Public Sub SumShortPF_GPT()

        Dim dics As Dictionary(Of String, String) = New Dictionary(Of String, String)
        ' 取得 dt_Group 的所有 rows
        Dim newRows_Group() As DataRow = dt_Group.Select()
        ' 如果 newRows_Group 沒有數值，則直接結束程序
        If newRows_Group.Count = 0 Then Exit Sub

        For Each r In newRows_Group
            Dim md = r("群組").ToString
            If Not dics.ContainsKey(md) Then
                '計算前三十筆繪效並寫入新欄位
                Dim sort As String = GetGroupReport_GPT(r("群組").ToString,
                                                            Convert.ToBoolean(GetNullChange(r("排序開關").ToString)),
                                                            GetNullChange(r("名次").ToString))
                dics.Add(md, sort)
            End If

            r("ShortPF") = dics(md)
        Next
    End Sub



    ''' <summary>
    ''' Returns the running totals of "原績效" over the last ten report rows, joined by commas.
    ''' Example: three rows with 5, -2 and 3 give "5,3,6".
    ''' </summary>
    Public Function GetGroupReport(strategyName As String, SortSwitch As Boolean, SortNo As String) As String
        Dim GroupReport As String = ""

        Try
            Dim sumPF As Decimal = 0
            Dim newtable As New DataTable(strategyName)
            newtable = GetMyreport().Clone()

            ' The XML report named after the group is preferred; GetOldReportData is the fallback,
            ' and it also writes that XML so later calls take the first branch.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Report/" + strategyName) = True Then
                newtable.ReadXml(Application.StartupPath + "/Report/" + strategyName)
            Else
                newtable = GetOldReportData(newtable, strategyName)
            End If

            Dim GroupRows() As DataRow = newtable.Select()
            ' Start index is 0 when there are fewer than ten rows, otherwise count minus ten, so
            ' at most the ten newest rows are summed in file order.
            Dim GroupCount As Int16 = If(GroupRows.Count < 10, 0, GroupRows.Count - 10)

            For i = GroupCount To GroupRows.Count - 1
                sumPF += GroupRows(i)("原績效")
                GroupReport = If(i = GroupRows.Count - 1, GroupReport & sumPF, GroupReport & sumPF & ",")
            Next

        Catch ex As Exception
            Log_Add("異常", "彙整10筆績效數據程序，" + ex.Message, True, True)
        End Try

        ' An empty result (no rows or a failure) becomes "0" through the implicit conversion of
        ' the integer, so callers never receive an empty string.
        If GroupReport = "" Then GroupReport = 0

        Return GroupReport
    End Function
    ''' <summary>
    ''' Same sources as GetGroupReport, but walks the rows newest first and takes up to thirty of
    ''' them, so the first total is the newest row alone. Example: rows 5, -2, 3 in file order are
    ''' read as 3, -2, 5, giving "3,1,6".
    ''' </summary>
    Public Function GetGroupReport_GPT(strategyName As String, SortSwitch As Boolean, SortNo As String) As String
        Dim GroupReport As String = ""

        Try
            Dim reportPath = IO.Path.Combine(Application.StartupPath, "Report", strategyName)
            Dim newtable As DataTable = New DataTable(strategyName)
            newtable = GetMyreport().Clone()
            If IO.File.Exists(reportPath) Then
                newtable.ReadXml(reportPath)
            Else
                newtable = GetOldReportData(newtable, strategyName)
            End If

            Dim selectedRows = newtable.AsEnumerable().Reverse().Take(30).ToArray()
            Dim lst_cumSumPF = New List(Of Decimal)
            Dim cumSumPF = 0D
            For Each row In selectedRows
                ' Field(Of Decimal) requires the column to hold Decimal values; any failure here
                ' is caught below, logged and turned into "0".
                cumSumPF += row.Field(Of Decimal)("原績效")
                lst_cumSumPF.Add(cumSumPF)

            Next

            GroupReport = String.Join(",", lst_cumSumPF.Select(Function(x) x.ToString))

        Catch ex As Exception
            Log_Add("異常", "彙整30筆績效數據程序，" + ex.Message, True, True)
            GroupReport = "0"
        End Try

        ' No rows give an empty join, which is also mapped to "0".
        Return If(String.IsNullOrEmpty(GroupReport), "0", GroupReport)
    End Function
    ''' <summary>
    ''' Converts a text report into rows of the given table when no XML report exists; when the text
    ''' file is missing, the table passed in is returned unchanged.
    ''' </summary>
    Public Function GetOldReportData(Mytable As DataTable, GroupName As String) As DataTable
        Dim newtable As DataTable = Mytable
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Report\" + GroupName + ".txt") = False Then
            Return newtable
        End If
        Dim s As New IO.StreamReader(Application.StartupPath + "\Report\" + GroupName + ".txt", System.Text.Encoding.UTF8)

        Dim readLine = s.ReadToEnd()
        ' Records are separated by carriage returns and the loop stops at the second-to-last
        ' piece, so the text after the final carriage return is not parsed.
        Dim ary_GetData = readLine.Split(Chr(13))
        s.Close()
        For n = 0 To ary_GetData.Count - 2
            Dim newRows_NewsItem As DataRow = Mytable.NewRow
            ' "序" numbers the rows from 1 using the table's row count before each add.
            newRows_NewsItem("序") = Mytable.Select().Count + 1
            newRows_NewsItem("日期") = Convert.ToDateTime(ary_GetData(n).Split(",")(0))
            newRows_NewsItem("群組") = ary_GetData(n).Split(",")(1)
            newRows_NewsItem("原績效") = ary_GetData(n).Split(",")(2)
            newRows_NewsItem("上架績效") = ary_GetData(n).Split(",")(3)
            ' The fifth field is optional: records with only four comma-separated fields get 0 for
            ' "名次績效".
            newRows_NewsItem("名次績效") = If(ary_GetData(n).Split(",").Count < 5, 0, GetNullChange(ary_GetData(n).Split(",")(4)))
            Mytable.Rows.Add(newRows_NewsItem)
        Next
        newtable = Mytable
        ' Saving the XML here makes the next GetGroupReport call read the XML instead of parsing
        ' the text again.
        Mytable.WriteXml(Application.StartupPath + "/Report/" + GroupName)

        Return newtable
    End Function
#End Region

#Region "Log調整成DT格式存"

    ''' <summary>
    ''' Removes both stored forms of a group's report, the text file and the XML file, then its row
    ''' in dt_Profit; any failure is logged as "異常".
    ''' </summary>
    Public Sub SetDelReport(delName As String)
        Try

            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Report/" + delName + ".txt") Then
                Kill(Application.StartupPath + "/Report/" + delName + ".txt") 'del TXT(舊績效)
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Report/" + delName) Then
                Kill(Application.StartupPath + "/Report/" + delName) 'del XML
            End If
            SetDelReportDataTable(delName)
        Catch ex As Exception
            Log_Add("異常", "刪除績效報告程序，" + ex.Message, True, True)
        End Try
    End Sub
    Public Sub SetDelReportDataTable(delName As String)
        ' Rows.Find searches the primary key of dt_Profit, so delName must be that key's value; a
        ' name with no row leaves the profit file untouched.
        Dim row As DataRow = dt_Profit.Rows.Find(delName)
        If row Is Nothing Then
            Exit Sub
        Else
            row.Delete()
        End If
        ' The row is marked deleted rather than removed, and WriteXml writes only current rows, so
        ' the deleted row is left out of the rewritten file.
        dt_Profit.WriteXml(Application.StartupPath + "/DB/" + TextXML_Profit)
    End Sub

    ''' <summary>
    ''' Creates the log tables and loads today's log file into dt_Log, then binds it to the grid
    ''' source.
    ''' </summary>
    Public Sub SetCreatLogTable()
        Try


            dt_Log = New DataTable("Log")
            dt_Log2 = New DataTable("Log")
            dt_LostLog = New DataTable("LostLog")
            With dt_Log
                .Columns.Add("日期", System.Type.GetType("System.String"))
                .Columns.Add("時間", System.Type.GetType("System.String"))
                .Columns.Add("類別", System.Type.GetType("System.String"))
                .Columns.Add("訊息", System.Type.GetType("System.String"))
            End With
            ' The copies are taken before ReadXml, so dt_Log2 and dt_LostLog get only the
            ' four-column schema and no rows.
            dt_Log2 = dt_Log.Copy
            dt_LostLog = dt_Log.Copy
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Log/" + Now.ToString("yyyyMMdd")) = True Then
                dt_Log.ReadXml(Application.StartupPath + "/Log/" + Now.ToString("yyyyMMdd"))
            End If
            BindingSource_Log.DataSource = dt_Log
            DateTimePicker_Log.Value = Now

        Catch ex As Exception
            Log_Add("異常", "初始化日誌元件，" + ex.Message, True, True)
        End Try


    End Sub
    ''' <summary>
    ''' One handler serves every category button; the button's Name chooses the category, which is
    ''' first applied as the grid filter and then moves the indicator panel.
    ''' </summary>
    Private Sub Btn_Log_ALL_Click(sender As Object, e As EventArgs) Handles Btn_Log_ClientSub.Click, Btn_Log_Apply.Click, Btn_Log_ALL.Click, Btn_Log_System.Click, Btn_Log_Strategy.Click, Btn_Log_Group.Click, Btn_Log_Error.Click
        Dim btn As Guna.UI2.WinForms.Guna2Button
        btn = CType(sender, Guna.UI2.WinForms.Guna2Button)

        '設定搜尋icon
        TB_SerachStrategy.IconLeft = If(TB_SerachStrategy.Text <> "", My.Resources.close_circle_fill_black2, My.Resources.search_line)

        '先切換篩選後再設定狀態，避免選中的狀態下過濾後清單消失再被設定為未選中
        Select Case btn.Name
            Case "Btn_Log_ALL"
                SetLogShowItem("全部")
                SetLogFlag("全部")
            Case "Btn_Log_System"
                SetLogShowItem("系統")
                SetLogFlag("系統")
            Case "Btn_Log_Strategy"
                SetLogShowItem("策略")
                SetLogFlag("策略")
            Case "Btn_Log_Group"
                SetLogShowItem("群組")
                SetLogFlag("群組")
            Case "Btn_Log_Error"
                SetLogShowItem("異常")
                SetLogFlag("異常")
            Case "Btn_Log_ClientSub"
                SetLogShowItem("訂閱")
                SetLogFlag("訂閱")
            Case "Btn_Log_Apply"
                SetLogShowItem("註冊")
                SetLogFlag("註冊")
        End Select
        SetSelectLast()

    End Sub
    ''' <summary>
    ''' Escapes text for a DataColumn LIKE pattern: brackets and wildcard characters are wrapped in
    ''' brackets and single quotes are doubled. Example: "50%" becomes "50[%]" and "a'b" becomes
    ''' "a''b".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        If value Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Builds one filter and assigns it to both the live and the past-day binding sources, so the
    ''' category and search text still apply after the date changes.
    ''' </summary>
    Public Sub SetLogShowItem(sItem As String)
        LogItem = If(sItem = "全部", "", sItem)
        Select Case sItem
            Case "全部"
                ' With an empty search box the pattern is '%%', which matches every row whose
                ' message is not null.
                BindingSource_Log.Filter = String.Format("convert(訊息, 'System.String') Like '%{0}%' ", EscapeLikeValue(TB_SerachStrategy.Text))
                BindingSource_Log_Filter.Filter = String.Format("convert(訊息, 'System.String') Like '%{0}%' ", EscapeLikeValue(TB_SerachStrategy.Text))
            Case Else
                ' Categories are stored with 【】 around them, as Log_Add writes them. Example: "系統"
                ' and search "abc" give convert(訊息, 'System.String') Like '%abc%' and 類別='【系統】'.
                BindingSource_Log.Filter = If(TB_SerachStrategy.Text = "", "類別='【" + sItem + "】'", String.Format("convert(訊息, 'System.String') Like '%{0}%' and  類別='【" + sItem + "】'", EscapeLikeValue(TB_SerachStrategy.Text)))
                BindingSource_Log_Filter.Filter = If(TB_SerachStrategy.Text = "", "類別='【" + sItem + "】'", String.Format("convert(訊息, 'System.String') Like '%{0}%' and  類別='【" + sItem + "】'", EscapeLikeValue(TB_SerachStrategy.Text)))
        End Select
    End Sub
    ''' <summary>
    ''' Moves the indicator panel under the button of the selected category, 33 pixels right of that
    ''' button's left edge; an unknown category leaves it where it is.
    ''' </summary>
    Public Sub SetLogFlag(sItem As String)
        Select Case sItem
            Case "全部"
                pnLogFlag.Left = Btn_Log_ALL.Left + 33
            Case "系統"
                pnLogFlag.Left = Btn_Log_System.Left + 33
            Case "策略"
                pnLogFlag.Left = Btn_Log_Strategy.Left + 33
            Case "群組"
                pnLogFlag.Left = Btn_Log_Group.Left + 33
            Case "異常"
                pnLogFlag.Left = Btn_Log_Error.Left + 33
            Case "訂閱"
                pnLogFlag.Left = Btn_Log_ClientSub.Left + 33
            Case "註冊"
                pnLogFlag.Left = Btn_Log_Apply.Left + 33
        End Select
    End Sub

    ''' <summary>
    ''' Single entry point for adding a log line; the error handlers in this file call it with "異常"
    ''' and ToCT True, so those failures also trigger the ring and Trade_CloseAll_SpeedAdv.
    ''' </summary>
    Public Sub Log_Add(sItem As String, sMsg As String, UseNotify As Boolean, ToCT As Boolean) '全部用
        ' The day rollover runs before the repeat check, so right after midnight the cleared table
        ' has no last row and a repeated message is still added.
        Log_Save_OverToday()

        If CheckRepeat(sMsg) Then Exit Sub
        Dim newRows_Log As DataRow = dt_Log.NewRow()
        newRows_Log("日期") = Now.ToString("yyyy/MM/dd")
        newRows_Log("時間") = Now.ToString("HH:mm:ss.fff")
        newRows_Log("類別") = "【" + sItem + "】"
        newRows_Log("訊息") = sMsg

        dt_Log.Rows.Add(newRows_Log)
        SetSelectLast()

        If UseNotify Then
            SetNoticeAdd(newRows_Log)
            ' BeginInvoke queues the count updates on the UI thread after the current handler
            ' finishes, so they see the row already added.
            Me.BeginInvoke(Sub()
                               SetNoticeCount()
                           End Sub)
            Me.BeginInvoke(Sub()
                               ReturnNoticeCount()
                           End Sub)
        End If
        If sItem = "註冊" Then
            ReturnNewApplyLogDate()
        End If

        If sItem = "異常" Then
            Me.BeginInvoke(Sub()
                               CTRing.SetRing()
                           End Sub)

        End If

        If sItem = "異常" And ToCT = True Then
            Me.BeginInvoke(Sub()
                               Trade_CloseAll_SpeedAdv()
                           End Sub)
        End If

        ' Every add restarts the timer; its tick stops it and saves, so a burst of adds is written
        ' once instead of once per line.
        Timer_SaveLog.Start()
    End Sub

    ''' <summary>
    ''' True only when the message equals the "訊息" of the last row in dt_Log; an empty table or a
    ''' different earlier message never counts as a repeat.
    ''' </summary>
    Public Function CheckRepeat(Msg As String) As Boolean
        CheckRepeat = False
        Dim newRows_last() As DataRow = dt_Log.Select()
        If newRows_last.Count = 0 Then Exit Function
        If newRows_last(newRows_last.Count - 1)("訊息") = Msg Then CheckRepeat = True
    End Function
    Private Sub Timer_SaveLog_Tick(sender As Object, e As EventArgs) Handles Timer_SaveLog.Tick
        Timer_SaveLog.Stop()
        ' The save is posted back to the form with BeginInvoke, so Log_Save runs on the UI thread,
        ' where dt_Log is also changed.
        Task.Run(Sub()
                     Me.BeginInvoke(Sub()
                                        Log_Save()
                                    End Sub)
                 End Sub)
    End Sub
    ''' <summary>
    ''' Clears the grid selection and moves the current cell to the first cell of the last row,
    ''' which scrolls the grid to the newest entry; an empty grid is left with no current cell.
    ''' </summary>
    Public Sub SetSelectLast()
        With DataGridView_Logs
            .ClearSelection()
            .CurrentCell = Nothing
            If .Rows.Count > 0 Then .CurrentCell = .Rows(.Rows.Count - 1).Cells(0) '設定指標
        End With
    End Sub
    ''' <summary>
    ''' On the first call of a new day, writes the whole dt_Log to a file named after the previous
    ''' day, then empties it and records the new day; any exception is swallowed.
    ''' </summary>
    Public Sub Log_Save_OverToday()
        Try


            If TodayDate = CDate(Now.ToString("yyyy/MM/dd")) Then Exit Sub
            Dim newRows() As DataRow = dt_Log.Select("日期='" + TodayDate.ToString("yyyy/MM/dd") + "'")
            If newRows.Length > 0 Then
                ' The file is written only when the table has rows dated TodayDate, so a day with
                ' no entries creates no empty file.
                dt_Log.WriteXml(Application.StartupPath + "/Log/" + Format(TodayDate, "yyyyMMdd")) '備份過去資料，存檔(最小單位)
            End If
            dt_Log.Clear() '清空資料
            DateTimePicker_Log.Value = Now()
            TodayDate = CDate(Now.ToString("yyyy/MM/dd")) '設定新的一天
            SetDelOPNoQtyItem() '刪除0未平項目

        Catch ex As Exception

        End Try


    End Sub
    Public Sub Log_Save() 'DT
        Try
            ' Today's file is rewritten in full on each save, but only when dt_Log holds rows
            ' dated today.
            Dim newRows() As DataRow = dt_Log.Select("日期='" + Now.ToString("yyyy/MM/dd") + "'")
            If newRows.Length > 0 Then dt_Log.WriteXml(Application.StartupPath + "/Log/" + Now.ToString("yyyyMMdd")) '存檔確認
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A date other than today shows that day's file through dt_Log2; choosing today rebinds the
    ''' grid to the live table.
    ''' </summary>
    Private Sub DateTimePicker_Log_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker_Log.ValueChanged
        If Not ShownStatus Then Exit Sub '為登入完成顯示TClient後才執行
        If DateTimePicker_Log.Value.ToString("yyyyMMdd") <> Now.ToString("yyyyMMdd") Then
            SetSearchLog(DateTimePicker_Log.Value.ToString("yyyyMMdd"))
        Else
            SetLogNormal()
        End If
    End Sub
    ''' <summary>
    ''' If no file exists for sDate, the grid shows an empty dt_Log2 because the table is cleared
    ''' first; the filter already on BindingSource_Log_Filter stays in effect.
    ''' </summary>
    Public Sub SetSearchLog(sDate As String)
        dt_Log2.Clear()
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Log/" + sDate) = True Then
            dt_Log2.ReadXml(Application.StartupPath + "/Log/" + sDate)
        End If
        BindingSource_Log_Filter.DataSource = dt_Log2
        DataGridView_Logs.DataSource = BindingSource_Log_Filter
    End Sub
    Public Sub SetLogNormal()
        DataGridView_Logs.DataSource = BindingSource_Log
    End Sub
    Private Sub Btn_LogUpload_Click_1(sender As Object, e As EventArgs) Handles Btn_LogUpload.Click
        CTActionCenter2.SetActionCenter("日誌上傳", "", "")
    End Sub

    ''' <summary>
    ''' Double-clicking the message column of a 【註冊】 row opens CTAddClient with name, mail and phone
    ''' taken from the message; any failure, such as a message with no "，", is swallowed.
    ''' </summary>
    Private Sub DataGridView_Logs_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Logs.CellContentDoubleClick
        Try

            With DataGridView_Logs
                Select Case e.ColumnIndex
                    Case 3
                        Dim cValue = .Rows(e.RowIndex).Cells(2).Value
                        Select Case cValue
                            Case "【註冊】"
                                SetSelectPage("Btn_Client")
                                SetDelSelect()
                                Btn_Client.Checked = True
                                ' The message text after the first full-width comma "，" is split
                                ' on ASCII commas. Example: "X，N,M,P" gives N, M and P for name,
                                ' mail and phone.
                                Dim newvalues() As String = .Rows(e.RowIndex).Cells(3).Value.ToString.Split("，")(1).Split(",")
                                With CTAddClient
                                    .SetObjectINI()
                                    .SetDateObjectINI()
                                    .SetLocation()
                                    .Show()
                                    .TB_Name.Text = newvalues(0)
                                    .TB_Mail.Text = newvalues(1)
                                    .TB_Phone.Text = newvalues(2)
                                End With
                        End Select
                End Select
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Empties the search box, resets its icon to the search icon and shows all categories again.
    ''' </summary>
    Public Sub ReSetLogSearch()
        TB_SerachStrategy.Text = ""
        TB_SerachStrategy.IconLeft = If(TB_SerachStrategy.Text <> "", My.Resources.close_circle_fill_black2, My.Resources.search_line)
        SetLogShowItem("全部")
    End Sub
#End Region
    ''' <summary>
    ''' Creates the two message tables, each keyed on "DateCode", loads them from the Log folder
    ''' when their files exist and passes them to the two message controls.
    ''' </summary>
    Public Sub SetCreatNoticeTable()
        Try

            dt_Messages = New DataTable("Message")
            With dt_Messages
                .Columns.Add("日期", System.Type.GetType("System.String"))
                .Columns.Add("時間", System.Type.GetType("System.String"))
                .Columns.Add("訊息", System.Type.GetType("System.String"))
                .Columns.Add("DateCode", System.Type.GetType("System.String"))
                .PrimaryKey = New DataColumn() {dt_Messages.Columns("DateCode")}
            End With
            dt_MessagesNotice = New DataTable("MessageNotice")
            With dt_MessagesNotice
                .Columns.Add("日期", System.Type.GetType("System.String"))
                .Columns.Add("時間", System.Type.GetType("System.String"))
                .Columns.Add("訊息", System.Type.GetType("System.String"))
                .Columns.Add("DateCode", System.Type.GetType("System.String"))
                .PrimaryKey = New DataColumn() {dt_MessagesNotice.Columns("DateCode")}
            End With
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Log/" + TextXML_Messages) = True Then
                dt_Messages.ReadXml(Application.StartupPath + "/Log/" + TextXML_Messages)
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Log/" + TextXML_MessagesNotice) = True Then
                dt_MessagesNotice.ReadXml(Application.StartupPath + "/Log/" + TextXML_MessagesNotice)
            End If
            CTMessages.SetNoticeDB(dt_Messages)
            CTMessagesNotice.SetNoticeDB(dt_MessagesNotice)
        Catch ex As Exception
            Log_Add("異常", "初始化訊息元件，" + ex.Message, True, True)
        End Try

    End Sub

End Class
