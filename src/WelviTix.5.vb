' Polls each strategy listed in _dataTable for a 30-field comma record, read from a named string
' when the DLL switch is on or else from a per-strategy text file, and copies changed fields into
' the row. Before a field is overwritten, helper functions compare the old row value with the new
' one to log status, max-lot and position changes. Position changes also go to SetSumProfit, which
' records closed-trade profit through SetUpdateSignalPF. Strategies whose file is missing are
' collected in LossStrategyArray during the pass and deleted only after every row has been read.
' After that, group totals, due dates and backups are refreshed in a fixed order.
Imports System.Text
Imports System.Net.Mail
Imports SuperSocket.ClientEngine
Imports System.Security.Cryptography
Imports System.Net.Http
Imports LiveCharts
Imports LiveCharts.Wpf
Imports LiveCharts.Defaults


Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Holds group data; UpdateGroupView binds it to BindingSource2.
    ''' </summary>
    Dim dt2 As DataTable '儲存群組資料
    ''' <summary>
    ''' Created by SetCreatAbnormal with 策略 as primary key, so each strategy has at most one row.
    ''' </summary>
    Dim dt_Abnormal As DataTable '儲存異常通知資料



    ''' <summary>
    ''' Filled by GetStrategyInfo and emptied by SetSignalLossRemoveat after each pass; it must
    ''' already exist before GetStrategyInfo runs, because no code here creates it.
    ''' </summary>
    Dim LossStrategyArray As ArrayList '儲存遺失策略名稱

    ''' <summary>
    ''' 策略監控線程
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Runing()
        Try
            ' Select() with no filter returns an array of every row, which the loop walks by
            ' index.
            Dim dr As DataRow() = _dataTable.Select()
            '依照策略清單名稱，從資料庫取出相對應的資料列
            For Dr_count = 0 To dr.Count - 1
                Dim myResult As String = GetStrategyInfo(dr(Dr_count).Item("策略"))
                ' An empty result means the file is missing or the record does not have exactly 30
                ' fields, and the row is left as it is.
                If myResult <> "" Then
                    Dim myConverter As New ImageConverter() '資料表圖片轉換
                    Dim Msg() As String = myResult.Split(",")

                    ' Runs before 上下架 is overwritten below, since it must compare the old status.
                    ' When a strategy turns to 1, SetUpdateSignalPF receives 0 and the incoming
                    ' profit Msg(9).
                    If dr(Dr_count).Item("上下架") <> Msg(4) And Msg(4) = 1 Then
                        SetUpdateSignalPF(dr(Dr_count).Item("策略"), 0, Msg(9))
                    End If

                    ' The image must be chosen before 上下架 itself changes, because both checks read
                    ' the old value.
                    If dr(Dr_count).Item("上下架") <> Msg(4) Then dr(Dr_count).Item("上下架Img") = myConverter.ConvertTo(If(Msg(4) = 1, My.Resources.myBtn_ONtable, My.Resources.myBtn_OFFtable), Type.GetType("System.Byte[]"))
                    If dr(Dr_count).Item("商品") <> Msg(0) Then dr(Dr_count).Item("商品") = Msg(0)
                    If dr(Dr_count).Item("開盤價") <> Msg(1) Then dr(Dr_count).Item("開盤價") = Msg(1)
                    ' Val reads the quote as a number rounded to 6 decimals, with midpoints
                    ' rounded away from zero. Comparing the rounded value means digits past the
                    ' sixth never rewrite the row.
                    If dr(Dr_count).Item("報價") <> Math.Round(Val(Msg(2)), 6, MidpointRounding.AwayFromZero) Then dr(Dr_count).Item("報價") = Math.Round(Val(Msg(2)), 6, MidpointRounding.AwayFromZero)
                    ' SetChangeONOFF logs using the row's old values and returns Msg(4), so the
                    ' log is written before the assignment.
                    If dr(Dr_count).Item("上下架") <> Msg(4) Then dr(Dr_count).Item("上下架") = SetChangeONOFF(dr(Dr_count), Msg)
                    If dr(Dr_count).Item("Max") <> Msg(5) Then dr(Dr_count).Item("Max") = SetChangeMax(dr(Dr_count), Msg)
                    ' Must come before the assignments to 持倉 and 損益. The last argument is old
                    ' profit minus new profit: for example, 損益 1500 and Msg(9) 1000 give 500.
                    If dr(Dr_count).Item("持倉") <> Msg(6) Then SetSumProfit(dr(Dr_count).Item("策略"), dr(Dr_count).Item("持倉"), Msg(6), dr(Dr_count).Item("損益") - Msg(9))
                    If dr(Dr_count).Item("持倉") <> Msg(6) Then dr(Dr_count).Item("持倉") = SetChangeOrder(dr(Dr_count), Msg)
                    If dr(Dr_count).Item("進場日") <> Msg(7) Then dr(Dr_count).Item("進場日") = Msg(7)
                    If dr(Dr_count).Item("均價") <> Msg(8) Then dr(Dr_count).Item("均價") = Msg(8)
                    If dr(Dr_count).Item("損益") <> Msg(9) Then dr(Dr_count).Item("損益") = Msg(9)
                    If dr(Dr_count).Item("勝率") <> Msg(10) Then dr(Dr_count).Item("勝率") = Msg(10)
                    If dr(Dr_count).Item("盈虧比") <> Msg(11) Then dr(Dr_count).Item("盈虧比") = Msg(11)
                    If dr(Dr_count).Item("期望值") <> Msg(12) Then dr(Dr_count).Item("期望值") = Msg(12)
                    If dr(Dr_count).Item("Kelly值") <> Msg(13) Then dr(Dr_count).Item("Kelly值") = Msg(13)
                    If dr(Dr_count).Item("Risk值") <> Msg(14) Then dr(Dr_count).Item("Risk值") = Msg(14)
                    If dr(Dr_count).Item("評價值") <> Msg(15) Then dr(Dr_count).Item("評價值") = Msg(15)
                    If dr(Dr_count).Item("淨利") <> Msg(16) Then dr(Dr_count).Item("淨利") = Msg(16)
                    If dr(Dr_count).Item("回檔") <> Msg(17) Then dr(Dr_count).Item("回檔") = Msg(17)
                    If dr(Dr_count).Item("MDD") <> Msg(18) Then dr(Dr_count).Item("MDD") = Msg(18)
                    If dr(Dr_count).Item("RDD") <> Msg(19) Then dr(Dr_count).Item("RDD") = Msg(19)
                    If dr(Dr_count).Item("自訂1") <> Msg(20) Then dr(Dr_count).Item("自訂1") = Msg(20)
                    If dr(Dr_count).Item("自訂2") <> Msg(21) Then dr(Dr_count).Item("自訂2") = Msg(21)
                    If dr(Dr_count).Item("自訂3") <> Msg(22) Then dr(Dr_count).Item("自訂3") = Msg(22)
                    If dr(Dr_count).Item("自訂4") <> Msg(23) Then dr(Dr_count).Item("自訂4") = Msg(23)
                    If dr(Dr_count).Item("自訂5") <> Msg(24) Then dr(Dr_count).Item("自訂5") = Msg(24)
                    If dr(Dr_count).Item("自訂6") <> Msg(25) Then dr(Dr_count).Item("自訂6") = Msg(25)
                    If dr(Dr_count).Item("自訂7") <> Msg(26) Then dr(Dr_count).Item("自訂7") = Msg(26)
                    If dr(Dr_count).Item("自訂8") <> Msg(27) Then dr(Dr_count).Item("自訂8") = Msg(27)
                    If dr(Dr_count).Item("自訂9") <> Msg(28) Then dr(Dr_count).Item("自訂9") = Msg(28)
                    If dr(Dr_count).Item("自訂10") <> Msg(29) Then dr(Dr_count).Item("自訂10") = Msg(29)
                End If
            Next
            ' Strategies found missing during the loop are removed only after all rows have been
            ' read.
            SetSignalLossRemoveat()
            Dt2Update()
            '重新計算組成 
            UpdateGroupData(False)
            '重新檢視到期日
            GetDueday()
            '檢查到期日
            SetDuedays(True)
            '執行資料備份
            SetAutoBackup()

            Search_Files_OP(My.Settings.AddStrategy_Path)


        Catch ex As Exception
            ' Any exception stops the remaining steps of this pass and is logged.
            Log_Add("異常", ex.Message, True, False)
        End Try

    End Sub

    ''' <summary>
    ''' 重新更新線程
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetReUpdateStrategy()
        ' Rebuilds every row's status image from the stored 停用 and 上下架 values, without reading any
        ' files; errors are ignored.
        Dim dr As DataRow() = _dataTable.Select()
        Try
            For Dr_count = 0 To dr.Count - 1
                Dim myConverter As New ImageConverter() '資料表圖片轉換
                Using onoffImg As Bitmap = GetONOFFimg(dr(Dr_count).Item("停用"), dr(Dr_count).Item("上下架"))
                    dr(Dr_count).Item("上下架Img") = myConverter.ConvertTo(onoffImg, Type.GetType("System.Byte[]"))
                End Using
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 停用 = 0 takes precedence: ("0","1") gives the stop image, ("1","0") gives OFF, and any other
    ''' combination gives ON. The string arguments are compared with 0 numerically.
    ''' </summary>
    Public Function GetONOFFimg(ByVal StopStatus As String, ByVal ONOFFstatus As String) As Bitmap
        If StopStatus = 0 Then
            Return My.Resources.myBtn_StopUse
        ElseIf ONOFFstatus = 0 Then
            Return My.Resources.myBtn_OFFtable
        Else
            Return My.Resources.myBtn_ONtable
        End If
    End Function


    ''' <summary>
    ''' 檢驗是否已經有平倉完成的單，若有則更新策略損益
    ''' </summary>
    ''' <param name="strName"></param>
    ''' <param name="oldQty"></param>
    ''' <param name="newQty"></param>
    ''' <remarks></remarks>
    Public Sub SetSumProfit(ByVal strName As String, ByVal oldQty As Short, ByVal newQty As Short, ByVal pf As Decimal)

        ' Only a reduction or a reversal counts as a close. For example, 2→1, 2→0, -3→-1 and 1→-1
        ' set the flag, while 1→2 does not, and an old value of 0 never does.
        Dim Closeflag As Boolean = False

        '#舊的部位若為多單時候# 。新部位小於舊部位-》為平倉之改變
        If oldQty > 0 And newQty >= 0 And newQty < oldQty Then
            Closeflag = True

        End If

        '#舊的部位若為空單時候# 。新部位大於舊部位-》為平倉之改變
        If oldQty < 0 And newQty <= 0 And newQty > oldQty Then
            Closeflag = True

        End If

        '#多單轉空單 or 空單轉多單# 表示先前有平倉完成
        If oldQty > 0 And newQty < 0 Or newQty > 0 And oldQty < 0 Then
            Closeflag = True

        End If


        If Closeflag Then
            ' The profit difference goes in the second argument with 0 in the third, the reverse
            ' of the call made when a strategy is listed.
            SetUpdateSignalPF(strName, pf, 0)
        End If

    End Sub

    ''' <summary>
    ''' 取得文字檔策略
    ''' </summary>
    ''' <param name="StrategyName">策略名稱</param>
    ''' <returns>策略內容</returns>
    ''' <remarks></remarks>
    Public Function GetStrategyInfo(ByVal StrategyName As String) As String
        Dim myResult As String = ""
        Try
            ' The setting is joined directly to the name, so it must already end with a path
            ' separator.
            Dim FileStatus = My.Computer.FileSystem.FileExists(My.Settings.AddStrategy_Path & StrategyName & ".txt")

            If FileStatus = False Then
                '移除遺失策略，放到LossStrategyArray中，目前只對文字檔做判斷與查詢
                LossStrategyArray.Add(StrategyName)
            Else

                If FileStatus Then
                    '檢查有無啟動DLL功能，優先取用
                    If My.Settings.Setup_DLL_Switch Then
                        ' The DLL value is tried first; the file is read only when that value is
                        ' empty or does not have 30 fields.
                        myResult = GV_GetNamedString(StrategyName, "")
                    End If

                    'DLL中取不到策略或欄位數不符時，改讀文字檔
                    If myResult = "" Or myResult.Split(",").Count <> 30 Then
                        myResult = My.Computer.FileSystem.ReadAllText(My.Settings.AddStrategy_Path & StrategyName & ".txt")
                    End If

                    '過濾TXT都是空白
                    If myResult.Split(",").Count <> 30 Then
                        myResult = ""
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
        ' On an exception, whatever myResult held at that point is returned.
        Return myResult

    End Function

    ''' <summary>
    ''' 遺失檔案的策略清除
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetSignalLossRemoveat()
        ' One log line is written per removed name plus one summary with the count. The list is
        ' then cleared so the next pass starts empty.
        If LossStrategyArray.Count = 0 Then Exit Sub

        For count_ As Integer = 0 To LossStrategyArray.Count - 1
            SetDateTableAction("刪除", LossStrategyArray(count_))
            Log_Add("策略", "策略文字檔不存在，移除 - " & LossStrategyArray(count_), False, False)
        Next
        Log_Add("異常", "策略文字檔不存在，移除 - " & LossStrategyArray.Count & "筆資料", True, False)

        LossStrategyArray.Clear()
    End Sub

    ''' <summary>
    ''' 檢查資料表中上下架有被改變，顯示歷史改變對話到action視窗
    ''' </summary>
    ''' <param name="DR">資料表</param>
    ''' <param name="Msg">新資料</param>
    ''' <returns>目前上下架狀態</returns>
    ''' <remarks></remarks>
    Public Function SetChangeONOFF(ByVal DR As DataRow, ByVal Msg() As String) As String
        Dim NewStatus As String = Msg(4)

        ' No log is written when the status is unchanged or when the stored status is 2.
        If DR("上下架") = Msg(4) Or DR("上下架") = 2 Then Return NewStatus
        ' The position shown is 反向 × 持倉; for example, 反向 -1 with 持倉 2 shows -2.
        Dim Line_Msg As String = If(Msg(4) = 1, "策略狀態已上架", "策略狀態已下架") & "【策略名稱 : " & DR("策略") & "、持倉部位 : " & (DR("反向") * DR("持倉"))


        ' Each changed metric adds its own closing 】, and one more is appended when the line is
        ' logged.
        Dim Line_AppendMsg As New System.Text.StringBuilder("", 9999)
        If DR("勝率") <> Msg(10) Then Line_AppendMsg.Append("、勝率 : " & DR("勝率") & " → " & Msg(10) & "】")
        If DR("盈虧比") <> Msg(11) Then Line_AppendMsg.Append("、盈虧比 : " & DR("盈虧比") & " → " & Msg(11) & "】")
        If DR("期望值") <> Msg(12) Then Line_AppendMsg.Append("、期望值 : " & DR("期望值") & " → " & Msg(12) & "】")
        If DR("Kelly值") <> Msg(13) Then Line_AppendMsg.Append("、Kelly值 : " & DR("Kelly值") & " → " & Msg(13) & "】")
        If DR("Risk值") <> Msg(14) Then Line_AppendMsg.Append("、Risk值 : " & DR("Risk值") & " → " & Msg(14) & "】")
        If DR("評價值") <> Msg(15) Then Line_AppendMsg.Append("、評價值 : " & DR("評價值") & " → " & Msg(15) & "】")
        If DR("MDD") <> Msg(18) Then Line_AppendMsg.Append("、MDD : " & DR("MDD") & " → " & Msg(18) & "】")
        If DR("RDD") <> Msg(19) Then Line_AppendMsg.Append("、RDD : " & DR("RDD") & " → " & Msg(19) & "】")
        If DR("自訂1") <> Msg(20) Then Line_AppendMsg.Append("、自訂1 : " & DR("自訂1") & " → " & Msg(20) & "】")
        If DR("自訂2") <> Msg(21) Then Line_AppendMsg.Append("、自訂2 : " & DR("自訂2") & " → " & Msg(21) & "】")
        If DR("自訂3") <> Msg(22) Then Line_AppendMsg.Append("、自訂3 : " & DR("自訂3") & " → " & Msg(22) & "】")
        If DR("自訂4") <> Msg(23) Then Line_AppendMsg.Append("、自訂4 : " & DR("自訂4") & " → " & Msg(23) & "】")
        If DR("自訂5") <> Msg(24) Then Line_AppendMsg.Append("、自訂5 : " & DR("自訂5") & " → " & Msg(24) & "】")
        If DR("自訂6") <> Msg(25) Then Line_AppendMsg.Append("、自訂6 : " & DR("自訂6") & " → " & Msg(25) & "】")
        If DR("自訂7") <> Msg(26) Then Line_AppendMsg.Append("、自訂7 : " & DR("自訂7") & " → " & Msg(26) & "】")
        If DR("自訂8") <> Msg(27) Then Line_AppendMsg.Append("、自訂8 : " & DR("自訂8") & " → " & Msg(27) & "】")
        If DR("自訂9") <> Msg(28) Then Line_AppendMsg.Append("、自訂9 : " & DR("自訂9") & " → " & Msg(28) & "】")
        If DR("自訂10") <> Msg(29) Then Line_AppendMsg.Append("、自訂10 : " & DR("自訂10") & " → " & Msg(29) & "】")

        Log_Add("策略", Line_Msg & If(Line_AppendMsg.ToString = "", "", Line_AppendMsg.ToString) & "】", True, False)


        Return NewStatus

    End Function

    ''' <summary>
    ''' 檢查資料表中最大口數有被改變，改變友別列到action視窗
    ''' </summary>
    ''' <param name="DR">資料表</param>
    ''' <param name="Msg">新資料</param>
    ''' <returns>目前最大口數</returns>
    ''' <remarks></remarks>
    Public Function SetChangeMax(ByVal DR As DataRow, ByVal Msg() As String) As String
        Dim NewMax As String = Msg(5)

        ' Logs only on a difference and always returns the new value for the caller to store.
        If DR("Max") = Msg(5) Then Return NewMax

        Log_Add("策略", "策略最大口數已改變，策略名稱 : " & DR("策略") & "【" & DR("Max") & " → " & Msg(5) & "】", True, False)

        Return NewMax
    End Function


    ''' <summary>
    ''' 檢查資料表中持倉有被改變，策略停用 = 0的時候不判斷數量變動，改變友別列到action視窗
    ''' </summary>
    ''' <param name="DR">資料表</param>
    ''' <param name="Msg">新資料</param>
    ''' <returns>目前持倉部位</returns>
    ''' <remarks></remarks>
    Public Function SetChangeOrder(ByVal DR As DataRow, ByVal Msg() As String) As String
        ' The context carries this form and the row, so the queued methods can act on them later.
        Dim context As New OrderUpdateContext()
        context.Strategy = Me
        context.Row = DR
        Dim NewQty As String = Msg(6)

        If DR("持倉") = Msg(6) Then Return NewQty
        ' A stopped strategy (停用 = 0) skips both logging and the queued actions, but still returns
        ' the new quantity, so the row is updated.
        If DR("停用") = 0 Then Return NewQty


        Dim Action_Msg As String = GetentryOrderStatus(Msg(6), DR("持倉")) & " : "
        ' When the new position is 0, the quote Msg(2) is shown as the average price; otherwise
        ' Msg(8) is shown.
        Log_Add("策略", "策略部位已改變【策略名稱 : " & DR("策略") & "、交易商品 : " & DR("商品") & "、" & Action_Msg & DR("持倉") & " → " & If(Msg(6) = 0, 0, Msg(6)) & "、進場點位 : " & DR("報價") & " 、持倉均價 : " & If(Msg(6) = 0, Msg(2), Msg(8)) & "】" & "【策略狀態 : " & If(DR("上下架") = 1, "上架", "下架") & "】", True, False)


        '單開一個線程去更新部位，這不需要等待回傳值
        Me.BeginInvoke(New ParameterlessAction(AddressOf context.SetAbnormalState))

        '顯示通知
        Me.BeginInvoke(New ParameterlessAction(AddressOf context.SetContinuousState))

        Return NewQty
    End Function

    ''' <summary>
    ''' 更新群組之組成內容，由策略產生並計算
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateGroupView()
        ' The grid is rebound only while the group view is visible.
        If CTGroupView.Visible Then BindingSource2.DataSource = dt2
    End Sub


    ''' <summary>
    ''' 新增可使用的異常次數表，只供系統使用
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetCreatAbnormal()
        Try
            ' Replaces any existing table, so earlier counts are discarded.
            dt_Abnormal = New DataTable("Abnormal")

            With dt_Abnormal
                .Columns.Add("策略", Type.GetType("System.String"))
                .Columns.Add("時間", Type.GetType("System.DateTime"))
                .Columns.Add("次數", Type.GetType("System.Int32"))

                ' With 策略 as the key, adding a second row for the same strategy throws, and a row
                ' can be looked up by name.
                .PrimaryKey = {.Columns("策略")}

            End With

        Catch ex As Exception
            Log_Add("異常", "初始化異常下單元件，" & ex.Message, True, True)
        End Try

    End Sub

End Class
