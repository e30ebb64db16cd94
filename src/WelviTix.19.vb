' Handles the per-account order-device panel, the per-account chart and the subscriber and CRM
' tables. Each button handler takes a key from the clicked button's name and looks up the row in
' dt_Account. It then passes one or two device checks before sending a command through
' SendReturnMsg or handing the row to CTActionCenter2. Removal helpers take account and broker
' controls out of their flow panels. Update_Acc_Chart reduces a position table to distinct symbols
' and rebuilds that account's column chart. The table builders define the schemas and load the
' client list from XML.
Imports Guna.UI2.WinForms
Imports LiveCharts
Imports LiveCharts.WinForms
Imports System.Windows.Media

Partial Public Class WelviTix
    Inherits Form

    '//設備及連線庫存、部位表單

    '//Xml名稱
    Dim TextXML_Client As String

#Region "下單面板設定"
#Region "下單端按鈕"
    '//設定隱藏及顯示狀態
    Public Sub SetClick_Hide(sender As Object, e As EventArgs)
        Try
            Dim btnName As Guna2GradientButton = sender
            ' The second underscore-separated part of the button name is the key, so "X_123" gives
            ' "123". A name with no underscore throws, and the Catch logs the error. Rows.Find
            ' looks the key up against dt_Account's primary key.
            Dim myPortID As String = btnName.Name.Split("_")(1)
            Dim DR = dt_Account.Rows.Find(myPortID)
            If DR Is Nothing Then
                Exit Sub
            End If
            ' CheckDeviceExit already raises its own notice when it fails, so the handler just
            ' stops here.
            If Not CheckDeviceExit(DR) = True Then
                Exit Sub
            End If
            SendReturnMsg(DR("PortID"), "隱藏下單機")
        Catch ex As Exception
            Log_Add("異常", "隱藏下單機程序，" & ex.Message, True, True)
        End Try
    End Sub
    '//登出下單機
    Public Sub SetClick_Exit(sender As Object, e As EventArgs)
        Try
            Dim btnName As Guna2GradientButton = sender
            Dim myPortID As String = btnName.Name.Split("_")(1)
            Dim DR = dt_Account.Rows.Find(myPortID)
            If DR Is Nothing Then
                Exit Sub
            End If
            If Not CheckDeviceExit(DR) = True Then
                Exit Sub
            End If
            ' Logout is not sent directly; the row goes to the action center under the "設備登出" key.
            CTActionCenter2.SetActionCenter("設備登出", DR)
        Catch ex As Exception
            Log_Add("異常", "下單機離線程序，" & ex.Message, True, True)
        End Try
    End Sub
    '//開啟交易
    Public Sub SetClick_Start(sender As Object, e As EventArgs)
        Try
            Dim btnName As Guna2GradientButton = sender
            Dim myPortID As String = btnName.Name.Split("_")(1)
            Dim DR = dt_Account.Rows.Find(myPortID)
            If DR Is Nothing Then
                Exit Sub
            End If
            If Not CheckDeviceExit(DR) = True Then
                Exit Sub
            End If
            If Not CheckDeviceConnect(DR) = True Then
                Exit Sub
            End If
            Me.BeginInvoke(Sub()

                           End Sub)
            ' Both device checks have passed by this point. The row then goes to the action center
            ' with the disclaimer key, and this handler sends no start message itself; SetAccStart
            ' is the member that does that.
            CTActionCenter2.SetActionCenter("免責聲明", DR)

        Catch ex As Exception
            Log_Add("異常", "下單機開啟交易程序，" & ex.Message, True, True)
        End Try
    End Sub
    '//設定顯示狀態，並輸出到執行作業
    Public Sub SetAccStart(DR As DataRow)
        '修改資料為顯示
        SetDeviceONOFF(DR, True)
        ' The row is set to shown/on through SetDeviceONOFF before the start command goes to the
        ' device on that PortID.
        SendReturnMsg(DR("PortID"), "Start下單機")
        '輸出執行作業
        Log_Add("系統", "劵商 : " & DR("劵商") & "，帳號 : " & DR("帳號") & "，【下單機交易狀態 : " & "開啟中" & "】", True, False)
    End Sub
    '//關閉交易
    Public Sub SetClick_Stop(sender As Object, e As EventArgs)
        Try
            Dim btnName As Guna2GradientButton = sender
            Dim myPortID As String = btnName.Name.Split("_")(1)
            Dim DR = dt_Account.Rows.Find(myPortID)
            If DR Is Nothing Then
                Exit Sub
            End If
            If Not CheckDeviceExit(DR) = True Then
                Exit Sub
            End If
            If Not CheckDeviceConnect(DR) = True Then
                Exit Sub
            End If
            ' Unlike start, stop sends its command straight to the device, with no action-center
            ' step between, once both checks pass.
            SendReturnMsg(DR("PortID"), "Stop下單機")
            '輸出執行作業
            Log_Add("系統", "劵商 : " & DR("劵商") & "，帳號 : " & DR("帳號") & "，【下單機交易狀態 : " & "已關閉" & "】", True, False)

        Catch ex As Exception
            Log_Add("異常", "下單機關閉交易程序，" & ex.Message, True, True)
        End Try
    End Sub
    '//檢查設備是否存在
    Public Function CheckDeviceExit(DR As DataRow) As Boolean
        Dim TF As Boolean = True
        ' The condition reads as (PortID = "") = False, so it holds only when PortID is non-empty
        ' and the 位置 value, read with an empty default, equals "連線中". Any other case shows the
        ' not-connected notice and returns False.
        If DR("PortID") = "" = False And GV_GetNamedString(DR("位置"), "") = "連線中" Then
        Else
            '//執行視窗顯示設備未連
            Me.BeginInvoke(Sub()

                           End Sub)
            CTActionCenter2.SetActionCenter("設備未連", "劵商 : " & DR("劵商") & "|帳號 : " & DR("帳號"), "")
            TF = False
        End If
        Return TF
    End Function

    '//檢查設備連線
    Public Function CheckDeviceConnect(DR As DataRow) As Boolean
        ' The result is the row's 連線 column, converted to Boolean. A False value also raises the
        ' same not-connected notice that CheckDeviceExit uses.
        Dim TF As Boolean = DR("連線")
        If Not TF Then
            Me.BeginInvoke(Sub()

                           End Sub)
            CTActionCenter2.SetActionCenter("設備未連", "劵商 : " & DR("劵商") & "|帳號 : " & DR("帳號"), "")
        End If
        Return TF
    End Function
    '//檢查設備是否刪除
    Public Function CheckDeviceDel(DR As DataRow) As Boolean
        ' TF starts False. It becomes True only when 位置 is "已登出" or empty, and any other location
        ' shows the "設備使用" notice.
        Dim TF As Boolean
        Select Case GV_GetNamedString(DR("位置"), "")
            Case = "已登出", = ""
                TF = True
        End Select
        If Not TF Then
            CTActionCenter2.SetActionCenter("設備使用", "劵商 : " & DR("劵商") & "|帳號 : " & DR("帳號"), "")
        End If
        Return TF
    End Function

#End Region
#Region "下單帳號"
    Public Sub SetDelAccDevice(DR As DataRow)
        Try
            For Each item In FlowLayoutPanel_Account.Controls
                ' "Not name <> key" means the name equals "AccPn_" plus 序號. RemoveByKey drops the
                ' first matching control, and Exit For stops enumerating the collection that was
                ' just changed.
                If Not item.name <> "AccPn_" & DR("序號") Then
                    FlowLayoutPanel_Account.Controls.RemoveByKey("AccPn_" & DR("序號"))
                    Exit For
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "刪除下單設備元件，" & ex.Message, True, True)
        End Try
    End Sub

    Public Sub SetDelAccDeviceButton(DR As DataRow)
        Try
            ' This counts the dt_Account rows that share this row's broker. When the count is
            ' above 1 (for example, two accounts on one broker give 2), the broker button stays
            ' and the sub returns.
            Dim Datas = dt_Account.Compute("Count(劵商)", "劵商='" & DR("劵商") & "'").ToString
            If GetNullChange(Datas) > 1 Then
                Exit Sub
            End If
            '移除掉元件
            For Each item In FlowLayoutPanel_Broker.Controls
                ' Broker buttons are named by the broker value itself, so the row's 劵商 is both the
                ' match key and the removal key.
                If Not item.name <> DR("劵商") Then
                    FlowLayoutPanel_Broker.Controls.RemoveByKey(DR("劵商"))
                    Exit For
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "刪除下單劵商按鈕元件，" & ex.Message, True, True)
        End Try
    End Sub


#End Region
#Region "下單元件"
    Public Sub Update_Acc_Chart(Dt As DataTable, PortID As String)
        Dim Rows() As DataRow = Dt.Select()
        ' Only the first account row with this PortID is used. With no match the sub returns
        ' without touching any chart.
        Dim Rows_Account() As DataRow = dt_Account.Select("PortID='" & PortID & "'")
        If Rows_Account.Count = 0 Then
            Exit Sub
        End If
        '顯示設備的Chart
        Dim ACC_CHART As CartesianChart = GetAccChartObject(Rows_Account(0))
        ' An empty position table clears the chart and leaves it hidden.
        If Rows.Count = 0 Then
            AccOrderChart_Reset(ACC_CHART, True)
        Else
            ' The arrays get one slot per row. A repeated 代碼 is skipped and the arrays are then
            ' trimmed to the distinct codes, so rows A, B, A give SymbNames {A, B}.
            Dim SymbNames(Rows.Count - 1) As String
            Dim SymbOrder(Rows.Count - 1) As String
            Dim SymbStock(Rows.Count - 1) As String
            Dim N As Integer = 0
            For I = 0 To Rows.Count - 1
                ' Only the first row for each 代碼 is kept, so its 訊號 and 庫存 values are the ones
                ' charted, and later rows with the same code are ignored.
                If Array.IndexOf(SymbNames, Rows(I)("代碼")) < 0 Then
                    SymbNames(N) = Rows(I)("代碼")
                    SymbOrder(N) = Rows(I)("訊號")
                    SymbStock(N) = Rows(I)("庫存")
                    N += 1
                End If
            Next
            ' Rows is non-empty here, so N is at least 1 and the trim never goes below one
            ' element.
            ReDim Preserve SymbNames(N - 1)
            ReDim Preserve SymbOrder(N - 1)
            ReDim Preserve SymbStock(N - 1)
            SetSymbOrderChart(ACC_CHART, SymbNames, SymbOrder, SymbStock)
        End If
    End Sub
    Sub SetSymbOrderChart(myChart As CartesianChart, symbName() As String, symbValue1() As String, symbValue2() As String)
        ' The chart is hidden and emptied before the rebuild and made visible again at the end, so
        ' no stale series or axes survive.
        AccOrderChart_Reset(myChart, True)
        With myChart

            .Series = New SeriesCollection From {
                New LiveCharts.Wpf.ColumnSeries With {
                    .Title = "訊號",
                    .DataLabels = True,
                    .Opacity = 0.2,
                    .Foreground = New SolidColorBrush With {
                        .Color = Color.FromRgb(255, 255, 255)
                    },
                    .Fill = New SolidColorBrush With {
                        .Color = Color.FromRgb(50, 108, 202)
                    },
                    .Values = New ChartValues(Of Double) From {CDbl(symbValue1(0))}
                },
                    New LiveCharts.Wpf.ColumnSeries With {
                    .Title = "庫存",
                    .DataLabels = True,
                    .Opacity = 0.2,
                    .Foreground = New SolidColorBrush With {
                        .Color = Color.FromRgb(255, 255, 255)
                    },
                    .Fill = New SolidColorBrush With {
                        .Color = Color.FromRgb(220, 33, 12) 'by red
                    },
                    .Values = New ChartValues(Of Double) From {CDbl(symbValue2(0))}
                }
            }

            For I = 1 To symbValue1.Count - 1
                .Series(0).Values.Add(Convert.ToDouble(symbValue1(I)))
                .Series(1).Values.Add(Convert.ToDouble(symbValue2(I)))
            Next

            ' The labels come from symbName in the same order as the values, so with SymbNames {A,
            ' B} column 0 is labelled A.
            .AxisX.Add(New LiveCharts.Wpf.Axis With {
            .Title = "部位資訊",
            .FontSize = 13,
            .HorizontalAlignment = System.Windows.HorizontalAlignment.Stretch,
            .Labels = New List(Of String)(symbName),
            .Foreground = New SolidColorBrush With {
                .Color = Color.FromRgb(135, 141, 150)
            },
            .Separator = New LiveCharts.Wpf.Separator With {
                .Step = 1,
                .IsEnabled = False,
                .StrokeThickness = 1,
                .StrokeDashArray = New DoubleCollection(2),
                .Stroke = New SolidColorBrush With {
                    .Color = Color.FromRgb(27, 38, 53)
                }
            }
        })
            ' The Y axis is added with labels off and IsEnabled False; only its separator settings
            ' are given.
            .AxisY.Add(New LiveCharts.Wpf.Axis With {
            .IsMerged = True,
            .IsEnabled = False,
            .ShowLabels = False,
            .Separator = New LiveCharts.Wpf.Separator With {
                .Step = 1,
                .StrokeThickness = 1,
                .StrokeDashArray = New DoubleCollection(2),
                .Stroke = New SolidColorBrush With {
                    .Color = Color.FromRgb(27, 38, 53)
                }
            }
        })
        End With

        AccOrderChart_Reset(myChart, False)
    End Sub
    ''' <summary>
    ''' True clears series and both axes and hides the chart. False only sets Visible and leaves the
    ''' content as it is.
    ''' </summary>
    Public Sub AccOrderChart_Reset(myChart As CartesianChart, switch As Boolean)
        Select Case switch
            Case True
                With myChart
                    .Series.Clear()
                    .AxisX.Clear()
                    .AxisY.Clear()
                    .Visible = False
                End With
            Case False
                With myChart
                    .Visible = True
                End With
        End Select
    End Sub

    ''' <summary>
    ''' The search goes down three levels of controls named with the row's 序號: the AccPn_ panel,
    ''' then its AccPnBottom_ child, then the AccChart_ chart. If nothing matches, the freshly
    ''' created CartesianChart, which sits in no panel, is returned. Exit For leaves only the
    ''' innermost loop, and the outer loops keep scanning while myChart holds the match.
    ''' </summary>
    Public Function GetAccChartObject(DR As DataRow) As CartesianChart
        Dim AccChart_Name As String = "AccChart_" & DR("序號")
        Dim AccPnBottom_Name As String = "AccPnBottom_" & DR("序號")
        Dim AccPn_Name As String = "AccPn_" & DR("序號")
        Dim myChart As New CartesianChart
        For Each Acc As Object In FlowLayoutPanel_Account.Controls
            If Not Acc.name <> AccPn_Name Then
                For Each item In Acc.Controls
                    If Not item.name <> AccPnBottom_Name Then
                        For Each CHT In item.controls
                            Select Case CHT.name
                                Case = AccChart_Name
                                    myChart = CHT
                                    GetAccChartObject = myChart
                                    Exit For
                            End Select
                        Next

                    End If
                Next
            End If
        Next
        Return myChart
    End Function


#End Region
#End Region
#Region "訂閱設備管理模式"
    '設定欄位及庫存資訊
    Sub SetCreatSubSignalTable()
        ' This table gets its columns but no primary key, unlike the CRM and client tables below.
        dt_SubSignal = New DataTable("SubSignal")
        With dt_SubSignal
            .Columns.Add("帳號", Type.GetType("System.String"))
            .Columns.Add("姓名", Type.GetType("System.String"))
            .Columns.Add("電話", Type.GetType("System.String"))
            .Columns.Add("信箱", Type.GetType("System.String"))
            .Columns.Add("授權碼", Type.GetType("System.String"))
            .Columns.Add("訂閱方案", Type.GetType("System.String"))
            .Columns.Add("開通日", Type.GetType("System.String"))
            .Columns.Add("到期日", Type.GetType("System.String"))

        End With
    End Sub
    '設定欄位及庫存資訊
    Sub SetCreatCRMConnectTable()
        ' LicensName is the primary key, so SetCRMConnect can use Rows.Find on it for both removal
        ' and update.
        dt_CRMConnect = New DataTable("CRMConnect")
        With dt_CRMConnect
            .Columns.Add("LicensName", Type.GetType("System.String"))
            .Columns.Add("Port", Type.GetType("System.String"))
            '//設定主鍵，供ROW DEKETE用
            .PrimaryKey = New DataColumn() {.Columns("LicensName")}
        End With
    End Sub
    '//Create Client 客戶名單表單欄位
    Sub SetCreatClientTable()
        Try
            ' The schema is built before ReadXml so the loaded rows map onto these typed columns.
            ' DateCode is the primary key used for deletes.
            dt_Client = New DataTable("MonitorClient")
            With dt_Client
                .Columns.Add("選取Img", Type.GetType("System.Byte[]"))
                .Columns.Add("選取", Type.GetType("System.Int32"))
                .Columns.Add("帳號", Type.GetType("System.String"))
                .Columns.Add("姓名", Type.GetType("System.String"))
                .Columns.Add("電話", Type.GetType("System.String"))
                .Columns.Add("信箱", Type.GetType("System.String"))
                .Columns.Add("授權碼", Type.GetType("System.String"))
                .Columns.Add("訂閱方案", Type.GetType("System.String"))
                .Columns.Add("口數", Type.GetType("System.Decimal"))
                .Columns.Add("開通日", Type.GetType("System.String"))
                .Columns.Add("到期日", Type.GetType("System.String"))
                .Columns.Add("版本", Type.GetType("System.String"))
                .Columns.Add("PortID", Type.GetType("System.String"))
                .Columns.Add("剩餘天數", Type.GetType("System.String"))
                .Columns.Add("即將到期", Type.GetType("System.Boolean"))
                .Columns.Add("會期狀態", Type.GetType("System.Boolean"))
                .Columns.Add("會期狀態Img", Type.GetType("System.Byte[]"))
                .Columns.Add("連線狀態", Type.GetType("System.Boolean"))
                .Columns.Add("連線狀態Img", Type.GetType("System.Byte[]"))
                .Columns.Add("編輯", Type.GetType("System.Byte[]"))
                .Columns.Add("複製", Type.GetType("System.Byte[]"))
                .Columns.Add("回報連線", Type.GetType("System.Boolean"))
                .Columns.Add("DateCode", Type.GetType("System.String"))
                .Columns.Add("DoubleCheck", Type.GetType("System.String"))

                '//設定主鍵，供ROW DEKETE用
                .PrimaryKey = New DataColumn() {.Columns("DateCode")}

            End With
            '讀取XML
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Client) Then
                ' The file is TextXML_Client under the DB folder beside the executable. If the
                ' file is missing, the table stays empty but is still bound and summarised below.
                dt_Client.ReadXml(Application.StartupPath & "/DB/" & TextXML_Client)
            End If
            ' The steps after binding run in this order: due days, status totals, subscription
            ' items, then the selected fields, all on the loaded table.
            BindingSource_Client.DataSource = dt_Client
            SetDuedays(True)
            SetSumClientStatus()
            SetSubItem()
            SetSelectField_Client()
        Catch ex As Exception
            Log_Add("異常", "初始化訂閱監控清單元件，" & ex.Message, True, True)
        End Try

    End Sub
    Function GetClientTable() As DataTable
        Return dt_Client
    End Function


    ''' <summary>
    ''' A PortID with no client row gives a fixed not-found message instead of a name. The first
    ''' matching row's 姓名 is returned, and an exception is swallowed, returning whatever SubName
    ''' held.
    ''' </summary>
    Function GetSubName(myPort As String) As String
        Dim SubName As String = ""
        Try
            Dim Result() As DataRow = dt_Client.Select("PortID='" & myPort & "'")
            If Result Is Nothing OrElse Result.Length = 0 Then
                SubName = "PortID查無訂閱人員姓名"
                Return SubName
            End If
            SubName = Result(0)("姓名")
        Catch ex As Exception

        End Try
        Return SubName
    End Function
    ''' <summary>
    ''' False removes the row for LicensName if it exists. True inserts or updates: a new LicensName
    ''' adds a row, and an existing one only gets its Port overwritten.
    ''' </summary>
    Sub SetCRMConnect(connectStatus As Boolean, LicensName As String, Port As String)
        Select Case connectStatus
            Case False
                '刪除資料
                Dim DR = dt_CRMConnect.Rows.Find(LicensName)
                If DR Is Nothing Then
                    Exit Sub
                End If
                DR.Delete()

            Case True
                ' bFind is True when the license is NOT found, and both later If bFind blocks rely
                ' on that meaning.
                Dim bFind As Boolean = dt_CRMConnect.Rows.Find(LicensName) Is Nothing
                Dim DR_CRM As DataRow = If(bFind, dt_CRMConnect.NewRow, dt_CRMConnect.Rows.Find(LicensName))
                DR_CRM("Port") = Port
                If bFind Then
                    DR_CRM("LicensName") = LicensName
                End If
                If bFind Then
                    dt_CRMConnect.Rows.Add(DR_CRM) '//設定帳戶明細
                End If
        End Select

    End Sub
#Region "訂閱管理選單"
    ''' <summary>
    ''' One handler serves three buttons and picks the action by the button's Name. Adding sets up
    ''' the CTAddClient form before showing it. Reset rebuilds the client table and then sends the
    ''' "重新驗證|" message. Resend pushes subscriber data to everyone before the group signal.
    ''' </summary>
    Private Sub Btn_Add_Client_Click(sender As Object, e As EventArgs) Handles Btn_Add_Client.Click, Btn_Resert_Client.Click, Btn_ReSendSignal.Click
        Dim btn As Guna2GradientButton = sender
        Select Case btn.Name
            Case "Btn_Add_Client"
                Dim CTAddClient = My.Forms.CTAddClient
                CTAddClient.SetObjectINI()
                CTAddClient.SetDateObjectINI()
                CTAddClient.SetLocation()
                CTAddClient.Show()
            Case "Btn_Resert_Client"
                Log_Add("系統", "執行訂閱清單連線整理程序，此動作確認所有下單機當前是否為連線狀態。", True, False)
                ReSetClientDatatable()
                SendReturnMsg("重新驗證|")
            Case "Btn_ReSendSignal"
                Log_Add("系統", "執行群組訊號重新發送程序，所有連線狀態之訂閱客戶全部重新發送訊號一次。", True, False)
                SendReturnSubDataForEveryOne()
                ReturnGroupSignal()
        End Select
    End Sub

#End Region
#End Region

End Class
