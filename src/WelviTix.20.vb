' Part of a form class that runs a client list grid and a per-group performance table. The client
' region keeps the select-all and filter button images, their tooltips and a counter label in step
' with how many dt_Client rows have 選取 set, and sorts that table's default view when a column
' button is clicked. The performance region builds dt_Profit keyed by 群組, loads it from an XML
' file under DB, and drops groups that dt_Group no longer holds. It then adds up 原績效, 新績效, 名次績效
' and 代扣 for each group as signals and positions arrive. On the first SetSaveReport call of each
' day it appends every group's figures to that group's report file under Report, using
' dt_MyReport's schema, and then zeroes the day's figures.
Imports System.IO
Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

#Region "績效計算表"
    ''' <summary>
    ''' Date of the last report save. It starts as the default Date, so the first SetSaveReport call
    ''' after start writes a report row for every group.
    ''' </summary>
    Dim TodayDateByPF As Date
#End Region

#Region "戰情室"
#Region "客戶清單"
    ''' <summary>
    ''' One direction flag shared by every sortable column. Each sort flips it, so the next sort
    ''' runs the other way even if a different column is clicked.
    ''' </summary>
    Dim ClinetSortType As Boolean
    ''' <summary>
    ''' The cases are tested in order. A count of 0 is caught first, even when the grid is empty. A
    ''' count equal to the grid's row count shows the filled checkbox. Any other count falls to the
    ''' partial (indeterminate) case.
    ''' </summary>
    Public Sub SetSelectField_Client()
        Dim selectQty As Int16 = GetSelectCount_Client()

        Select Case selectQty
            Case 0
                Btn_Client_SelectAll.Image = My.Resources.checkbox_blank_line
                Btn_Client_Filter.Image = My.Resources.filter_3_line
                SetBtnHideShow_Client(0)
                Lab_Client_SelectQty.Text = "選取"
                Btn_Client_ReCheckConnect.Visible = 0
            Case DataGridView_Client.Rows.Count
                Btn_Client_SelectAll.Image = My.Resources.checkbox_fill
                Btn_Client_Filter.Image = My.Resources.delete_bin_line
                SetBtnHideShow_Client(1)
                Lab_Client_SelectQty.Text = "選取" & selectQty & "個項目"
                Btn_Client_ReCheckConnect.Visible = 1
            ' The comma-separated tests are ORed, so any positive count not matched above lands
            ' here.
            Case Is > 0, Is < DataGridView_Client.Rows.Count
                Btn_Client_SelectAll.Image = My.Resources.checkbox_indeterminate_fill
                Btn_Client_Filter.Image = My.Resources.delete_bin_line
                SetBtnHideShow_Client(1)
                Lab_Client_SelectQty.Text = "選取" & selectQty & "個項目"
                Btn_Client_ReCheckConnect.Visible = 1
        End Select
    End Sub
    ''' <summary>
    ''' The expression sums 選取 over the rows where 選取=1, so the sum equals the number of selected
    ''' rows. With no such rows, Compute gives DBNull, whose text is empty, so 0 is returned. A
    ''' result above 32767 does not fit the Int16 return type, and the conversion throws.
    ''' </summary>
    Public Function GetSelectCount_Client() As Int16
        Dim _val = dt_Client.Compute("Sum(選取)", "選取=1")
        If _val.ToString = "" Then
            Return 0
        End If
        Return Int(_val)
    End Function
    Public Sub SetBtnHideShow_Client(ByVal switch As Boolean)
        Select Case switch
            Case 1
                ' Each tooltip is set only when it differs from the current one, so repeated calls
                ' don't reassign it.
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Client_Filter) = "刪除" Then Guna2HtmlToolTip1.SetToolTip(Btn_Client_Filter, "刪除")
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Client_SelectAll) = "全部取消" Then Guna2HtmlToolTip1.SetToolTip(Btn_Client_SelectAll, "全部取消")
            Case 0
                ' Clearing the grid's highlight here keeps the row highlight from outliving an
                ' empty selection.
                DataGridView_Client.ClearSelection()
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Client_Filter) = "排序" Then Guna2HtmlToolTip1.SetToolTip(Btn_Client_Filter, "排序")
                If Not Guna2HtmlToolTip1.GetToolTip(Btn_Client_SelectAll) = "全部選取" Then Guna2HtmlToolTip1.SetToolTip(Btn_Client_SelectAll, "全部選取")
        End Select
    End Sub
    ''' <summary>
    ''' Finds the row by dt_Client's primary key. An unknown LicenseCode changes nothing, and an
    ''' unrecognised action leaves the row unchanged apart from the EndEdit call. Selecting or
    ''' cancelling also swaps the checkbox picture stored in 選取Img, converted to a byte array.
    ''' Exceptions are logged rather than raised.
    ''' </summary>
    Public Sub SetCRUD_Client(ByVal action As String, ByVal LicenseCode As String)
        Try
            Dim ImgConvert As New ImageConverter
            Dim DR As DataRow = dt_Client.Rows.Find(LicenseCode)
            If Not DR Is Nothing Then
                Select Case action
                    Case "選取"
                        DR("選取") = 1
                        DR("選取Img") = ImgConvert.ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                    Case "取消"
                        DR("選取") = 0
                        DR("選取Img") = ImgConvert.ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                    Case "刪除"
                        DR.Delete()
                End Select
                DR.EndEdit()
            End If
        Catch ex As Exception
            Log_Add("異常", "訂閱CRUD程序，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves all ten header buttons. It maps the clicked button to a column name and
    ''' sorts by it.
    ''' </summary>
    Private Sub Btn_Client_Name_Click(sender As Object, e As EventArgs) Handles Btn_Client_Account.Click, Btn_Client_ConnectStatus.Click, Btn_Client_Status.Click, Btn_Client_Duedays.Click, Btn_Client_StopDay.Click, Btn_Client_StartDay.Click, Btn_Client_Sub.Click, Btn_Client_Mail.Click, Btn_Client_Phone.Click, Btn_Client_Name.Click
        Dim obj = CType(sender, Guna.UI2.WinForms.Guna2Button)
        SetSort_Client(GetBtnName(obj.Name, obj.Text))
    End Sub
    ''' <summary>
    ''' Names not listed fall back to the button's own text.
    ''' </summary>
    Public Function GetBtnName(ByVal name As String, ByVal text As String) As String
        Select Case name
            Case "Btn_Client_Account"
                Return "帳號"
            Case "Btn_Client_Name"
                Return "姓名"
            Case "Btn_Client_Phone"
                Return "電話"
            Case "Btn_Client_Mail"
                Return "信箱"
            Case "Btn_Client_Sub"
                Return "訂閱方案"
            Case "Btn_Client_StartDay"
                Return "開通日"
            Case "Btn_Client_StopDay"
                Return "到期日"
            Case "Btn_Client_Duedays"
                Return "剩餘天數"
            Case "Btn_Client_Status"
                Return "會期狀態"
            Case "Btn_Client_ConnectStatus"
                Return "連線狀態"
            Case Else
                Return text
        End Select
    End Function
    ''' <summary>
    ''' 策略 and 反向 always sort ascending and leave the direction flag alone. Every other column
    ''' alternates. For example, with the flag False, clicking 姓名 gives "姓名 ASC" and sets the flag
    ''' True, and clicking 電話 next gives "電話 DESC".
    ''' </summary>
    Public Sub SetSort_Client(ByVal SortName As String)
        Select Case SortName
            Case "策略", "反向"
                dt_Client.DefaultView.Sort = SortName & " ASC"
            Case Else
                dt_Client.DefaultView.Sort = SortName & " " & If(ClinetSortType, "DESC", "ASC")
                ClinetSortType = Not ClinetSortType
        End Select

    End Sub
#End Region
#Region "績效計算表"
    ''' <summary>
    ''' The primary key on 群組 is what lets the update methods below find a group's row with
    ''' Rows.Find. A saved file, when present, is read into this schema, and stale groups are then
    ''' pruned.
    ''' </summary>
    Public Sub SetCreatProfitTable()
        Try
            dt_Profit = New DataTable("Profit")
            With dt_Profit
                .Columns.Add("群組", Type.GetType("System.String"))
                .Columns.Add("原績效", Type.GetType("System.Decimal"))
                .Columns.Add("新績效", Type.GetType("System.Decimal"))
                .Columns.Add("新績效_部位", Type.GetType("System.Decimal"))
                .Columns.Add("新績效_損益", Type.GetType("System.Decimal"))
                .Columns.Add("名次績效", Type.GetType("System.Decimal"))
                .Columns.Add("代扣", Type.GetType("System.Decimal"))
                .Columns.Add("日期", Type.GetType("System.DateTime"))
                .PrimaryKey = {.Columns.Item("群組")}
            End With

            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/DB/" & TextXML_Profit) Then
                dt_Profit.ReadXml(Application.StartupPath + "/DB/" & TextXML_Profit)
            End If

            CheckProfitList()
        Catch ex As Exception
            Log_Add("異常", "初始化績效報告清單元件，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' A profit row is deleted when its 群組 is not found by primary key in dt_Group.
    ''' </summary>
    Public Sub CheckProfitList()
        Dim DRS As DataRow() = dt_Profit.Select
        For i = DRS.Count - 1 To 0 Step -1
            Dim DR = dt_Group.Rows.Find(DRS(i).Item("群組"))
            If DR Is Nothing Then
                DRS(i).Delete()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only a schema with no rows. It is cloned as the template for each group's report file in
    ''' SetINIReport and SetStreamWriter2.
    ''' </summary>
    Public Sub SetCreatMyReportTable()
        Try
            dt_MyReport = New DataTable("MyReport")
            With dt_MyReport
                .Columns.Add("序", Type.GetType("System.Int32"))
                .Columns.Add("日期", Type.GetType("System.DateTime"))
                .Columns.Add("群組", Type.GetType("System.String"))
                .Columns.Add("原績效", Type.GetType("System.Decimal"))
                .Columns.Add("上架績效", Type.GetType("System.Decimal"))
                .Columns.Add("名次績效", Type.GetType("System.Decimal"))
            End With
        Catch ex As Exception
            Log_Add("異常", "初始化績效報儲存用元件，" & ex.Message, 1, 1)
        End Try
    End Sub
    Public Function GetMyreport() As DataTable
        Return dt_MyReport
    End Function
    ''' <summary>The filter for a group's member rows: the group's name quoted as a column and as a value.</summary>
    Public Function GetGroupFilter(GroupName As String) As String
        ' Backslash and ] are escaped inside the bracketed column name, and single quotes are
        ' doubled in the literal. For example, O'K]y becomes [O'K\]y]='O''K]y'.
        Return "[" & GroupName.Replace("\", "\\").Replace("]", "\]") & "]='" & GroupName.Replace("'", "''") & "'"
    End Function
    ''' <summary>
    ''' For each group in dt_Group, _dataTable is checked for a row whose group-named column equals
    ''' the group and whose 策略 equals strategyName. Each group with a match gets PF added to 原績效 and
    ''' reduce added to 代扣, or a new row seeded with them. For example, a strategy present in two
    ''' groups with PF 100 raises both groups' 原績效 by 100.
    ''' </summary>
    Public Sub SetUpdateSignalPF(ByVal strategyName As String, ByVal PF As Decimal, ByVal reduce As Decimal)
        Try
            Dim DRS_Group As DataRow() = dt_Group.Select
            For i = 0 To DRS_Group.Count - 1
                Dim DR_StrategyPool As DataRow() = _dataTable.Select(GetGroupFilter(DRS_Group(i).Item("群組")) & " and 策略='" & Replace(strategyName, "'", "''") & "'")
                If DR_StrategyPool.Count > 0 Then
                    Dim IsNew = dt_Profit.Rows.Find(DRS_Group(i).Item("群組")) Is Nothing
                    Dim DR_Profit As DataRow = If(IsNew, dt_Profit.NewRow(), dt_Profit.Rows.Find(DRS_Group(i).Item("群組")))
                    Select Case IsNew
                        Case 0
                            With DR_Profit
                                .Item("原績效") += PF
                                .Item("代扣") += reduce
                                .EndEdit()
                            End With
                        Case 1
                            With DR_Profit
                                .Item("群組") = DRS_Group(i).Item("群組")
                                .Item("原績效") = PF
                                .Item("新績效") = 0
                                .Item("新績效_部位") = 0
                                .Item("新績效_損益") = 0
                                .Item("代扣") = reduce
                                .Item("日期") = Now.ToString("yyyy/MM/dd")
                            End With
                            dt_Profit.Rows.Add(DR_Profit)
                    End Select
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "原績效更新程序，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps each group's last position (新績效_部位) and its P&amp;L (新績效_損益). When the position
    ''' shrinks toward zero or flips sign, the stored P&amp;L minus the new pf is added to 新績效, and
    ''' the new position and pf are then stored. For example, stored 3 and 50 with newQty 1 and pf
    ''' 20 adds 30. A grown or unchanged position adds nothing.
    ''' </summary>
    Public Sub SetSumGroupProfit_OnTable(ByVal FroupName As String, ByVal newQty As Int16, ByVal pf As Decimal)
        Dim GoStep As Boolean = False
        Dim DR_Profit As DataRow = dt_Profit.Rows.Find(FroupName)
        Select Case DR_Profit Is Nothing
            Case 1
                Dim DR As DataRow = dt_Profit.NewRow
                DR("群組") = FroupName
                DR("原績效") = 0
                DR("新績效") = 0
                DR("新績效_部位") = newQty
                DR("新績效_損益") = pf
                DR("代扣") = 0
                DR("日期") = Now.ToString("yyyy/MM/dd")
                dt_Profit.Rows.Add(DR)
            Case 0
                ' Rows created by the other update methods leave these fields blank. Zero-filling
                ' them lets the numeric comparisons below work.
                If DR_Profit("新績效_部位").ToString = "" Then DR_Profit("新績效_部位") = 0
                If DR_Profit("新績效_損益").ToString = "" Then DR_Profit("新績效_損益") = 0
                If DR_Profit("新績效_部位") > 0 And newQty >= 0 And newQty < DR_Profit("新績效_部位") Then GoStep = True
                If DR_Profit("新績效_部位") < 0 And newQty <= 0 And newQty > DR_Profit("新績效_部位") Then GoStep = True
                ' A sign flip (long to short, or short to long) also counts as a reduction.
                If (DR_Profit("新績效_部位") > 0 And newQty < 0) Or (newQty > 0 And DR_Profit("新績效_部位") < 0) Then GoStep = True
                If GoStep Then SetUpdateGroupPF_OnTable(FroupName, DR_Profit("新績效_損益") - pf)
                DR_Profit("新績效_部位") = newQty
                DR_Profit("新績效_損益") = pf
        End Select
    End Sub
    ''' <summary>
    ''' Adds PF to a group's 新績效, creating the row if it is absent. A new row leaves 新績效_部位 and
    ''' 新績效_損益 blank for SetSumGroupProfit_OnTable to fill.
    ''' </summary>
    Public Sub SetUpdateGroupPF_OnTable(ByVal GroupName As String, ByVal PF As Decimal)
        Try
            Dim IsNew = dt_Profit.Rows.Find(GroupName) Is Nothing
            Dim DR_Profit As DataRow = If(IsNew, dt_Profit.NewRow(), dt_Profit.Rows.Find(GroupName))
            Select Case IsNew
                Case 0
                    With DR_Profit
                        .Item("新績效") += PF
                        .EndEdit()
                    End With
                Case 1
                    With DR_Profit
                        .Item("群組") = GroupName
                        .Item("原績效") = 0
                        .Item("新績效") = PF
                        .Item("代扣") = 0
                        .Item("日期") = Now.ToString("yyyy/MM/dd")
                    End With
                    dt_Profit.Rows.Add(DR_Profit)
            End Select
        Catch ex As Exception
            Log_Add("異常", "上架績效更新程序，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same shrink and flip tests as SetSumGroupProfit_OnTable, but on the caller's
    ''' oldQty. Opening from zero also triggers, for example oldQty 0 and newQty 2. RankingGoUpdate
    ''' forces the update. The whole pf, not a difference, goes to 名次績效.
    ''' </summary>
    Public Sub SetSumGroupProfit_Sort(ByVal FroupName As String, ByVal oldQty As Int16, ByVal newQty As Int16, ByVal pf As Decimal, ByVal RankingGoUpdate As Boolean)
        Dim GoStep As Boolean = False
        If oldQty = 0 And newQty <> 0 Then GoStep = True
        If oldQty > 0 And newQty >= 0 And newQty < oldQty Then GoStep = True
        If oldQty < 0 And newQty <= 0 And newQty > oldQty Then GoStep = True
        If (oldQty > 0 And newQty < 0) Or (newQty > 0 And oldQty < 0) Then GoStep = True
        If GoStep Or RankingGoUpdate Then SetUpdateGroupPF_Sort(FroupName, pf)
    End Sub
    Public Sub SetUpdateGroupPF_Sort(ByVal GroupName As String, ByVal PF As Decimal)
        Try
            Dim IsNew = dt_Profit.Rows.Find(GroupName) Is Nothing
            Dim DR_Profit As DataRow = If(IsNew, dt_Profit.NewRow(), dt_Profit.Rows.Find(GroupName))
            Select Case IsNew
                Case 0
                    ' A blank 名次績效 is set to 0 first so the addition below has a number to add to.
                    If DR_Profit("名次績效").ToString() = "" Then DR_Profit("名次績效") = 0
                    With DR_Profit
                        .Item("名次績效") += PF
                        .EndEdit()
                    End With
                Case 1
                    With DR_Profit
                        .Item("群組") = GroupName
                        .Item("原績效") = 0
                        .Item("新績效") = 0
                        .Item("名次績效") = PF
                        .Item("代扣") = 0
                        .Item("日期") = Now.ToString("yyyy/MM/dd")
                    End With
                    dt_Profit.Rows.Add(DR_Profit)

            End Select
        Catch ex As Exception
            Log_Add("異常", "新績效更新程序，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' Each profit group's report is read from its file under Report, or taken from
    ''' GetOldReportData when the file is absent. A 累計績效 column is then filled as a running total of
    ''' 原績效.
    ''' </summary>
    Public Sub SetINIReport()
        Dim DRS As DataRow() = dt_Profit.Select
        For i = 0 To DRS.Count - 1
            Dim dt As New DataTable(DRS(i).Item("群組"))
            dt = dt_MyReport.Clone
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Report/" & DRS(i).Item("群組")) Then
                dt.ReadXml(Application.StartupPath + "/Report/" & DRS(i).Item("群組"))
            Else
                dt = GetOldReportData(dt, DRS(i).Item("群組"))
            End If

            If Not dt.Columns.Contains("累計績效") Then dt.Columns.Add("累計績效", Type.GetType("System.Decimal"))
            Dim Report = dt.Select
            For j = 0 To Report.Count - 1
                If j = 0 Then
                    ' The first row starts the total. For example, 原績效 10, -4 and 6 give 10, 6 and
                    ' 12.
                    Report(j).Item("累計績效") = Val(Report(j).Item("原績效"))
                Else
                    ' Each 累計績效 adds this row's 原績效 to the previous row's 累計績效.
                    Report(j).Item("累計績效") = Val(Report(j - 1).Item("累計績效")) + Val(Report(j).Item("原績效"))
                End If
            Next
        Next
    End Sub
    Public Sub SetSaveReport()
        Try
            ' Formatting and re-parsing drops the time of day, so the comparison below changes
            ' once per calendar day.
            Dim today = CDate(Now.ToString("yyyy/MM/dd"))
            If TodayDateByPF <> today Then
                TodayDateByPF = today
                Dim DRS_ProfitList As DataRow() = dt_Profit.Select
                For i = 0 To DRS_ProfitList.Count - 1
                    SetStreamWriter2(DRS_ProfitList(i))
                    ' Only the daily figures are zeroed. 新績效_部位 and 新績效_損益 are kept, so open
                    ' positions carry into the next day.
                    DRS_ProfitList(i).Item("原績效") = 0
                    DRS_ProfitList(i).Item("新績效") = 0
                    DRS_ProfitList(i).Item("名次績效") = 0
                    DRS_ProfitList(i).Item("代扣") = 0
                    DRS_ProfitList(i).Item("日期") = today
                Next
            End If

        Catch ex As Exception
            Log_Add("異常", ex.Message, 0, 0)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one line in UTF-8 to Report\&lt;group&gt;.txt, creating the file if it does not
    ''' exist.
    ''' </summary>
    Public Sub SetStreamWriter(ByVal groupName As String, ByVal str As String)
        Try
            Dim filePath As String = Application.StartupPath + "\Report\" + groupName & ".txt"
            Dim sw As New System.IO.StreamWriter(filePath, True, System.Text.Encoding.UTF8)
            sw.WriteLine(str)
            sw.Close()
        Catch ex As Exception
            Log_Add("異常", "紀錄績效報告程序，" & ex.Message, 1, 1)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the group's report file (no extension), or takes its data from GetOldReportData. It
    ''' then appends one row built from the profit row and rewrites the whole file. 新績效 is stored as
    ''' 上架績效.
    ''' </summary>
    Public Sub SetStreamWriter2(ByVal DR As DataRow)
        Try
            Dim dt As New DataTable(DR("群組"))
            dt = dt_MyReport.Clone
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/Report/" & DR("群組")) Then
                dt.ReadXml(Application.StartupPath + "/Report/" & DR("群組"))
            Else
                dt = GetOldReportData(dt, DR("群組"))
            End If

            Dim nDR As DataRow = dt.NewRow
            ' 序 numbers rows from 1. A file that already holds 4 rows gets 5.
            nDR("序") = dt.Select.Count + 1
            nDR("日期") = Format(DR("日期"), "yyyy/MM/dd")
            nDR("群組") = DR("群組")
            nDR("原績效") = DR("原績效")
            nDR("上架績效") = DR("新績效")
            nDR("名次績效") = GetNullChange(DR("名次績效").ToString)
            dt.Rows.Add(nDR)
            dt.WriteXml(Application.StartupPath + "/Report/" & DR("群組"))
        Catch ex As Exception
            Log_Add("異常", "紀錄績效報告程序2，" & ex.Message, 1, 1)
        End Try
    End Sub

#End Region

#End Region

End Class
