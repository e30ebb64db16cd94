' Keeps a per-symbol monitor table, dt_Monitor, in step with the group table, dt_Group, by
' aggregating each symbol's group rows into one monitor row. It renders profit and drawdown
' progress bars into image bytes, then refreshes the order charts. SetAddNew_Monitor builds or
' refreshes a single row, while UpdateMonitorData walks every monitor row and redraws charts and
' saves XML only when a chart-relevant value changed. Guna2ProgressBar1 is shared as a drawing
' surface, so its Value is set immediately before each Paneltobitmap snapshot. Tables are
' persisted as XML files under the DB folder beside the executable.
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.Security.Permissions
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports HZH_Controls
Imports HZH_Controls.Controls
Imports MaterialSkin
Imports MaterialSkin.Controls
Imports SuperSocket.ClientEngine
Imports SuperSocket.SocketBase.Logging
Imports WebSocket4Net


Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports LiveCharts
Imports LiveCharts.Wpf


Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one price control per monitored symbol, keyed "MoPn_" plus the symbol, which
    ''' SetDelByMonitorName removes by that key.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Price As FlowLayoutPanel

    ''' <summary>
    ''' Written to disk by SetSaveXml under the file name held in TextXML_Profit.
    ''' </summary>
    Friend dt_Profit As DataTable
    Private TextXML_Profit As String

    ''' <summary>
    ''' With AddStatus True a new row is built; with False the existing row is found by its key
    ''' gSymb. If dt_Group has no row for gSymb, or an edited symbol is absent from dt_Monitor, the
    ''' indexing below throws and the failure is only logged.
    ''' </summary>
    Public Sub SetAddNew_Monitor(AddStatus As Boolean, gSymb As String) '群組內異動，置入監控資料

        Try
            Dim n_Monitor As DataRow
            If AddStatus = True Then
                n_Monitor = dt_Monitor.NewRow
            Else
                n_Monitor = dt_Monitor.Rows.Find(gSymb)
            End If
            Dim imgConver As New ImageConverter

            '========讀取群組同商品所有資料彙總累計後轉入監控===============
            Dim mSelectRow As DataRow() = dt_Group.Select("商品='" & gSymb & "'")
            ' Quote and opening price come from the first matching group row only, while the
            ' counts below aggregate every group row of the symbol.
            n_Monitor("商品") = mSelectRow(0).Item("商品")
            n_Monitor("報價") = mSelectRow(0).Item("報價")
            n_Monitor("開盤價") = mSelectRow(0).Item("開盤價")

            ' Compute's Sum yields DBNull when nothing matches, so each result's text goes through
            ' GetNullChange before it is stored.
            n_Monitor("策略數") = GetNullChange(dt_Group.Compute("Sum(策略)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            ' The group count is a row count of the symbol's groups, not a sum of a column.
            n_Monitor("群組數") = Convert.ToInt32(dt_Group.Compute("Count(商品)", "商品='" & mSelectRow(0).Item("商品") & "'"))
            n_Monitor("最大口數") = GetNullChange(dt_Group.Compute("Sum(Max)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("總口數") = GetNullChange(dt_Group.Compute("Sum(口數)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("下單口數") = GetNullChange(dt_Group.Compute("Sum(部位exp)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("上架數") = GetNullChange(dt_Group.Compute("Sum(上架)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("下架數") = GetNullChange(dt_Group.Compute("Sum(下架)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("停用數") = GetNullChange(dt_Group.Compute("Sum(停用)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("反向數") = GetNullChange(dt_Group.Compute("Sum(反向)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            n_Monitor("總損益") = GetNullChange(dt_Group.Compute("Sum(損益)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)
            ' The profit bar value comes from summed 損益 and summed 淨利 via GetProgressBar_PF. The
            ' bar is set first so that Paneltobitmap captures it, and ImageConverter turns that
            ' image into a byte array for the row.
            Guna2ProgressBar1.Value = GetProgressBar_PF(Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(損益)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)), Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(淨利)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)))
            n_Monitor("獲利值") = Guna2ProgressBar1.Value
            n_Monitor("獲利Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))

            ' The drawdown bar divides by active groups, i.e. the group count just stored minus
            ' the disabled count; for example 5 groups with 2 disabled gives 3.
            Guna2ProgressBar1.Value = GetProgressBar_DD(Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(回檔)", "商品='" & mSelectRow(0).Item("商品") & "'").ToString)), Convert.ToInt16(GetNullChange(n_Monitor("群組數") - n_Monitor("停用數"))))
            n_Monitor("回檔值") = Guna2ProgressBar1.Value
            n_Monitor("回檔Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))

            ' A blank winter-session flag is written back into the group row as False, so this
            ' step also changes dt_Group before GetRunTime reads it.
            If mSelectRow(0).Item("冬令時段").ToString = "" Then
                mSelectRow(0).Item("冬令時段") = False
            End If

            Dim runStatus = GetRunTime(mSelectRow(0).Item("時段開關1"), mSelectRow(0).Item("時段開關2"), mSelectRow(0).Item("時段開關3"), mSelectRow(0).Item("交易時段1"), mSelectRow(0).Item("交易時段2"), mSelectRow(0).Item("交易時段3"), mSelectRow(0).Item("冬令時段"))
            n_Monitor("交易時段狀態") = runStatus
            ' The stored icon reflects whether GetRunTime reported the symbol as inside a trading
            ' session.
            n_Monitor("交易時段Img") = imgConver.ConvertTo(If(runStatus = True, My.Resources.tradON, My.Resources.tradOFF), Type.GetType("System.Byte[]"))

            If AddStatus = True Then '若是新增需寫入dataRow，若是修改DataRow不用再寫入，是dataRow是直通監控UI，所以只要改資料就行
                ' The sequence number is the current row count plus one, so with 3 rows the new
                ' row gets 4.
                n_Monitor("序號") = dt_Monitor.Select().Count() + 1
                dt_Monitor.Rows.Add(n_Monitor)
                ' Creates the price panel, passing the change ratio and change value of the quote
                ' against the opening price.
                SetCreateObject_Price(True, CStr(n_Monitor("商品")), n_Monitor("報價"), Convert.ToDouble(GetChangeRatio(n_Monitor("報價"), n_Monitor("開盤價"))), GetChangeValue(n_Monitor("報價"), n_Monitor("開盤價")))
                ' A new row is persisted immediately, whereas edits reach disk only through a
                ' later save.
                dt_Monitor.WriteXml(Application.StartupPath & "/DB/" & TextXML_Monitor)
            Else
                ' An edited row is committed in place and its Modified state cleared.
                n_Monitor.EndEdit()
                n_Monitor.AcceptChanges()
            End If

            SetUpdateMonitorCheart() '更新商品委託量圖表

        Catch ex As Exception
            ' Nothing is rethrown, and a new row that failed before Rows.Add is simply discarded.
            Log_Add("異常", "加入監控清單程序，" & ex.Message, True, True)
        End Try
    End Sub
    Public Sub UpdateMonitorData() '群組內異動後，重新計算監控資料，只開啟監控有的商品，資料庫的結果

        Dim nValue As String = ""
        ' Only changes in max lots, order lots or session state set this flag; quote, profit and
        ' drawdown changes do not trigger a chart redraw.
        Dim nChange As Boolean = False '不管是播出訊息還是數值改變，一起其中一個改變，則重新計算圖表
        Dim imgConver As New ImageConverter()
        Dim n_Monitor As DataRow
        ' Iterates over a snapshot array, so rows deleted inside the loop do not disturb the
        ' iteration.
        Dim mSelectRow As DataRow() = dt_Monitor.Select() '取出所有符合的群組商品
        For i As Integer = 0 To mSelectRow.Count() - 1
            n_Monitor = dt_Monitor.Rows.Find(mSelectRow(i).Item("商品"))
            Dim mSelectRow_Group As DataRow() = dt_Group.Select("商品='" & mSelectRow(i).Item("商品") & "'")
            ' A symbol with no group rows is skipped while other groups exist. SetRemoveMonitor
            ' drops it only when its count is zero, which on this path happens only once dt_Group
            ' is empty; otherwise processing continues with a non-empty group array.
            If mSelectRow_Group.Count() = 0 And dt_Group.Rows.Count > 0 Then
                Continue For
            Else
                '沒有此群組資料或是群組數沒有了
                If SetRemoveMonitor(CType(mSelectRow_Group.Count(), Short), CStr(mSelectRow(i).Item("商品"))) = True Then Continue For
            End If

            ' The filter joins the symbol and session clauses into one expression. Quote and
            ' opening price are refreshed only when at least one of the symbol's groups is flagged
            ' as trading.
            If dt_Group.Select("商品='" & mSelectRow(i).Item("商品") & "'" & "and 交易時段狀態='True'").Count() > 0 Then '只有此商品群組要交易時，才要更新委託數跟損益
                '先更新報價，再計算數量
                If n_Monitor("報價") <> mSelectRow_Group(0).Item("報價") Then
                    n_Monitor("報價") = mSelectRow_Group(0).Item("報價")
                    ' Pushes the new quote, ratio and change value to the symbol's price panel.
                    SetUpdatePrice(n_Monitor("商品"), n_Monitor("報價"), Convert.ToDouble(GetChangeRatio(n_Monitor("報價"), n_Monitor("開盤價"))), GetChangeValue(n_Monitor("報價"), n_Monitor("開盤價")))
                End If
                '委託列與損益列前端不需要呈現，故不需更新圖表，不用設定nChange
                If n_Monitor("開盤價") <> mSelectRow_Group(0).Item("開盤價") Then '開盤價開啟就不變
                    n_Monitor("開盤價") = mSelectRow_Group(0).Item("開盤價")
                End If
            End If

            ' Every aggregate is written only when it differs, so unchanged rows are not marked
            ' modified; the comparisons are late-bound between the row Object and the string.
            nValue = GetNullChange(dt_Group.Compute("Sum(策略)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("策略數") <> nValue Then n_Monitor("策略數") = nValue
            nValue = GetNullChange(CStr(dt_Group.Compute("Count(商品)", "商品='" & mSelectRow_Group(0).Item("商品") & "'")))
            If n_Monitor("群組數") <> nValue Then n_Monitor("群組數") = nValue
            nValue = GetNullChange(dt_Group.Compute("Sum(Max)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("最大口數") <> nValue Then
                n_Monitor("最大口數") = nValue
                nChange = True
            End If
            nValue = GetNullChange(dt_Group.Compute("Sum(口數)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("總口數") <> nValue Then n_Monitor("總口數") = nValue
            ' Order lots are held as Decimal so that the comparison below is numeric.
            Dim nOrderQty As Decimal = GetNullChange(dt_Group.Compute("Sum(部位exp)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("下單口數") <> nOrderQty Then
                n_Monitor("下單口數") = nOrderQty
                nChange = True
            End If
            nValue = GetNullChange(dt_Group.Compute("Sum(上架)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("上架數") <> nValue Then n_Monitor("上架數") = nValue
            nValue = GetNullChange(dt_Group.Compute("Sum(下架)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("下架數") <> nValue Then n_Monitor("下架數") = nValue
            nValue = GetNullChange(dt_Group.Compute("Sum(停用)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("停用數") <> nValue Then n_Monitor("停用數") = nValue
            nValue = GetNullChange(dt_Group.Compute("Sum(反向)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("反向數") <> nValue Then n_Monitor("反向數") = nValue

            nValue = GetNullChange(dt_Group.Compute("Sum(損益)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)
            If n_Monitor("總損益") <> nValue Then n_Monitor("總損益") = nValue

            nValue = GetProgressBar_PF(Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(損益)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)), Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(淨利)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)))
            ' A blank profit value is seeded with -1 so the comparison works and forces a first
            ' image to be generated.
            If n_Monitor("獲利值").ToString = "" Then n_Monitor("獲利值") = -1
            If n_Monitor("獲利值") <> nValue Then '獲利不一樣就產生獲利圖片，跟著要重畫
                n_Monitor("獲利值") = nValue
                Me.Guna2ProgressBar1.Value = nValue
                n_Monitor("獲利Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
            End If
            ' This path sums the 回檔值 column and divides by the full group count, without
            ' subtracting disabled groups.
            nValue = GetProgressBar_DD(Convert.ToDouble(GetNullChange(dt_Group.Compute("Sum(回檔值)", "商品='" & mSelectRow_Group(0).Item("商品") & "'").ToString)), CShort(mSelectRow_Group.Count()))
            If n_Monitor("回檔值") <> nValue Then '回檔不一樣就產生回檔圖片，跟著要重畫
                n_Monitor("回檔值") = nValue
                Me.Guna2ProgressBar1.Value = nValue
                n_Monitor("回檔Img") = imgConver.ConvertTo(Paneltobitmap(Guna2ProgressBar1), Type.GetType("System.Byte[]"))
            End If

            If mSelectRow_Group(0).Item("冬令時段").ToString = "" Then
                mSelectRow_Group(0).Item("冬令時段") = False
            End If
            Dim runStatus = GetRunTime(mSelectRow_Group(0).Item("時段開關1"), mSelectRow_Group(0).Item("時段開關2"), mSelectRow_Group(0).Item("時段開關3"), mSelectRow_Group(0).Item("交易時段1"), mSelectRow_Group(0).Item("交易時段2"), mSelectRow_Group(0).Item("交易時段3"), mSelectRow_Group(0).Item("冬令時段"))
            If n_Monitor("交易時段狀態") <> runStatus Then '交易時段
                n_Monitor("交易時段狀態") = runStatus
                n_Monitor("交易時段Img") = imgConver.ConvertTo(If(runStatus = True, My.Resources.tradON, My.Resources.tradOFF), Type.GetType("System.Byte[]"))
                nChange = True
            End If

            ' Only the row handled in the final iteration is committed, and not at all if that
            ' iteration hit Continue For.
            If i = mSelectRow.Count() - 1 Then '跑完後才更新狀態
                n_Monitor.EndEdit()
                n_Monitor.AcceptChanges()
            End If

        Next

        ' An empty monitor table also triggers a redraw and a save, so the charts reset after the
        ' last symbol leaves.
        If nChange Or dt_Monitor.Rows.Count() = 0 Then '資料表更新或是所有商品都離開，則更新賣買力道圖表及商品委託量圖表
            ReturnGroupSignal() '賣買力道圖表
            SetUpdateMonitorCheart() '商品委託量圖表
            SetSaveXml()
        End If


    End Sub
    ''' <summary>
    ''' On Error Resume Next lets a failed write skip straight to the next table's file.
    ''' </summary>
    Public Sub SetSaveXml()
        On Error Resume Next
        _dataTable.WriteXml(Application.StartupPath & "/DB/" & TextXML)
        dt_Group.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group)
        dt_Monitor.WriteXml(Application.StartupPath & "/DB/" & TextXML_Monitor)
        dt_Profit.WriteXml(Application.StartupPath & "/DB/" & TextXML_Profit)
    End Sub
    ''' <summary>
    ''' Returns True only when gCount is zero, after the symbol has been removed from monitoring;
    ''' otherwise it returns False.
    ''' </summary>
    Public Function SetRemoveMonitor(gCount As Short, gSymb As String)
        ' This parses as (gCount = 0) = False, so a non-zero count takes the empty branch and
        ' returns False.
        If gCount = 0 = False Then

        Else
            '群組完全沒有就直接從監控清單取消
            SetDelByMonitorName(gSymb)
            Return True
        End If
        Return False
    End Function

    Public Sub SetDelByMonitorName(gSymb As String)
        On Error Resume Next
        Dim mSelectRow As DataRow = dt_Monitor.Rows.Find(gSymb)
        ' A symbol that is not being monitored makes this a no-op.
        If mSelectRow Is Nothing Then Exit Sub
        ' After the row is deleted, its price panel is removed, the panel count is rechecked, the
        ' charts are redrawn and the table is saved.
        mSelectRow.Delete()
        mSelectRow.EndEdit()
        FlowLayoutPanel_Price.Controls.RemoveByKey("MoPn_" & gSymb)
        SetCheckPriceObjectCount()
        SetUpdateMonitorCheart() '更新商品委託量圖表
        dt_Monitor.WriteXml(Application.StartupPath & "/DB/" & TextXML_Monitor)
    End Sub
    Public Sub SetUpdateMonitorCheart() '產生新的資料列更新圖表

        '========準備更新圖表===============
        Dim mSelectRow As DataRow() = dt_Monitor.Select '取出所有符合的群組商品
        ' Arrays are sized to the row count; with zero rows the bounds 0 To -1 give empty arrays.
        Dim CheatSymb(0 To mSelectRow.Count() - 1) As String '暫存商品
        Dim CheatValue1(0 To mSelectRow.Count() - 1) As Decimal '暫存商品1
        Dim CheatValue2(0 To mSelectRow.Count() - 1) As String '暫存商品2
        ' The chart setting "訊號" maps to the order-lots column; any other setting gets "數"
        ' appended, so "上架" reads "上架數".
        Dim mConditon1 As String = If(My.Settings.Chart1_Condition = "訊號", "下單口數", My.Settings.Chart1_Condition & "數")
        Dim mConditon2 As String = If(My.Settings.Chart2_Condition = "訊號", "下單口數", My.Settings.Chart2_Condition & "數")
        For i = 0 To mSelectRow.Count - 1
            ' Deduplicates by symbol. A slot skipped here keeps Nothing and 0 yet is still passed
            ' to the charts.
            If Array.IndexOf(CheatSymb, mSelectRow(i).Item("商品")) < 0 Then
                CheatSymb(i) = mSelectRow(i).Item("商品")
                CheatValue1(i) = mSelectRow(i).Item(mConditon1)
                CheatValue2(i) = mSelectRow(i).Item(mConditon2)
            End If
        Next

        ' Any monitor row makes this true; with none, all three tab controls switch to their
        ' second tab.
        If CheatSymb.Count > 0 Then
            SetSymbOrderChart(CheatSymb, CheatValue1)
            SetSymbOrderPieChart(CheatSymb, CheatValue2)
        Else
            Me.TabControl_Chart1.SelectTab(1)
            Me.TabControl_Chart2.SelectTab(1)
            Me.TabControl_MonitorTable.SelectTab(1)
        End If

    End Sub

    ''' <summary>
    ''' Builds the same arrays but redraws only the chart numbered ChartNo; any value other than 1
    ''' or 2 draws nothing.
    ''' </summary>
    Public Sub SetUpdateChart(ChartNo As Int16) '產生新的資料列更新圖表

        '========準備更新圖表===============
        Dim mSelectRow As DataRow() = dt_Monitor.Select '取出所有符合的群組商品
        Dim CheatSymb(0 To mSelectRow.Count() - 1) As String '暫存商品
        Dim CheatValue1(0 To mSelectRow.Count() - 1) As Decimal '暫存商品1
        Dim CheatValue2(0 To mSelectRow.Count() - 1) As String '暫存商品2
        Dim mConditon1 As String = If(My.Settings.Chart1_Condition = "訊號", "下單口數", My.Settings.Chart1_Condition & "數")
        Dim mConditon2 As String = If(My.Settings.Chart2_Condition = "訊號", "下單口數", My.Settings.Chart2_Condition & "數")
        For i = 0 To mSelectRow.Count - 1
            If Array.IndexOf(CheatSymb, mSelectRow(i).Item("商品")) < 0 Then
                CheatSymb(i) = mSelectRow(i).Item("商品")
                CheatValue1(i) = mSelectRow(i).Item(mConditon1)
                CheatValue2(i) = mSelectRow(i).Item(mConditon2)
            End If
        Next

        Select Case ChartNo
            Case 1
                SetSymbOrderChart(CheatSymb, CheatValue1)
            Case 2
                SetSymbOrderPieChart(CheatSymb, CheatValue2)
        End Select

    End Sub

End Class
