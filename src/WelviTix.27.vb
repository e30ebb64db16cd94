Imports Guna.UI2.WinForms

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

#Region "訂閱清單"
    '//計算訂閱剩餘天數及會期狀態；ShowDueday = True 時一併更新軟體使用權限到期提示
    Public Sub SetDuedays(ByVal ShowDueday As Boolean)
        Try
            ' One converter is reused for every image in the loop.
            Dim ImgConvert As New ImageConverter
            Dim bChange As Boolean = False
            For Each DR As DataRow In dt_Client.Select()
                ' 到期日 is text; a row without a valid date is left as it is.
                If Not IsDate(DR("到期日").ToString) Then Continue For
                ' Whole days from today: a 到期日 three days ahead gives 3, and yesterday gives -1.
                Dim Days As Integer = DateDiff(DateInterval.Day, Now.Date, CDate(DR("到期日")))
                ' Only rows whose day count changed are written, so the scan does not redraw the grid.
                If DR("剩餘天數").ToString = Days.ToString And Not IsDBNull(DR("會期狀態Img")) Then Continue For
                DR("剩餘天數") = Days
                ' The window 0..7 is inclusive: 7 is 即將到期, 8 is not, and 0 (expiring today) is
                ' still valid. Negative days are expired.
                DR("即將到期") = Days >= 0 And Days <= 7
                DR("會期狀態") = Days >= 0
                DR("會期狀態Img") = ImgConvert.ConvertTo(If(Days >= 0, My.Resources.LicenseValid, My.Resources.LicenseEnd), GetType(Byte()))
                DR.EndEdit()
                bChange = True
            Next
            ' Totals are recomputed only when some row actually changed.
            If bChange Then SetSumClientStatus()
            If ShowDueday Then SetShowDueday()
        Catch ex As Exception
            Log_Add("異常", "訂閱到期天數程序，" & ex.Message, True, False)
        End Try
    End Sub

    '//訂閱清單統計：篩選按鈕數量、連線數、離線數、即將到期、已到期、未到期
    Public Sub SetSumClientStatus()
        Dim AllQty As Integer = dt_Client.Select().Count
        ' Offline is everything not counted online, so rows with an empty 連線狀態 count as offline.
        Dim OnlineQty As Integer = dt_Client.Select("連線狀態='True'").Count
        Dim OfflineQty As Integer = AllQty - OnlineQty
        Dim DuedayQty As Integer = dt_Client.Select("即將到期='True'").Count
        Dim ValidQty As Integer = dt_Client.Select("會期狀態='True'").Count
        ' Rows without a valid 到期日 never get 會期狀態, so they count in 全部 but in neither 未到期 nor 已到期.
        Dim OverTimeQty As Integer = dt_Client.Select("會期狀態='False'").Count

        Btn_Client_ALL.Text = "全部 " & AllQty
        Btn_Client_Online.Text = "在線 " & OnlineQty
        Btn_Client_Offline.Text = "離線 " & OfflineQty
        Btn_Client_TimeIN.Text = "未到期 " & ValidQty
        Btn_Client_TimeOut.Text = "已到期 " & OverTimeQty
        Btn_Client_ComingSoon.Text = "即將到期 " & DuedayQty

        ' Each tile shows its count, "title  count/all" and the share of all clients in percent.
        Dim SetTile = Sub(Lab As Guna2HtmlLabel, TB As Guna2TextBox, Bar As Guna2CircleProgressBar, Title As String, Qty As Integer)
                          Lab.Text = Qty
                          TB.Text = Title & "  " & Qty & "/" & AllQty
                          ' The percentage is rounded. For example, 3 of 8 gives 37.5, and CInt
                          ' rounds to even, giving 38. With no clients the bar is 0, avoiding a
                          ' division by zero.
                          Bar.Value = If(AllQty = 0, 0, CInt(Qty * 100 / AllQty))
                      End Sub
        SetTile(Lab_OnlineQty, TB_OnlineQty, ProgressBar_OnlineQty, "連線總數", OnlineQty)
        SetTile(Lab_OfflineQty, TB_OfflineQty, ProgressBar_OfflineQty, "離線總數", OfflineQty)
        SetTile(Lab_DuedayQty, TB_DuedayQty, ProgressBar_DuedayQty, "即將到期", DuedayQty)
        SetTile(Lab_OverTimeQty, TB_OverTimeQty, ProgressBar_OverTimeQty, "到期帳戶", OverTimeQty)
        SetTile(Lab_ValidQty, TB_ValidQty, ProgressBar_ValidQty, "有效帳戶", ValidQty)
    End Sub

    '//訂閱方案清單，來源為群組
    Public Sub SetSubItem()
        ' The text is saved before Items.Clear wipes the selection.
        Dim SelectItem As String = Cmb_Client_SubItem.Text
        With Cmb_Client_SubItem
            .Items.Clear()
            .Items.Add("訂閱方案")
            For Each DR As DataRow In dt_Group.Select("", "序號 ASC")
                .Items.Add(DR("群組"))
            Next
            ' The plan chosen before stays chosen while its group still exists.
            .SelectedIndex = Math.Max(0, .Items.IndexOf(SelectItem))
        End With
    End Sub

    '//新增訂閱 (CRM AddClient、CTAddClient)
    Public Sub SetAddClient(ByVal DR As DataRow)
        Try
            Dim ImgConvert As New ImageConverter
            ' Without a DateCode from the caller, a new one is made from the current time as
            ' yyyyMMddHHmmssfff.
            Dim DateCode As String = If(DR.Table.Columns.Contains("DateCode"), DR("DateCode").ToString, "")
            If DateCode = "" Then DateCode = Now.ToString("yyyyMMddHHmmssfff")
            ' A DateCode already listed updates that subscription instead of adding a second row.
            Dim bFind As Boolean = dt_Client.Rows.Find(DateCode) Is Nothing
            Dim newRow As DataRow = If(bFind, dt_Client.NewRow, dt_Client.Rows.Find(DateCode))
            ' Only the subscriber's own data is taken over; connection fields stay with the broker.
            For Each ColName As String In {"帳號", "姓名", "電話", "信箱", "授權碼", "訂閱方案", "口數", "開通日", "到期日"}
                ' Columns the input lacks keep their old value on an update and stay empty on a
                ' new row.
                If DR.Table.Columns.Contains(ColName) Then newRow(ColName) = DR(ColName)
            Next
            ' Connection, selection and button-image fields are set only for a new row; an update
            ' leaves them as they are.
            If bFind Then
                newRow("DateCode") = DateCode
                newRow("選取") = 0
                newRow("選取Img") = ImgConvert.ConvertTo(My.Resources.checkbox_blank_line, GetType(Byte()))
                newRow("版本") = ""
                newRow("PortID") = ""
                newRow("連線狀態") = False
                newRow("連線狀態Img") = ImgConvert.ConvertTo(My.Resources.Offline, GetType(Byte()))
                newRow("編輯") = ImgConvert.ConvertTo(My.Resources.edit_circle_fill_24_blue, GetType(Byte()))
                newRow("複製") = ImgConvert.ConvertTo(My.Resources.file_copy_fill_24_blue, GetType(Byte()))
                newRow("回報連線") = False
                dt_Client.Rows.Add(newRow)
            End If
            ' The day count is recomputed from the new 到期日.
            newRow("剩餘天數") = ""
            newRow.EndEdit()
            Log_Add("訂閱", If(bFind, "新增訂閱", "更新訂閱") & " - 姓名:" & newRow("姓名") & "，電話:" & newRow("電話") & "，開通日:" & newRow("開通日") & "，到期日:" & newRow("到期日") & "，訂閱方案:" & newRow("訂閱方案") & "，信箱:" & newRow("信箱"), True, False)
            SetDuedays(False)
            ' Called again because SetDuedays refreshes the totals only when some row changed,
            ' which a row with an invalid 到期日 never does.
            SetSumClientStatus()
            SetSelectField_Client()
            ' The table is saved after the counts, then the client list is sent.
            dt_Client.WriteXml(Application.StartupPath & "/DB/" & TextXML_Client)
            ReturnClientDate()
        Catch ex As Exception
            Log_Add("異常", "新增訂閱程序，" & ex.Message, True, False)
        End Try
    End Sub

    '//刪除訂閱：無參數為選取的項目 (訂閱刪除)，有參數為CRM傳來的項目 (依DateCode)
    Public Sub SetDelete_Client(Optional ByVal CRMRows As DataRow() = Nothing)
        Try
            ' With no argument, the rows ticked with 選取=1 are deleted. With CRM rows, each one is
            ' matched to its own row by DateCode.
            For Each R As DataRow In If(CRMRows Is Nothing, dt_Client.Select("選取=1"), CRMRows)
                ' A DateCode not in dt_Client is skipped.
                Dim DR As DataRow = If(CRMRows Is Nothing, R, dt_Client.Rows.Find(R("DateCode")))
                If DR Is Nothing Then Continue For
                Log_Add("訂閱", "刪除訂閱 - 姓名:" & DR("姓名") & "，電話:" & DR("電話") & "，開通日:" & DR("開通日") & "，到期日:" & DR("到期日") & "，訂閱方案:" & DR("訂閱方案") & "，信箱:" & DR("信箱"), True, False)
                ' Each deletion is logged before the row is deleted, while its fields can still be
                ' read.
                DR.Delete()
            Next
            SetSumClientStatus()
            SetSelectField_Client()
            dt_Client.WriteXml(Application.StartupPath & "/DB/" & TextXML_Client)
            ReturnClientDate()
        Catch ex As Exception
            Log_Add("異常", "刪除訂閱程序，" & ex.Message, True, False)
        End Try
        ' The 訂閱刪除 page is opened with monitoring paused; its cancel path resumes the same way.
        If CRMRows Is Nothing Then SetOpenStartStatus("完成訂閱刪除程序")
    End Sub

    '//重新驗證前重置：清除回報連線與版本，保留連線狀態與PortID，讓「重新驗證|」仍送達連線中的下單機
    Public Sub ReSetClientDatatable()
        For Each DR As DataRow In dt_Client.Select()
            DR("回報連線") = False
            DR("版本") = ""
            DR.EndEdit()
        Next
    End Sub
#End Region

#Region "下單設備元件"
    '//建立下單設備面板 AccPn_序號 (名稱規則見各更新程序，按鈕順序不可變更)
    Public Sub SetCreateAccObject(ByVal DR As DataRow)
        ' 序號 is the suffix of every named control. For example, 序號 3 gives AccPn_3, AccStop_3 and
        ' so on.
        Dim No As String = DR("序號")
        Dim AccPn As New Guna2Panel
        Dim AccPnBottom As New Guna2Panel
        Dim AccPnBottomTop As New Guna2Panel
        Dim AccBrokerStatus As New Guna2HtmlLabel
        Dim AccBrokerStatusBtn As New Guna2GradientCircleButton
        Dim AccDel As New Guna2Button
        Dim AccChart As New LiveCharts.WinForms.CartesianChart

        With AccPn
            .Name = "AccPn_" & No
            .Width = 385
            .Height = 400
            .BorderRadius = 9
            .FillColor = Color.FromArgb(35, 48, 68)
            .Margin = New Padding(6)
            With .ShadowDecoration
                .BorderRadius = 12
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Dropped
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With

        '//文字欄位：劵商、帳號、權益、盈虧、權益外、盈虧外 (標題不命名)
        Dim NewLabel = Function(sName As String, sText As String, x As Integer, y As Integer, w As Integer, fSize As Single, bWhite As Boolean) As Guna2HtmlLabel
                           Dim Lab As New Guna2HtmlLabel
                           With Lab
                               .Name = sName
                               .Text = sText
                               .AutoSize = False
                               .BackColor = Color.Transparent
                               .ForeColor = If(bWhite, Color.FromArgb(255, 255, 255), Color.FromArgb(135, 141, 150))
                               .Font = New Font("微軟正黑體", fSize, If(bWhite, FontStyle.Bold, FontStyle.Regular))
                               .TextAlignment = ContentAlignment.TopLeft
                               .IsSelectionEnabled = False
                               .Location = New Point(x, y)
                               .Size = New Size(w, CInt(fSize * 2))
                           End With
                           Return Lab
                       End Function
        ' Title labels get an empty Name, so name lookups by suffix never hit them.
        AccPn.Controls.AddRange(New Control() {
            NewLabel("AccBroker_" & No, DR("劵商").ToString, 15, 12, 220, 11.25!, True),
            NewLabel("AccNo_" & No, DR("帳號").ToString, 15, 40, 220, 9.75!, False),
            NewLabel("", "權益", 15, 72, 85, 9, False),
            NewLabel("", "盈虧", 105, 72, 85, 9, False),
            NewLabel("", "權益(外)", 195, 72, 85, 9, False),
            NewLabel("", "盈虧(外)", 285, 72, 85, 9, False),
            NewLabel("AccMoney_" & No, DR("權益").ToString, 15, 94, 85, 11.25!, True),
            NewLabel("AccProfit_" & No, DR("盈虧").ToString, 105, 94, 85, 11.25!, True),
            NewLabel("AccMoneyF_" & No, DR("權益外").ToString, 195, 94, 85, 11.25!, True),
            NewLabel("AccProfitF_" & No, DR("盈虧外").ToString, 285, 94, 85, 11.25!, True)})

        '//API連線狀態
        With AccBrokerStatus
            .Name = "AccBrokerStatus_" & No
            .Text = "未連線"
            .AutoSize = False
            .BackColor = Color.Transparent
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("微軟正黑體", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Location = New Point(268, 15)
            .Size = New Size(60, 18)
        End With
        With AccBrokerStatusBtn
            .Name = "AccBrokerStatusBtn_" & No
            .FillColor = Color.FromArgb(116, 117, 118)
            .FillColor2 = Color.FromArgb(94, 95, 96)
            .CheckedState.FillColor = Color.FromArgb(76, 175, 80)
            .CheckedState.FillColor2 = Color.FromArgb(76, 175, 80)
            .Size = New Size(14, 14)
            .Location = New Point(250, 17)
            .Cursor = Cursors.Hand
            AddHandler .Click, AddressOf SetClick_BrokerStatus
        End With
        With AccDel
            .Name = "AccDel_" & No
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.FillColor = Color.FromArgb(27, 38, 53)
            .Image = My.Resources.delete_bin_6_line_24_Gray
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New Size(20, 20)
            .BorderRadius = 6
            .Size = New Size(30, 30)
            .Location = New Point(343, 8)
            .Cursor = Cursors.Hand
            AddHandler .Click, AddressOf SetClick_Del
        End With
        Guna2HtmlToolTip1.SetToolTip(AccDel, "刪除")

        '//操作按鈕：開啟、登出、顯示、隱藏、開啟交易、關閉交易
        Dim NewButton = Function(sName As String, sText As String, Img As Image, ImgChecked As Image, x As Integer, y As Integer, w As Integer, Click As EventHandler) As Guna2GradientButton
                            Dim Btn As New Guna2GradientButton
                            With Btn
                                .Name = sName
                                .Text = sText
                                .Font = New Font("微軟正黑體", 9.75!, FontStyle.Bold)
                                .ForeColor = Color.FromArgb(135, 141, 150)
                                .TextFormatNoPrefix = True
                                .FillColor = Color.FromArgb(27, 38, 53)
                                .FillColor2 = Color.FromArgb(27, 38, 53)
                                .BorderRadius = 6
                                .HoverState.FillColor = Color.FromArgb(45, 62, 87)
                                .HoverState.FillColor2 = Color.FromArgb(45, 62, 87)
                                .CheckedState.FillColor = Color.FromArgb(64, 122, 214)
                                .CheckedState.FillColor2 = Color.FromArgb(41, 99, 194)
                                .CheckedState.ForeColor = Color.FromArgb(255, 255, 255)
                                .Image = Img
                                .CheckedState.Image = ImgChecked
                                .ImageSize = New Size(18, 18)
                                .Location = New Point(x, y)
                                .Size = New Size(w, 32)
                                .Cursor = Cursors.Hand
                                AddHandler .Click, Click
                            End With
                            Return Btn
                        End Function
        With AccPnBottomTop
            .Name = "AccPnBottomTop_" & No
            .Location = New Point(0, 0)
            .Size = New Size(365, 36)
            ' The four buttons sit side by side, each 84 wide, at x 0, 94, 188 and 281.
            .Controls.AddRange(New Control() {
                NewButton("AccOpen_" & No, "開啟", My.Resources.macbook_line_24_Gray, My.Resources.macbook_line_24_White, 0, 0, 84, AddressOf SetClick_Open),
                NewButton("AccExit_" & No, "登出", My.Resources.user_line_24_Gray, My.Resources.user_line_24_White, 94, 0, 84, AddressOf SetClick_Exit),
                NewButton("AccShow_" & No, "顯示", Nothing, Nothing, 188, 0, 84, AddressOf SetClick_Show),
                NewButton("AccHide_" & No, "隱藏", Nothing, Nothing, 281, 0, 84, AddressOf SetClick_Hide)})
        End With
        With AccChart
            .Name = "AccChart_" & No
            .Location = New Point(0, 84)
            .Size = New Size(365, 170)
        End With
        With AccPnBottom
            .Name = "AccPnBottom_" & No
            .Location = New Point(10, 136)
            .Size = New Size(365, 256)
            ' AccPnBottomTop comes first, then 開啟交易 and 關閉交易 at y 42, then the chart at y 84 below
            ' them.
            .Controls.AddRange(New Control() {AccPnBottomTop,
                NewButton("AccStart_" & No, "開啟交易", My.Resources.play_fill_24_g, My.Resources.play_fill_24_w, 0, 42, 178, AddressOf SetClick_Start),
                NewButton("AccStop_" & No, "關閉交易", My.Resources.stop_fill_24_g, My.Resources.stop_fill_24_w, 187, 42, 178, AddressOf SetClick_Stop),
                AccChart})
        End With
        ' AccPnBottom_ goes last: the update routines stop at AccStop_ inside it.
        AccPn.Controls.AddRange(New Control() {AccBrokerStatus, AccBrokerStatusBtn, AccDel, AccPnBottom})
        ' Panels appear in the flow panel in the order they are created.
        FlowLayoutPanel_Account.Controls.Add(AccPn)

        '更新劵商清單
        SetCreateBrokerBtn(DR("劵商").ToString)
        ' Only when the first tab is selected does it switch to 帳戶監控.
        If TabControl_Account.SelectedIndex = 0 Then TabControl_Account.SelectTab("帳戶監控")
    End Sub
#End Region

#Region "通知及異常處理"
    '//通知數量：群組通知 (Btn_Msg)、異常通知 (Btn_Notice)
    Public Sub SetNoticeCount()
        Dim MsgQty As Integer = dt_Messages.Select().Count
        Dim NoticeQty As Integer = dt_MessagesNotice.Select().Count
        ' The badge text is written only when the count changes, and the badge is hidden at zero.
        If NotificationPaint_Messages.Text <> MsgQty Then NotificationPaint_Messages.Text = MsgQty
        NotificationPaint_Messages.Visible = MsgQty > 0
        If NotificationPaint_MessagesNotice.Text <> NoticeQty Then NotificationPaint_MessagesNotice.Text = NoticeQty
        NotificationPaint_MessagesNotice.Visible = NoticeQty > 0
    End Sub

    '//通知日誌加入清單：異常進異常通知，其餘進群組通知
    Public Sub SetNoticeAdd(DR As DataRow)
        If dt_Messages Is Nothing Then Exit Sub
        ' Only 類別 【異常】 goes to the alert list; every other category goes to the group list.
        Dim dt As DataTable = If(DR("類別") = "【異常】", dt_MessagesNotice, dt_Messages)
        ' The key is the digits of 日期 and 時間, so yyyy/MM/dd with HH:mm:ss gives 14 digits. Two
        ' notices in the same second share a key, and the second one is dropped.
        Dim DateCode As String = System.Text.RegularExpressions.Regex.Replace(DR("日期") & DR("時間"), "\D", "")
        ' Find by DateCode requires it to be the table's primary key.
        If dt.Rows.Find(DateCode) Is Nothing Then dt.Rows.Add(DR("日期"), DR("時間"), DR("訊息"), DateCode)
    End Sub

    '//回傳通知數量給連線中的訂閱端：通知數量|群組通知數|異常通知數
    Public Sub ReturnNoticeCount()
        ' The message format is 通知數量|group count|alert count.
        SendReturnMsg("通知數量|" & dt_Messages.Select().Count & "|" & dt_MessagesNotice.Select().Count)
    End Sub

    '//異常時通知所有連線中的下單機全部平倉
    Public Sub Trade_CloseAll_SpeedAdv()
        Try
            ' Only machines marked 連線 'True' get CloseAll下單機, each sent to its own PortID.
            Dim rows As DataRow() = dt_OrderMachine.Select("連線='True'")
            For i As Integer = 0 To rows.Count - 1
                SendReturnMsg(rows(i).Item("PortID"), "CloseAll下單機")
            Next
            ' ToCT stays False here, so this log cannot queue another close-all.
            If rows.Count > 0 Then Log_Add("系統", "異常發生，通知所有連線下單機全部平倉，共" & rows.Count & "台", True, False)
        Catch ex As Exception
            Log_Add("異常", "下單機全部平倉程序，" & ex.Message, True, False)
        End Try
    End Sub

    '//搬移檔案 (更新前將執行檔移至Backup)，舊檔覆蓋
    Public Sub MoveFile(ByVal sourceFile As String, ByVal destFile As String)
        ' CreateDirectory does nothing if the folder already exists. The old file is deleted first
        ' because File.Move throws when the destination exists.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(destFile))
        If IO.File.Exists(destFile) Then IO.File.Delete(destFile)
        IO.File.Move(sourceFile, destFile)
    End Sub
#End Region

End Class
