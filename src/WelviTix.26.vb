Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DLL is bound by this fixed absolute path. P/Invoke loads it on the first call, so a
    ''' missing file fails there rather than at startup. The IntPtr result has to be turned into a
    ''' string by the caller.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", EntryPoint:="GV_GetNamedString")>
    Public Shared Function GetNamedString(ByVal sStringVarName As String, ByVal sErrorCode As String) As IntPtr
    End Function

    ''' <summary>Windows才會呼叫(ClearMemory)，釋放工作集</summary>
    <System.Runtime.InteropServices.DllImport("kernel32.dll")>
    Public Shared Function SetProcessWorkingSetSize(ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As IntPtr, ByVal dwMaximumWorkingSetSize As IntPtr) As Boolean
    End Function

#Region "數值轉換"

    ''' <summary> 空白或DBNull轉為數值0，其他原值傳回 </summary>
    Public Function GetNullChange(ByVal value As Object) As Object
        ' Nothing is checked before ToString so it cannot throw. Whitespace such as " " is not
        ' empty and is returned unchanged.
        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString = "" Then Return 0
        Return value
    End Function

    ''' <summary> 群組部位對Max的百分比(-100~100)，Max為0或空白時為0 </summary>
    Public Function GetRatio(ByVal Max As Object, ByVal Qty As Object) As Double
        Dim dMax As Double = Convert.ToDouble(GetNullChange(Max))
        If dMax = 0 Then Return 0
        Return Math.Max(-100, Math.Min(100, Convert.ToDouble(GetNullChange(Qty)) / dMax * 100))
    End Function

    ''' <summary> 獲利% : 損益佔淨利的比例(0~100)，淨利或損益不大於0時為0 </summary>
    Public Function GetProgressBar_PF(ByVal PF As Double, ByVal NetProfit As Double) As Integer
        ' Example: PF 30 and NetProfit 120 give 25. PF 150 gives 125, which is capped at 100. CInt
        ' rounds halves to even, so 12.5 becomes 12.
        If PF <= 0 Or NetProfit <= 0 Then Return 0
        Return CInt(Math.Min(100, PF / NetProfit * 100))
    End Function

    ''' <summary> 回檔% : 回檔值依群組數平均(0~100)，群組數0時為0 </summary>
    Public Function GetProgressBar_DD(ByVal DD As Double, ByVal GroupCount As Short) As Integer
        ' Example: DD -250 over 3 groups gives 83.33, shown as 83. The sign of DD is ignored.
        If GroupCount <= 0 Then Return 0
        Return CInt(Math.Min(100, Math.Abs(DD) / GroupCount))
    End Function

#End Region

#Region "交易時段"

    ''' <summary>
    ''' 目前時間是否在任一開啟的交易時段內。時段格式 HH:mm~HH:mm，含起訖分鐘，起大於訖為跨午夜，起訖相同為24小時；
    ''' 冬令時段開啟時各時段延後1小時。
    ''' </summary>
    Public Function GetRunTime(ByVal Switch1 As Object, ByVal Switch2 As Object, ByVal Switch3 As Object, ByVal Time1 As Object, ByVal Time2 As Object, ByVal Time3 As Object, ByVal Winter As Boolean) As Boolean
        Dim Switchs() As Object = {Switch1, Switch2, Switch3}
        Dim Times() As Object = {Time1, Time2, Time3}
        ' Minute of the day, e.g. 14:05 is 845. Seconds are dropped, which is why the end minute
        ' counts as inside the session.
        Dim NowMinute As Integer = Now.Hour * 60 + Now.Minute
        For i = 0 To 2
            Dim Span() As Integer = GetSessionSpan(Switchs(i), Times(i))
            If Span Is Nothing Then Continue For
            ' The winter shift wraps past midnight: 23:30 is 1410, plus 60 is 1470, and Mod 1440
            ' gives 30 (00:30).
            Dim sStart As Integer = (Span(0) + If(Winter, 60, 0)) Mod 1440
            Dim sEnd As Integer = (Span(1) + If(Winter, 60, 0)) Mod 1440
            If sStart = sEnd Then Return True
            ' Both ends are inclusive. For 08:45~13:45 (525 to 825), 13:45 itself is still inside.
            If sStart < sEnd And NowMinute >= sStart And NowMinute <= sEnd Then Return True
            ' Overnight case: 15:00~05:00 gives 900 > 300, so any minute from 900 on or up to 300
            ' is inside.
            If sStart > sEnd And (NowMinute >= sStart Or NowMinute <= sEnd) Then Return True
        Next
        Return False
    End Function

    ''' <summary> 時段1是否為24小時交易(開啟，且起訖相同或涵蓋整天，如00:00~23:59) </summary>
    Public Function Get24Symb(ByVal Switch1 As Object, ByVal Time1 As Object) As Boolean
        Dim Span() As Integer = GetSessionSpan(Switch1, Time1)
        If Span Is Nothing Then Return False
        ' Winter time is not applied here. 00:00~23:59 gives (1439 - 0 + 1440) Mod 1440 = 1439,
        ' which counts as 24 hours; so does a wrapped 08:00~07:59, where (479 - 480 + 1440) Mod
        ' 1440 = 1439.
        Return Span(0) = Span(1) Or (Span(1) - Span(0) + 1440) Mod 1440 >= 1439
    End Function

    ''' <summary> 時段開啟且格式正確時傳回起訖分鐘，否則Nothing </summary>
    Private Function GetSessionSpan(ByVal Switch As Object, ByVal Time As Object) As Integer()
        Dim Times() As String = Time.ToString.Split("~")
        ' Switch is compared as text, so Boolean True and the string "True" both pass, while
        ' DBNull or "" do not. A time without exactly one ~ is rejected.
        If Switch.ToString <> "True" Or Times.Count <> 2 Then Return Nothing
        Try
            ' CDate reads HH:mm text, e.g. "8:45" gives 525. Unparsable text such as "25:00"
            ' returns Nothing, and that session is ignored.
            Return {CInt(CDate(Times(0)).TimeOfDay.TotalMinutes), CInt(CDate(Times(1)).TimeOfDay.TotalMinutes)}
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "群組計算"

    ''' <summary>
    ''' 重新計算群組資料 : 成員為_dataTable中群組欄位等於群組名稱的策略。排序開關開啟時由SetRanking排序(ResetSwitch強制重排)，
    ''' 取前「名次」筆；其中上架且未停用的策略計入部位、Max、損益、淨利、回檔與均價。之後更新群組卡片、監控清單與績效。
    ''' </summary>
    Public Sub UpdateGroupData(ByVal ResetSwitch As Boolean)
        Try
            Dim imgConver As New ImageConverter
            ' Captured before the loop and compared with TodayDateByPF after it. A difference
            ' means the profit day changed during the scan, which triggers SumShortPF.
            Dim PFDay As Date = TodayDateByPF
            SetSaveReport() '換日寫入績效報告
            ' DBNull or empty cells count as 0, and sums are taken in Decimal.
            Dim SumOf As Func(Of IEnumerable(Of DataRow), String, Decimal) = Function(Rows, sName) Rows.Sum(Function(r) Convert.ToDecimal(GetNullChange(r(sName))))
            ' 停用 "1" counts as not disabled; the 停用 count below takes "0" as disabled.
            Dim IsOnTable As Func(Of DataRow, Boolean) = Function(r) r("上下架").ToString = "1" And r("停用").ToString = "1"

            ' Select() returns an array, so rows removed inside the loop do not disturb the
            ' enumeration.
            For Each DR As DataRow In dt_Group.Select()
                Dim gName As String = DR("群組")
                Dim Members As DataRow() = _dataTable.Select(GetGroupFilter(gName))
                '群組沒有策略則移除
                If SetRemoveGroup(CShort(Members.Count), gName) Then Continue For
                ' Captured before this scan's writes. A row that was Unchanged is accepted again
                ' after EndEdit, so only edits from elsewhere leave it Modified.
                Dim RowUnchanged As Boolean = DR.RowState = DataRowState.Unchanged

                '交易時段
                If DR("冬令時段").ToString = "" Then DR("冬令時段") = False
                Dim TradStatus As Boolean = GetTradingTimeStatusNotify(DR, GetRunTime(DR("時段開關1"), DR("時段開關2"), DR("時段開關3"), DR("交易時段1"), DR("交易時段2"), DR("交易時段3"), DR("冬令時段")))
                CheckOpenTradTimeStatus(gName, TradStatus)
                ' The image is rebuilt only when the state flips or no image exists yet.
                If DR("交易時段狀態").ToString <> TradStatus.ToString Or IsDBNull(DR("交易時段Img")) Then
                    DR("交易時段狀態") = TradStatus
                    DR("交易時段Img") = imgConver.ConvertTo(If(TradStatus, My.Resources.tradON, My.Resources.tradOFF), Type.GetType("System.Byte[]"))
                End If

                '名次排序
                Dim Ranked As IEnumerable(Of DataRow) = Members
                Dim ReRank As Boolean = False
                ' "" becomes 0, which is False, and "True" converts to True, so a missing sort
                ' switch means no ranking.
                If Convert.ToBoolean(GetNullChange(DR("排序開關").ToString)) Then
                    If DR("名次時間戳記").ToString = "" Then DR("名次時間戳記") = Now.ToString("yyyy/MM/dd HH:mm:ss")
                    Dim GapTime As Short = Convert.ToInt16(GetNullChange(DR("名次更新間隔")))
                    ' And binds tighter than Or: ResetSwitch alone forces a re-rank, even outside
                    ' trading hours, while a timed re-rank also needs TradStatus.
                    ReRank = ResetSwitch Or GetTimeOutUpdate(DR("名次時間戳記"), GapTime) And TradStatus
                    ' Val(名次) sets how many ranked members are kept. For example 3 keeps the first
                    ' three, and an empty 名次 gives 0, so no strategy counts toward the position.
                    Ranked = SetRanking(ResetSwitch, True, gName, DR("排序項目"), DR("排序方式"), DR("名次時間戳記"), GapTime, TradStatus).Take(CInt(Val(DR("名次").ToString)))
                    ' The timestamp moves only when a re-rank was due, so the interval counts from
                    ' the last actual re-rank.
                    If ReRank Then DR("名次時間戳記") = Now.ToString("yyyy/MM/dd HH:mm:ss")
                End If
                Dim OnTable As DataRow() = Members.Where(IsOnTable).ToArray
                ' With sorting off, Ranked is all Members, so Traded equals OnTable.
                Dim Traded As DataRow() = Ranked.Where(IsOnTable).ToArray
                ' Only strategies with a nonzero 持倉 feed the average price below.
                Dim InPosition As DataRow() = Traded.Where(Function(r) Convert.ToDecimal(GetNullChange(r("持倉"))) <> 0).ToArray

                '數量
                SetGroupValue(DR, "策略", Members.Count)
                SetGroupValue(DR, "上架", OnTable.Count)
                SetGroupValue(DR, "下架", Members.Count(Function(r) r("上下架").ToString = "0" And r("停用").ToString = "1"))
                SetGroupValue(DR, "停用", Members.Count(Function(r) r("停用").ToString = "0"))
                SetGroupValue(DR, "反向", Members.Count(Function(r) r("反向").ToString = "-1" And r("停用").ToString = "1"))
                ' Quote and open price come from the first member in _dataTable order.
                SetGroupValue(DR, "報價", Members(0)("報價"))
                SetGroupValue(DR, "開盤價", Members(0)("開盤價"))

                '部位 = 口數 * 績效權重 * 損益權重 * 海龜權重(開關關閉為1)，限制在±Max
                Dim OldQty As Decimal = Convert.ToDecimal(GetNullChange(DR("口數")))
                Dim OldPF As Decimal = Convert.ToDecimal(GetNullChange(DR("損益")))
                Dim Qty As Decimal = SumOf(Traded, "持倉exp")
                Dim PF As Decimal = SumOf(Traded, "損益")
                Dim NetPF As Decimal = SumOf(Traded, "淨利")
                Dim DD As Decimal = SumOf(Traded, "回檔")
                Dim Max As Decimal = SumOf(Traded, "Maxexp")
                Dim Weight1 As Double = If(Convert.ToBoolean(GetNullChange(DR("績效開關").ToString)), Convert.ToDouble(GetNullChange(DR("績效權重"))), 1)
                Dim Weight2 As Double = If(Convert.ToBoolean(GetNullChange(DR("損益開關").ToString)), Convert.ToDouble(GetNullChange(DR("損益權重"))), 1)
                Dim Weight3 As Double = If(Convert.ToBoolean(GetNullChange(DR("海龜開關").ToString)), Convert.ToDouble(GetNullChange(DR("海龜權重"))), 1)
                SetGroupValue(DR, "Max", Max)
                SetGroupValue(DR, "口數", Qty)
                SetGroupValue(DR, "部位exp", GetTotallOrder(Max, Qty, Weight1, Weight2, Weight3))
                SetGroupValue(DR, "損益", PF)
                SetGroupValue(DR, "淨利", NetPF)
                SetGroupValue(DR, "回檔", DD)
                SetGroupValue(DR, "均價", GetAvgPrice(SumOf(InPosition, "均價"), CShort(InPosition.Count)))

                '獲利%、回檔%
                Dim PFValue As Integer = GetProgressBar_PF(PF, NetPF)
                If DR("獲利值").ToString <> PFValue.ToString Or IsDBNull(DR("獲利Img")) Then
                    DR("獲利值") = PFValue
                    ' The one shared progress bar is set and then rendered to a bitmap, so each
                    ' image is drawn right after its own value is set.
                    Guna2ProgressBar1.Value = PFValue
                    DR("獲利Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
                End If
                ' The pullback percentage uses |DD| against net profit. For example, DD -50 with
                ' NetPF 200 gives 25.
                Dim DDValue As Integer = GetProgressBar_PF(Math.Abs(DD), NetPF)
                If DR("回檔值").ToString <> DDValue.ToString Or IsDBNull(DR("回檔Img")) Then
                    DR("回檔值") = DDValue
                    Guna2ProgressBar1.Value = DDValue
                    DR("回檔Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
                End If

                '績效 : 上架績效依全部上架策略，名次績效依計入部位的策略
                SetSumGroupProfit_OnTable(gName, CShort(SumOf(OnTable, "持倉exp")), SumOf(OnTable, "損益"))
                ' The profit change is passed as previous minus current: OldPF 100 and PF 80 give
                ' 20.
                SetSumGroupProfit_Sort(gName, CShort(OldQty), CShort(Qty), OldPF - PF, ReRank)

                DR.EndEdit()
                ' EndEdit comes first, so AcceptChanges applies to the finished edit.
                If RowUnchanged Then DR.AcceptChanges()

                '群組卡片
                SetUpdateQty_04(gName, DR("部位exp").ToString, CInt(GetRatio(DR("Max"), DR("部位exp"))), DR("上架") & "/" & DR("策略"), DR("排序項目").ToString, DR("排序方式").ToString, DR("名次").ToString)
            Next

            '監控清單 : 新商品加入後重新計算
            For Each DR As DataRow In dt_Group.Select()
                ' Each product without a monitor row gets one before UpdateMonitorData runs.
                If dt_Monitor.Rows.Find(DR("商品")) Is Nothing Then CreatNew_Monitor(DR("商品"))
            Next
            UpdateMonitorData()

            '彙整績效 : 換日、強制更新或新群組
            If ResetSwitch Or PFDay <> TodayDateByPF Or dt_Group.Select("ShortPF IS NULL").Count > 0 Then SumShortPF()

        Catch ex As Exception
            Log_Add("異常", "群組資料更新程序，" & ex.Message, True, False)
        End Try
    End Sub

    ''' <summary> 值改變時才寫入，避免每次掃描都重繪 </summary>
    Private Sub SetGroupValue(ByVal DR As DataRow, ByVal sName As String, ByVal value As Object)
        ' Values are compared as text: Decimal 3 and a stored "3" match, so nothing is written.
        If DR(sName).ToString <> value.ToString Then DR(sName) = value
    End Sub

#End Region

#Region "設定頁、搜尋"

    ''' <summary> 設定頁 : 開關與評分星等依My.Settings顯示 </summary>
    Public Sub SetSetupIni()
        Try
            Switch_DLL.Checked = My.Settings.Setup_DLL_Switch
            Switch_OptionCopyTrading.Checked = My.Settings.Setup_OptionCopyTrading_Switch
            ' 掃描間隔1(0.01秒)~100(1秒)為5~1顆星，預設50(0.5秒)為3顆星
            RatingStar_ScanTime.Value = Math.Round(5 - 4 * (Math.Min(Math.Max(My.Settings.ScanTime_Value, 1), 100) - 1) / 99)
            ' 異常、連續訊號風控各2顆星
            RatingStar_Signal.Value = 1 + If(My.Settings.SignalControl_Switch_Abnormal, 2, 0) + If(My.Settings.SignalControl_Switch_Continuous, 2, 0)
        Catch ex As Exception
            Log_Add("異常", "初始化設定元件，" & ex.Message, True, True)
        End Try
    End Sub

    Private Sub Switch_DLL_CheckedChanged(sender As Object, e As EventArgs) Handles Switch_DLL.CheckedChanged, Switch_OptionCopyTrading.CheckedChanged
        ' Both switches share this handler, and the control's Name picks which setting is written.
        ' No Save is called here.
        Dim Switch As MaterialSkin.Controls.MaterialSwitch = sender
        Select Case Switch.Name
            Case "Switch_DLL" : My.Settings.Setup_DLL_Switch = Switch.Checked
            Case "Switch_OptionCopyTrading" : My.Settings.Setup_OptionCopyTrading_Switch = Switch.Checked
        End Select
        ' The switch caption follows its state, ON or OFF.
        Switch.Text = If(Switch.Checked, "ON", "OFF")
    End Sub

    ''' <summary>
    ''' 依Cmb_Search欄位與TB_SerachStrategy篩選目前頁面 : 策略清單、訂閱清單，日誌頁依LogItem類別；
    ''' PageChange(切換頁面)時日誌頁選到最後一筆。
    ''' </summary>
    Public Sub SetSearch(ByVal PageChange As Boolean)
        Try
            TB_SerachStrategy.IconLeft = If(TB_SerachStrategy.Text <> "", My.Resources.close_circle_fill_black2, My.Resources.search_line)
            Dim sField As String = Cmb_Search.Text
            ' Display names are mapped to column names. Any other choice is used as the column
            ' name itself.
            Select Case sField
                Case "狀態" : sField = "上下架"
                Case "Max" : sField = "Maxexp"
                Case "持倉" : sField = "持倉exp"
            End Select
            ' Example: field 持倉exp with text 5 gives convert(持倉exp, 'System.String') Like '%5%',
            ' after the text passes through EscapeLikeValue. Empty text gives an empty filter, so
            ' all rows show.
            Dim sFilter As String = If(TB_SerachStrategy.Text = "", "", String.Format("convert({0}, 'System.String') Like '%{1}%'", sField, EscapeLikeValue(TB_SerachStrategy.Text)))

            If Tab_Home.SelectedTab Is Page_ListST Then
                ' A field that is not a column of this table clears the filter instead of building
                ' an expression on a missing column.
                BindingSource1.Filter = If(_dataTable.Columns.Contains(sField), sFilter, "")
            ElseIf Tab_Home.SelectedTab Is Page_Client Then
                BindingSource_Client.Filter = If(dt_Client.Columns.Contains(sField), sFilter, "")
            ElseIf Tab_Home.SelectedTab Is Page_Logs Then
                ' An empty LogItem shows 全部.
                SetLogShowItem(If(LogItem = "", "全部", LogItem))
                If PageChange Then SetSelectLast()
            End If
        Catch ex As Exception
            Log_Add("異常", "搜尋程序，" & ex.Message, True, False)
        End Try
    End Sub

    Private Sub TB_SerachStrategy_TextChanged(sender As Object, e As EventArgs) Handles TB_SerachStrategy.TextChanged, Cmb_Search.SelectedIndexChanged
        ' Change events do nothing until ShownStatus is True.
        If Not ShownStatus Then Exit Sub
        SetSearch(False)
    End Sub

#End Region

End Class

''' <summary> 策略部位改變時，排入UI執行緒的異常/連續訊號檢查 </summary>
Public Class OrderUpdateContext
    ''' <summary>
    ''' Strategy and Row must both be set before either method is called. Each method passes the
    ''' row's 策略 value to the form.
    ''' </summary>
    Public Property Strategy As WelviTix
    Public Property Row As DataRow

    Public Sub SetAbnormalState()
        Strategy.SetAbnormal(Row("策略"))
    End Sub

    Public Sub SetContinuousState()
        Strategy.SetContinuous(Row("策略"))
    End Sub
End Class

''' <summary>
''' Matches the shape of SetAbnormalState and SetContinuousState, so either can be passed as a
''' ParameterlessAction.
''' </summary>
Public Delegate Sub ParameterlessAction()
