' Keeps a strategy list in _dataTable, where each row's 選取 flag and image, its stop, reverse and
' weight settings, and its group binding are changed by looking the row up with Rows.Find on the
' strategy name. Single-row edits go through SetDateTableAction or SetDateTableCondition, and bulk
' callers then refresh the display with SetSelectField, Dt2Update and, after deletes or unbinds,
' UpdateGroupData. Deleting and unbinding are each driven by a BackgroundWorker. Its DoWork
' reports progress to CTActionCenter2's bar, and its RunWorkerCompleted handler runs the final
' table refresh and notifies CTActionCenter2. Unbinding passes its arguments through two form
' fields, which SetCancelStrategy fills before starting the worker.
Imports System.Text
Imports System.Threading

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents MaterialSwitch1 As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents BackgroundWorker_DelStrategy As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker_CancelStrategy As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' SetCancelStrategy fills these two fields and BackgroundWorker_CancelStrategy_DoWork reads
    ''' them, because RunWorkerAsync is started here without an argument.
    ''' </summary>
    Dim UnbindGroupName As String
    Dim UnbindStaring As String

    ''' <summary>
    ''' 設定全選(無dataview)
    ''' </summary>
    Public Sub SetSelect_All()
        Dim SelewelviTixData() As DataRow
        Dim rowscnt As Integer = 0
        ' Select returns an array of rows, so setting 選取 to 1 inside the loop does not change what
        ' is being iterated.
        SelewelviTixData = _dataTable.Select("選取='0'")
        rowscnt = SelewelviTixData.Count - 1
        For i As Integer = 0 To rowscnt
            SetDateTableAction("選取", SelewelviTixData(i).Item("策略"))
        Next
        SetSelectField()
    End Sub

    ''' <summary>
    ''' 設定全選新版
    ''' </summary>
    Public Sub SetSelect_All_New()
        With DataGridView_List
            Dim rowscnt As Integer = 0
            rowscnt = DataGridView_List.Rows.Count - 1
            For i As Integer = 0 To rowscnt
                ' Column index 4 is passed as the strategy name, so that grid column must hold the
                ' value Rows.Find expects; names that are not found are skipped by
                ' SetDateTableAction.
                SetDateTableAction("選取", .Rows(i).Cells.Item(4).Value)
            Next
            SetSelectField()
        End With
    End Sub

    ''' <summary>
    ''' 設定選取取消
    ''' </summary>
    Public Sub SetSelectRelease()
        Dim SelewelviTixData() As DataRow
        Dim rowscnt As Integer = 0
        SelewelviTixData = _dataTable.Select("選取='1'")
        rowscnt = SelewelviTixData.Count - 1
        For i As Integer = 0 To rowscnt
            SetDateTableAction("取消", SelewelviTixData(i).Item("策略"))
        Next
        SetSelectField()
    End Sub

    ''' <summary>
    ''' 設定選取欄位新版
    ''' </summary>
    Public Sub SetSelectField_All(status As Boolean)
        ' When status is False nothing runs, and the count label is not refreshed either.
        If status Then
            Dim Qty As Short
            With DataGridView_List
                For I As Integer = 0 To .Rows.Count - 1
                    If .Rows(I).Selected Then
                        SetDateTableAction("選取", .Rows(I).Cells.Item(4).Value)
                    End If
                Next
                Qty = GetSelectCount()
                Lab_List_SelectQty.Text = "選取" & Qty & "個項目"
            End With
        End If
    End Sub

    ''' <summary>
    ''' 設定增加清單
    ''' </summary>
    Public Sub SetAddList(myList As ArrayList, selectTrue As Boolean)
        Try
            For I As Integer = 0 To myList.Count - 1
                Dim IMG As New ImageConverter
                ' Each item must split into at least 30 comma fields (indexes 0 to 29). A shorter
                ' item throws, the Catch logs it, rows inserted before it stay in the table, and
                ' the refresh calls after the loop are skipped.
                Dim str() As String = myList(I).split(",") '接收中控下來的字串存入到array str()
                Dim row As DataRow = _dataTable.NewRow
                row("選取Img") = IMG.ConvertTo(If(selectTrue, My.Resources.checkbox_fill, My.Resources.checkbox_blank_line), System.Type.GetType("System.Byte[]"))
                row("選取") = If(selectTrue, 1, 0)
                row("商品") = str(0)
                row("開盤價") = str(1)
                row("報價") = str(2)
                row("策略") = str(3)
                row("上下架") = str(4)
                ' str(4) is compared with the number 1, so a field of "1" shows the ON image and
                ' any other value shows OFF.
                row("上下架Img") = IMG.ConvertTo(If(str(4) = 1, My.Resources.myBtn_ONtable, My.Resources.myBtn_OFFtable), System.Type.GetType("System.Byte[]"))
                row("Max") = str(5)
                row("反向Img") = IMG.ConvertTo(My.Resources.myBtn_OFF, System.Type.GetType("System.Byte[]"))
                ' New rows start as in use (停用=1), not reversed (反向=1) and with weight 1, the same
                ' values SetDateTableCondition writes when all its options are off.
                row("停用") = 1
                row("反向") = 1
                row("權重") = 1
                row("持倉") = str(6)
                row("進場日") = str(7)
                row("均價") = str(8)
                row("損益") = str(9)
                row("勝率") = str(10)
                row("盈虧比") = str(11)
                row("期望值") = str(12)
                row("Kelly值") = str(13)
                row("Risk值") = str(14)
                row("評價值") = str(15)
                row("淨利") = str(16)
                row("回檔") = str(17)
                row("MDD") = str(18)
                row("RDD") = str(19)
                row("自訂1") = str(20)
                row("自訂2") = str(21)
                row("自訂3") = str(22)
                row("自訂4") = str(23)
                row("自訂5") = str(24)
                row("自訂6") = str(25)
                row("自訂7") = str(26)
                row("自訂8") = str(27)
                row("自訂9") = str(28)
                row("自訂10") = str(29)
                ' Each row is inserted at index 0, so adding A then B leaves B above A.
                _dataTable.Rows.InsertAt(row, 0)
                ' One log line is written per strategy only when fewer than 99 are added; 120
                ' items give just the single summary line below.
                If myList.Count < 99 Then Log_Add("策略", "新增了一個策略【" & row("策略") & "】", False, False)
            Next I
            If Not myList.Count < 99 Then Log_Add("策略", "一共新增了【" & myList.Count & "筆策略】", False, False)
            Dt2Update() ''dataview comment用
            SetSelectField()
            CTActionCenter2.AddStrategyCompleted()
        Catch ex As Exception
            Log_Add("異常", "新增策略程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 設定Datatable動作
    ''' </summary>
    Public Sub SetDateTableAction(action As String, StrategyName As String)
        Try
            Dim IMG As New ImageConverter
            Dim dr As DataRow = _dataTable.Rows.Find(StrategyName)
            ' This is captured before the edit, since the assignments below would already turn an
            ' Unchanged row into Modified; only rows that had no pending changes are accepted
            ' afterwards.
            Dim datachg As Boolean = dr IsNot Nothing AndAlso dr.RowState = DataRowState.Unchanged ''判斷是不是沒有改變資料 已確認必須在執行前
            If dr IsNot Nothing Then
                Select Case action
                    Case "選取"
                        dr("選取") = 1
                        dr("選取Img") = IMG.ConvertTo(My.Resources.checkbox_fill, Type.GetType("System.Byte[]"))
                    Case "取消"
                        dr("選取") = 0
                        dr("選取Img") = IMG.ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                    Case "停用"
                        dr("停用") = 0
                        dr("上下架Img") = IMG.ConvertTo(My.Resources.myBtn_StopUse, Type.GetType("System.Byte[]"))
                    Case "刪除"
                        ' The text file is removed first, while the name is still at hand, and
                        ' only if the CTActionCenter2 checkbox allows it.
                        SetKillStrategyTxt(StrategyName)
                        dr.Delete()
                End Select
                dr.EndEdit()
                If datachg Then dr.AcceptChanges()
            End If
        Catch ex As Exception
            Log_Add("異常", "編輯策略程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 設定刪除txt檔案
    ''' </summary>
    Public Sub SetKillStrategyTxt(StrategyName As String)
        Try
            Dim filepath As String = My.Settings.AddStrategy_Path & StrategyName & ".txt"
            ' The path is built from the configured folder plus the name plus ".txt". Any file
            ' error is swallowed, so a failed delete does not stop the row removal in
            ' SetDateTableAction.
            If Not CTActionCenter2.CheckBox_DelTXT.Checked Then Exit Sub
            If My.Computer.FileSystem.FileExists(filepath) Then
                Kill(filepath)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 設定選取-策略
    ''' </summary>
    Public Sub SetListCondition(OnOff As Boolean, Reverse As Boolean, Weights As Boolean, WValue As Double)
        Try
            Dim SelewelviTixData() As DataRow
            Dim rowscnt As Integer = 0
            ' Every currently selected row receives the same settings; the list is re-read from
            ' the table, not from the grid.
            SelewelviTixData = _dataTable.Select("選取='1'")
            rowscnt = SelewelviTixData.Count - 1
            For i As Integer = 0 To rowscnt
                SetDateTableCondition(SelewelviTixData(i).Item("策略"), OnOff, Reverse, Weights, WValue)
            Next
            Dt2Update() ''dataview comment用
            SetSelectField()
            ' Runing is called only while CTLogout's start switch is off.
            If Not CTLogout.Switch_Start.Checked Then Runing()
        Catch ex As Exception
            Log_Add("異常", "設定策略參數程序1，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 設定選取-策略
    ''' </summary>
    Public Sub SetDateTableCondition(StrategyName As String, StopUse As Boolean, Reverse As Boolean, Weights As Boolean, WValue As Double)
        Try
            Dim IMG As New ImageConverter
            Dim dr As DataRow = _dataTable.Rows.Find(StrategyName)
            Dim Bder As New StringBuilder("", 9999)
            Dim Bdeg As Double = 0
            If dr IsNot Nothing Then
                Bdeg = If(StopUse = True, 0, 1)
                dr("停用") = If(StopUse = True, 0, 1)
                dr("上下架") = If(StopUse = True, dr("上下架"), 2)
                dr("上下架Img") = IMG.ConvertTo(If(StopUse = True, My.Resources.myBtn_StopUse, If(dr("停用") = 1, My.Resources.myBtn_ONtable, My.Resources.myBtn_OFFtable)), Type.GetType("System.Byte[]"))
                ' The message text follows Bdeg, so a stopped row (0) is logged as "使用".
                Bder.Append("、策略停用 : " & If(Bdeg = 0, "使用", "關閉"))
                ' Reverse is stored as -1 when on and 1 when off, matching the default of 1 in
                ' SetAddList.
                Bdeg = If(Reverse = True, -1, 1)
                dr("反向") = Bdeg
                dr("反向Img") = IMG.ConvertTo(If(Reverse = True, My.Resources.myBtn_ON, My.Resources.myBtn_OFF), Type.GetType("System.Byte[]"))
                Bder.Append("、反向下單 : " & If(Bdeg = -1, "使用", "關閉"))
                ' With Weights off the weight is reset to 1. With it on, a change from 1 to 2.5 is
                ' logged as "1 → 2.5", and an unchanged value is logged once.
                Bdeg = If(Weights = True, WValue, 1)
                If dr("權重") <> Bdeg Then
                    Bder.Append("、下單權重 : " & dr("權重") & " → " & Bdeg)
                Else
                    Bder.Append("、下單權重 : " & Bdeg)
                End If
                dr("權重") = Bdeg
                dr.EndEdit()
                ' Unlike SetDateTableAction, this accepts the changes whatever the earlier row
                ' state was.
                dr.AcceptChanges()
                Log_Add("策略", "編輯了一個策略【策略名稱 : " & dr("策略") & Bder.ToString & "】", True, False)
            End If
        Catch ex As Exception
            Log_Add("異常", "設定策略參數程序2，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 取得選取筆數
    ''' </summary>
    Public Function GetSelectCount() As Short
        ' Summing 選取 over rows where it is 1 gives the count of selected rows. With none selected,
        ' Compute returns DBNull, whose ToString is empty, so the result is 0.
        Dim Str As Object = _dataTable.Compute("Sum(選取)", "選取=1")
        Return If(Str.ToString = "", 0, Int(Str))
    End Function

    ''' <summary>
    ''' 透過後台刪除中控清單內資料
    ''' </summary>
    Public Sub SetDelStrategy()
        ' Starting a BackgroundWorker that is already busy throws InvalidOperationException, so a
        ' second call must wait for completion.
        BackgroundWorker_DelStrategy.RunWorkerAsync()
    End Sub

    '要進行的工作
    Private Sub BackgroundWorker_DelStrategy_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_DelStrategy.DoWork
        ' This loop removes nothing; it only reports progress. The rows are deleted in
        ' SetListDelete when the worker completes.
        Try
            Dim SelewelviTixData() As DataRow
            Dim rowscnt As Integer = 0
            SelewelviTixData = _dataTable.Select("選取='1'")
            rowscnt = SelewelviTixData.Count - 1
            For i As Integer = 0 To rowscnt
                ' Progress is i out of the count, so for 4 rows the reports are 0, 25, 50 and 75;
                ' the last row never reports 100.
                Dim percent = Math.Round(i / SelewelviTixData.Count, 2) * 100
                If percent <> CTActionCenter2.ProgressBar.Value Then
                    ' A report is sent only when the percentage differs from the bar's current
                    ' value, which avoids repeated identical updates.
                    BackgroundWorker_DelStrategy.ReportProgress(CInt(percent))
                End If
                ' A 1 ms pause per row spaces out the reports.
                Thread.Sleep(1)
            Next i
        Catch ex As Exception

        End Try
    End Sub

    '進度改變
    Private Sub BackgroundWorker_DelStrategy_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker_DelStrategy.ProgressChanged
        ' ProgressChanged is raised on the thread that started the worker, so the CTActionCenter2
        ' controls are updated there.
        CTActionCenter2.ProgressBar.Value = e.ProgressPercentage '比例
        CTActionCenter2.LabProgress_DelStrategy.Text = e.ProgressPercentage & "%" '比例
    End Sub

    '工作完成
    Private Sub BackgroundWorker_DelStrategy_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_DelStrategy.RunWorkerCompleted
        ' Deletion runs here, after DoWork has finished, followed by the completion notice to
        ' CTActionCenter2.
        SetListDelete()
        CTActionCenter2.DelStrategyCompleted()
    End Sub

    ''' <summary>
    ''' 設定刪除清單
    ''' </summary>
    Public Sub SetListDelete()
        Try
            Dim SelewelviTixData() As DataRow = _dataTable.Select("選取='1'")
            Dim rowscnt As Integer = SelewelviTixData.Count - 1
            For i As Integer = 0 To rowscnt
                Dim StrategyName As String = SelewelviTixData(i).Item("策略")
                ' StrategyName is declared inside the loop, so each queued log lambda keeps its
                ' own name. BeginInvoke queues the log instead of waiting for it.
                If SelewelviTixData.Count < 99 Then Me.BeginInvoke(New MethodInvoker(Sub() Log_Add("策略", "刪除了一個策略【" & StrategyName & "】", False, False))) '行數過大目前先不記錄資料。
                SetDateTableAction("刪除", SelewelviTixData(i).Item("策略"))
            Next
            If Not SelewelviTixData.Count < 99 Then Me.BeginInvoke(New MethodInvoker(Sub() Log_Add("策略", "一共刪除了【" & SelewelviTixData.Count & "筆策略】", False, False)))
            ' The selection count and view are refreshed after all rows are removed, and group
            ' data is updated last.
            SetSelectField()
            Dt2Update() ''dataview comment用
            UpdateGroupData(True) '群組資料update
        Catch ex As Exception
            Log_Add("異常", "群組資料更新程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 透過後台取消策略
    ''' </summary>
    Public Sub SetCancelStrategy(gName As String, sString As String)
        ' Both fields must be set before RunWorkerAsync, because DoWork reads them on the worker
        ' thread.
        UnbindGroupName = gName
        UnbindStaring = sString
        BackgroundWorker_CancelStrategy.RunWorkerAsync()
    End Sub

    '要進行的工作
    Private Sub BackgroundWorker_CancelStrategy_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_CancelStrategy.DoWork
        Try
            ' Each comma-separated piece is used directly as a Rows.Find key; names that are not
            ' found are skipped.
            Dim SView() As String = UnbindStaring.Split(",") ''使用,分割字串
            Dim rowscnt As Integer = 0
            rowscnt = SView.Count - 1
            For i As Integer = 0 To rowscnt
                Dim dr As DataRow = _dataTable.Rows.Find(SView(i))
                If dr IsNot Nothing Then
                    ' The column named by UnbindGroupName is cleared to an empty string for each
                    ' matched strategy.
                    dr(UnbindGroupName) = "" ''群組綁訂最主要的一行字 以部位當作例子ABCDEFG請以群組項目內任一項為基準 此處不一定要透過單一欄位來確認是否已綁定 請務必確認好你所使用的欄位是以綁定還是說數值為基準，而決定要清空還是0
                    Dim BoundStrategyName As String = dr("策略")
                    If SView.Count < 99 Then Me.BeginInvoke(New MethodInvoker(Sub() Log_Add("策略", Me.Text & " - " & "取消綁定策略【" & BoundStrategyName & "】", False, False))) '行數過大目前先不記錄資料。
                End If
                ' Only on the last index do the last looked-up row's EndEdit and AcceptChanges
                ' run, and the summary log for 99 or more names is written once.
                If i = SView.Count - 1 Then '只執行一次
                    dr.EndEdit()
                    dr.AcceptChanges()
                    If SView.Count >= 99 Then Me.BeginInvoke(New MethodInvoker(Sub() Log_Add("策略", Me.Text & "取消綁定策略【" & "一共有" & SView.Count & "筆資料】", False, False)))
                End If
                ' Progress is computed the same way as in the delete worker, so the final item
                ' reports less than 100.
                Dim percent = Math.Round(i / SView.Count, 2) * 100
                If percent <> CTActionCenter2.ProgressBar.Value Then
                    BackgroundWorker_CancelStrategy.ReportProgress(CInt(percent))
                End If
                Thread.Sleep(1)
            Next i
        Catch ex As Exception

        End Try
    End Sub

    '進度改變
    Private Sub BackgroundWorker_CancelStrategy_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker_CancelStrategy.ProgressChanged
        CTActionCenter2.ProgressBar.Value = e.ProgressPercentage '比例
        CTActionCenter2.LabProgress_CancelStrategy.Text = e.ProgressPercentage & "%" '比例
    End Sub

    '工作完成
    Private Sub BackgroundWorker_CancelStrategy_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_CancelStrategy.RunWorkerCompleted
        ' After the worker ends, the view and group data are refreshed first, then CTActionCenter2
        ' is told, the start status is reopened and SetImBackup runs.
        SetUnbindStrategy()
        CTActionCenter2.CancelStrategyCompleted()
        SetOpenStartStatus("策略解除完畢")
        SetImBackup()
    End Sub

    ''' <summary>
    ''' 設定解除 - 策略
    ''' </summary>
    Public Sub SetUnbindStrategy()
        Try
            Dt2Update() ''dataview comment用
            UpdateGroupData(True) '群組資料update
        Catch ex As Exception
            Log_Add("異常", "策略綁定解除程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 設定顯示篩選參數
    ''' </summary>
    Public Sub SetFiterShow()
        ' The start status is closed using Btn_Close's state before the overlay and filter window
        ' appear. The ten evaluation column headers are passed so CTFiter can label its buttons.
        SetCloseStartStatus(Btn_Close.Checked, "編輯排序顯示程序")
        SetOpacityScreen() '開啟背幕
        With CTFiter
            .SetBtnHide()
            .SetBtnName(EvaluationColumn1.HeaderText, EvaluationColumn2.HeaderText, EvaluationColumn3.HeaderText, EvaluationColumn4.HeaderText, EvaluationColumn5.HeaderText, EvaluationColumn6.HeaderText, EvaluationColumn7.HeaderText, EvaluationColumn8.HeaderText, EvaluationColumn9.HeaderText, EvaluationColumn.HeaderText)
            .Opacity = 1
            .TopMost = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 設定-選取參數
    ''' </summary>
    Public Sub SetCondition()
        ' The overlay is shown first, then CTListCondition is brought up fully opaque and topmost.
        SetOpacityScreen() '開啟背幕
        With CTListCondition
            .Opacity = 1
            .TopMost = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 設定dataview的Sort
    ''' </summary>
    Public Sub SetSort(SortName As String)
        ' 策略 and 反向 sort ascending and every other column sorts descending; passing 淨利 sets the
        ' sort to "淨利 DESC".
        Select Case SortName
            Case "策略", "反向"
                _dataTable.DefaultView.Sort = SortName & " ASC" ''正向
            Case Else
                _dataTable.DefaultView.Sort = SortName & " DESC" ''反向
        End Select
        ' When MaterialSwitch1 is on, the dense table layout is applied again after the sort
        ' changes.
        If MaterialSwitch1.Checked Then SetDenseTable(True)
    End Sub

End Class
