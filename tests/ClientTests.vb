Imports System.Net.WebSockets
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Threading

''' <summary>
''' A peer of the program's WebSocket host (a subscriber app, an order device or a CRM): a real ClientWebSocket
''' on Apply_Port whose messages (a text, or the BinaryFormatter DataTable of a binary frame, read from the
''' whole frame as the host sends it) are kept until a test takes them. Port is the peer's port as the host sees it.
''' </summary>
Public Class WsPeer
    Implements IDisposable
    ''' <summary>
    ''' The one client socket of this peer, connected in the constructor and read only by the
    ''' ReadLoop thread.
    ''' </summary>
    Private ReadOnly Ws As New ClientWebSocket
    ''' <summary>
    ''' Filled by the reader thread and emptied by Take on the test thread, so every access locks
    ''' the list itself. It holds a String for each text message and the deserialized object,
    ''' normally a DataTable, for each binary message, in arrival order.
    ''' </summary>
    Private ReadOnly Inbox As New List(Of Object)
    ''' <summary>
    ''' Kept as a String so tests can compare it directly with the host's PortID values, which they
    ''' also build by string concatenation.
    ''' </summary>
    Public ReadOnly Port As String

    Public Sub New()
        ' The host's ports are read before connecting so the new session can be found by
        ' difference. The stub server adds a session to its list as soon as it accepts the socket,
        ' before the handshake reply, so the session is already listed once ConnectAsync
        ' completes.
        Dim Before = Ports()
        Ws.ConnectAsync(New Uri("ws://127.0.0.1:" & My.MySettings.Default.Apply_Port & "/"), CancellationToken.None).Wait(10000)
        ' Single throws unless exactly one new port appeared. That happens when Wait(10000) timed
        ' out, because Wait returns False rather than throwing, or when another peer connected at
        ' the same moment.
        Port = Ports().Except(Before).Single()
        ' The reader starts only after Port is set. Anything the host sends earlier waits in the
        ' socket until the reader runs.
        Dim Reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
        Reader.Start()
    End Sub

    ''' <summary>The ports of the host's sessions.</summary>
    Public Shared Function Ports() As String()
        ' The host is a private field of the main window, read by reflection and called
        ' late-bound. In the stub, GetAllSessions returns a copied array, so sessions closing
        ' meanwhile do not disturb the loop.
        Dim Sessions As IEnumerable = AppFixture.Field(Of Object)("WsServer").GetAllSessions()
        Return Sessions.Cast(Of Object).Select(Function(s) CStr(s.RemoteEndPoint.Port)).ToArray()
    End Function

    Private Sub ReadLoop()
        ' Messages larger than 64 KiB arrive in several ReceiveAsync results. The inner loop
        ' appends each part to Data until EndOfMessage, so a whole BinaryFormatter payload is
        ' deserialized at once.
        Dim Buffer(65535) As Byte
        Try
            Do
                Dim Data As New MemoryStream, Result As WebSocketReceiveResult
                Do
                    ' .Result blocks this thread. A closed or disposed socket makes it throw, and
                    ' the outer Catch then ends the reader without a trace.
                    Result = Ws.ReceiveAsync(New ArraySegment(Of Byte)(Buffer), CancellationToken.None).Result
                    Data.Write(Buffer, 0, Result.Count)
                Loop Until Result.EndOfMessage
                If Result.MessageType = WebSocketMessageType.Close Then Exit Do
                ' Writing leaves the stream at its end, and Deserialize reads from the current
                ' position. Without this rewind every binary message would fail.
                Data.Position = 0
                ' Any binary frame that is not a BinaryFormatter payload throws here. That ends
                ' the whole reader, so nothing received later reaches the Inbox.
                Dim Message As Object = If(Result.MessageType = WebSocketMessageType.Text, Text.Encoding.UTF8.GetString(Data.ToArray()), New BinaryFormatter().Deserialize(Data))
                SyncLock Inbox
                    Inbox.Add(Message)
                End SyncLock
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Send(Message As String)
        Ws.SendAsync(New ArraySegment(Of Byte)(Text.Encoding.UTF8.GetBytes(Message)), WebSocketMessageType.Text, True, CancellationToken.None).Wait()
    End Sub

    ''' <summary>
    ''' Takes Object rather than DataTable, so a test can also send a serialized non-table, such as
    ''' the ArrayList that checks the host's refusal.
    ''' </summary>
    Public Sub Send(Table As Object)
        Dim Data As New MemoryStream
        Call New BinaryFormatter().Serialize(Data, Table)
        Ws.SendAsync(New ArraySegment(Of Byte)(Data.ToArray()), WebSocketMessageType.Binary, True, CancellationToken.None).Wait()
    End Sub

    ''' <summary>Takes the first message that is this text or a table of this TableName, waiting up to seconds; Nothing if none.</summary>
    Public Function Take(Name As String, Optional Seconds As Double = 10) As Object
        ' Do…Loop While checks the deadline after the body, so Seconds = 0 still scans the Inbox
        ' once. For example, Take(Name, 0) scans once, sleeps 50 ms, then returns Nothing.
        Dim Until = Now.AddSeconds(Seconds)
        Do
            SyncLock Inbox
                For Each Msg As Object In Inbox
                    ' A table matches by TableName and a text by its whole content, compared
                    ' late-bound. Removing inside the For Each is safe only because the method
                    ' returns at once and the enumerator is never advanced again. The earliest
                    ' matching message is taken first.
                    If If(TypeOf Msg Is DataTable, DirectCast(Msg, DataTable).TableName, Msg) = Name Then Inbox.Remove(Msg) : Return Msg
                Next
            End SyncLock
            Thread.Sleep(50)
        Loop While Now < Until
        Return Nothing
    End Function

    ''' <summary>
    ''' Relies on the implicit conversion from Object. A text message equal to Name would fail the
    ''' cast rather than return Nothing.
    ''' </summary>
    Public Function Table(Name As String, Optional Seconds As Double = 10) As DataTable
        Return Take(Name, Seconds)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' The close handshake gets at most 5 s, and any failure, such as an already closed
            ' socket, is ignored so Dispose never throws. The stub host answers the Close frame,
            ' ends the session and raises SessionClosed with ClientClosing. The reader here then
            ' leaves on the returned Close frame.
            Ws.CloseAsync(WebSocketCloseStatus.NormalClosure, "", CancellationToken.None).Wait(5000)
        Catch ex As Exception
        End Try
        Ws.Dispose()
    End Sub
End Class

''' <summary>Monitoring is started as the program starts it (which creates the host once) and stopped after each test.</summary>
Public MustInherit Class HostTestBase
    Implements IDisposable
    Protected Shared ReadOnly Property Main As WelviTix
        Get
            Return AppFixture.Main
        End Get
    End Property

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this constructor and Dispose bracket every
    ''' test with starting and stopping monitoring on the UI thread.
    ''' </summary>
    Public Sub New()
        AppFixture.Run(Sub() My.MyProject.Forms.CTLogout.SetStart(True, ""))
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        AppFixture.Run(Sub() My.MyProject.Forms.CTLogout.SetStart(False, ""))
    End Sub

    ''' <summary>
    ''' Only fetches the private DataTable reference by reflection. Reading or changing its rows
    ''' must still happen inside AppFixture.Run or WaitFor, which run on the UI thread.
    ''' </summary>
    Protected Shared Function Table(Name As String) As DataTable
        Return AppFixture.Field(Of DataTable)(Name)
    End Function

    ''' <summary>The CRM's AddClient table: one subscription (DateCode the key) expiring in Days days.</summary>
    Protected Shared Function ClientTable(TableName As String, Name As String, Code As String, DateCode As String, Optional Days As Integer = 30) As DataTable
        ' The column order must match the values in Rows.Add below.
        Dim dt As New DataTable(TableName)
        For Each c As String In {"姓名", "電話", "信箱", "授權碼", "訂閱方案", "開通日", "到期日", "DateCode"}
            dt.Columns.Add(c)
        Next
        ' 電話 is "0900" plus the last four characters of DateCode, so DateCode must be at least
        ' four characters long or Substring throws. For example, "T4G20260101120000123" gives
        ' "09000123". 訂閱方案 is left empty, and 到期日 is today plus Days.
        dt.Rows.Add(Name, "0900" & DateCode.Substring(DateCode.Length - 4), Name & "@t4.test", Code, "", Today.ToString("yyyy/MM/dd"), Today.AddDays(Days).ToString("yyyy/MM/dd"), DateCode)
        Return dt
    End Function

    ''' <summary>The log after the first n rows, read on the UI thread while the scan may be logging.</summary>
    Protected Shared Function LogSince(n As Integer) As String
        Return AppFixture.Run(Function() AppFixture.LogSince(n))
    End Function

    Protected Shared Function Client(DateCode As String) As DataRow
        ' Rows.Find needs dt_Client to have a primary key, which these tests take to be DateCode.
        ' It returns Nothing when no such subscription exists.
        Return AppFixture.Run(Function() Table("dt_Client").Rows.Find(DateCode))
    End Function
End Class

''' <summary>
''' Tests in one xUnit collection share the AppFixture instance and do not run in parallel. That
''' matters here, because all peers share one host and WsPeer finds its port by difference.
''' </summary>
<Collection("App")>
Public Class ClientHostTests
    Inherits HostTestBase

    <Fact>
    Public Sub HostStartsOnceAndAnswersRequestsToTheCallerOnly()
        AppFixture.Run(Sub() My.MyProject.Forms.CTLogout.SetStart(True, ""))       ' a second start keeps the one host
        ' Reads from row 0, because the creation message appears only on the host's first start,
        ' which may have come in an earlier test.
        Dim Log = LogSince(0)
        Assert.Contains("策略管理平台建立成功。", Log)
        Assert.DoesNotContain("策略管理平台建立失敗。", Log)
        Assert.True(AppFixture.Run(Function() Main.Btn_Start.Checked))
        Using App As New WsPeer, Other As New WsPeer
            App.Send("取群組資料")
            Dim Group = App.Table("Group")
            Assert.NotNull(Group)
            Assert.True(Group.Columns.Contains("群組") AndAlso Group.Columns.Contains("部位exp"))
            App.Send("策略報價")
            Assert.NotNull(App.Table("OnceSignal"))
            App.Send("簡訊設定")
            Assert.True(App.Table("Notify").Columns.Contains("Token"))
            App.Send("取GroupView資料|T4_NoGroup")
            Assert.True(App.Table("ST_List").Columns.Contains("策略"))
            ' Waits only 1 s, because the absence of MyReport is the expected outcome.
            Assert.Null(App.Table("MyReport", 1))                                          ' no Report/<g>: nothing more
            AppFixture.Run(Sub()                                                            ' the replies leave the lists' sorted views to their grids
                               Assert.Same(Table("_dataTable").DefaultView, Main.BindingSource1.List)
                               Assert.Same(Table("dt_Group").DefaultView, Main.BindingSource_Group.List)
                           End Sub)
            ' The pause gives any misdirected reply time to arrive. After it, Take with 0 seconds
            ' checks the other peer once without waiting.
            Thread.Sleep(500)
            For Each Name As String In {"Group", "OnceSignal", "Notify", "ST_List"}
                Assert.Null(Other.Take(Name, 0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SubscriberLinksGetsBroadcastsNotifiesAndGoesOfflineOnClose()
        ' Codes are built from the clock, so rows left by earlier tests or runs cannot match.
        Dim Code = "T4LIC" & Now.ToString("HHmmssfff"), DateCode = "T4G" & Now.ToString("yyyyMMddHHmmssfff")
        Using Crm As New WsPeer, App As New WsPeer, Stranger As New WsPeer
            Crm.Send("連線CRM|T4_CRM")
            ' The host handles messages on its session thread and then in the program, so the
            ' result is polled rather than read at once.
            Assert.True(AppFixture.WaitFor(Function() Table("dt_CRMConnect").Rows.Find("T4_CRM") IsNot Nothing))
            Crm.Send(ClientTable("AddClient", "T4 Amy", Code, DateCode))
            Assert.True(AppFixture.WaitFor(Function() Table("dt_Client").Rows.Find(DateCode) IsNot Nothing))
            Assert.NotNull(Crm.Table("MonitorClient"))
            ' Log assertions below look only at rows added after this count.
            Dim n = AppFixture.LogCount()
            App.Send("下單機連線Adviser|" & Code & "|v9.1、A123")
            Assert.True(AppFixture.WaitFor(Function() Client(DateCode)("連線狀態") = True))
            Dim Row = Client(DateCode)
            ' PortID is the peer's own port, which ties the subscription to this connection.
            Assert.Equal(App.Port & ",v9.1,A123", Row("PortID") & "," & Row("版本") & "," & Row("帳號"))
            Assert.Contains("【訂閱】訂閱連線 - 姓名:T4 Amy", LogSince(n))
            ' The CRM receives a second MonitorClient once the subscriber links.
            Assert.NotNull(Crm.Table("MonitorClient"))

            App.Send("取訂閱資料|" & Code)
            Assert.NotNull(App.Table("OPCopyTrading"))
            Assert.Equal("T4 Amy", App.Table("SubSignal").Rows(0)("姓名"))

            ' broadcasts reach the linked subscriber only
            AppFixture.Run(Sub() Main.SetSelectPage("Btn_Client"))
            AppFixture.Run(Sub() Main.Btn_ReSendSignal.PerformClick())
            Assert.NotNull(App.Table("NewSignal"))
            Assert.Equal(Code, App.Table("SubSignal").Rows(0)("授權碼"))
            ' Stranger gets 1 s to show no NewSignal. By then any SubSignal would also have
            ' arrived, so that check does not wait.
            Assert.Null(Stranger.Take("NewSignal", 1))
            Assert.Null(Stranger.Take("SubSignal", 0))

            Dim Notify As New DataTable("NotifyList")
            Notify.Columns.Add("Token") : Notify.Columns.Add("訊息")
            Notify.Rows.Add("T4TOKEN", "T4 進場")
            App.Send(Notify)
            Assert.True(AppFixture.WaitFor(Function() File.Exists(AppFixture.ServicesLog) AndAlso File.ReadAllText(AppFixture.ServicesLog).Contains("message=【T4 Amy】T4 進場 authorization=Bearer T4TOKEN")))

            ' re-verify resets what is re-checked but keeps the link, so the request still reaches it
            AppFixture.Run(Sub() Main.Btn_Resert_Client.PerformClick())
            Assert.Equal("重新驗證|", App.Take("重新驗證|"))
            Assert.Null(Stranger.Take("重新驗證|", 0.5))
            ' After re-verify, 版本 is empty while PortID and 連線狀態 stay as they were.
            Assert.Equal(App.Port & ",True,", Client(DateCode)("PortID") & "," & Client(DateCode)("連線狀態") & "," & Client(DateCode)("版本"))

            n = AppFixture.LogCount()
            App.Dispose()
            ' Closing the peer is enough for the host to mark the subscription offline and clear
            ' its PortID.
            Assert.True(AppFixture.WaitFor(Function() Client(DateCode)("連線狀態") = False))
            Assert.Equal("", Client(DateCode)("PortID"))
            Assert.Contains("【訂閱】訂閱離線 - 姓名:T4 Amy", LogSince(n))
            Using Again As New WsPeer                                                       ' the keep-alive relinks without a log line
                n = AppFixture.LogCount()
                ' The keep-alive carries only the code and a version, with no account part.
                Again.Send("下單機連線AdviserKeepaLive|" & Code & "|v9.2")
                Assert.True(AppFixture.WaitFor(Function() Client(DateCode)("PortID") = Again.Port And Client(DateCode)("連線狀態") = True))
                Assert.DoesNotContain("訂閱連線", LogSince(n))
            End Using
            Crm.Send("離線CRM|T4_CRM")
            Assert.True(AppFixture.WaitFor(Function() Table("dt_CRMConnect").Rows.Find("T4_CRM") Is Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub CrmGetsListsRegistrationsAndLostLogs()
        ' A day log file is written as DataTable XML under Log/, named by the date. The far-past
        ' day keeps it apart from the program's own logs.
        Dim Lost As New DataTable("Log")
        For Each c As String In {"日期", "時間", "類別", "訊息"}
            Lost.Columns.Add(c)
        Next
        Lost.Rows.Add("1999/01/01", "09:00:00.000", "【系統】", "T4 lost row")
        Lost.WriteXml(AppFixture.Dir & "Log/19990101")
        Using Crm As New WsPeer, Other As New WsPeer
            Crm.Send("連線CRM|T4_CRM2")
            Assert.True(AppFixture.WaitFor(Function() Table("dt_CRMConnect").Rows.Find("T4_CRM2") IsNot Nothing))
            Crm.Send("訂閱清單CRM")
            Assert.True(Crm.Table("MonitorClient").Columns.Contains("DateCode"))
            Crm.Send("日誌明細CRM")
            ' 開啟監控 is expected from the monitoring start in the base constructor.
            Assert.Contains(Crm.Table("Log").Rows.Cast(Of DataRow), Function(r) r("訊息") = "開啟監控")
            ' The registration comes from a peer that is not the CRM, yet its log row is pushed to
            ' the CRM.
            Other.Send("下單機註冊Adviser|T4 Ben,ben@t4.test,0911000111")
            Assert.Contains(Crm.Table("NewApplyLog").Rows.Cast(Of DataRow), Function(r) r("類別") = "【註冊】" And r("訊息") = "註冊申請，T4 Ben,ben@t4.test,0911000111")
            Dim Days As New DataTable("LostLog")
            Days.Columns.Add("日期")
            Days.Rows.Add("19990101") : Days.Rows.Add("19990102")                          ' a day without a file is skipped
            Crm.Send(Days)
            ' Single holds only because 19990102 has no file, so just the one written row comes
            ' back.
            Assert.Equal("T4 lost row", Crm.Table("NewLostLog").Rows.Cast(Of DataRow).Single()("訊息"))
            Thread.Sleep(500)
            For Each Name As String In {"MonitorClient", "Log", "NewApplyLog", "NewLostLog"}
                Assert.Null(Other.Take(Name, 0))
            Next
            Crm.Send("離線CRM|T4_CRM2")
            Assert.True(AppFixture.WaitFor(Function() Table("dt_CRMConnect").Rows.Find("T4_CRM2") Is Nothing))
            ' After 離線CRM the same connection no longer gets lists, so the request goes unanswered
            ' for 1 s.
            Crm.Send("訂閱清單CRM")
            Assert.Null(Crm.Take("MonitorClient", 1))
        End Using
    End Sub
End Class

<Collection("App")>
Public Class DeviceTests
    Inherits HostTestBase

    ''' <summary>The AccINFO table an order device sends about its account.</summary>
    Shared Function AccInfo(No As String, Place As String, Money As Double, OnOff As Boolean) As DataTable
        ' The column types matter: 開關 and API連線 are Boolean, and the money columns are Double.
        Dim dt As New DataTable("AccINFO")
        For Each c As String In {"劵商", "帳號", "序號", "位置"}
            dt.Columns.Add(c)
        Next
        For Each c As String In {"開關", "API連線"}
            dt.Columns.Add(c, GetType(Boolean))
        Next
        For Each c As String In {"權益", "盈虧", "權益外", "盈虧外"}
            dt.Columns.Add(c, GetType(Double))
        Next
        ' Values follow column order: 序號 is No, 位置 is Place, both switches are OnOff, 權益 is Money,
        ' 盈虧 is 10 and the 外 columns are 0.
        dt.Rows.Add("T4券商", "T4-001", No, Place, OnOff, OnOff, Money, 10, 0, 0)
        Return dt
    End Function

    Shared Function Ctrl(Of T As Control)(Name As String) As T
        ' Searches all nested controls of the account panel. Single throws when the name is
        ' missing or repeated. The result is narrowed to T by implicit conversion, so a wrong T
        ' fails at the call.
        Return Main.FlowLayoutPanel_Account.Controls.Find(Name, True).Single()
    End Function

    Shared Function Device(No As String) As DataRow
        Return AppFixture.Run(Function() Table("dt_Account").Rows.Find(No))
    End Function

    Shared Function ActionPage() As String
        ' Gives "" when the action dialog is hidden, so a test can tell which page opened and that
        ' it closed again.
        Return AppFixture.Run(Function() If(My.MyProject.Forms.CTActionCenter2.Visible, My.MyProject.Forms.CTActionCenter2.TabControlExt_ActionCenter.SelectedTab.Name, ""))
    End Function

    <Fact>
    Public Sub DeviceReportBuildsItsPanelUpdatesItAndTakesStartStop()
        Dim No = "T4DEV" & Now.ToString("HHmmssfff"), Place = "C:\Program Files\" & No & "\T4.exe"
        Using Dev As New WsPeer, Other As New WsPeer
            Dev.Send(AccInfo(No, Place, 1000, False))
            Assert.True(AppFixture.WaitFor(Function() Device(No) IsNot Nothing))
            Try
                AppFixture.Run(Sub()
                                   Main.SetSelectPage("Btn_Account")
                                   Dim Pn = Main.FlowLayoutPanel_Account.Controls("AccPn_" & No)
                                   ' Strips No from each child name and drops empty names and the
                                   ' three buttons this test skips. What remains is compared in
                                   ' order, so the layout order is checked too.
                                   Dim Names = Function(c As Control) c.Controls.Cast(Of Control).Select(Function(x) x.Name.Replace(No, "")).Where(Function(x) x <> "" And x <> "AccDel_" And x <> "AccShow_" And x <> "AccHide_")
                                   Assert.Equal({"AccBroker_", "AccNo_", "AccMoney_", "AccProfit_", "AccMoneyF_", "AccProfitF_", "AccBrokerStatus_", "AccBrokerStatusBtn_", "AccPnBottom_"}, Names(Pn))
                                   Assert.Equal({"AccPnBottomTop_", "AccStart_", "AccStop_", "AccChart_"}, Names(Pn.Controls("AccPnBottom_" & No)))
                                   Assert.Equal({"AccOpen_", "AccExit_"}, Names(Pn.Controls("AccPnBottom_" & No).Controls("AccPnBottomTop_" & No)))
                                   Assert.Equal("T4券商", Ctrl(Of Control)("AccBroker_" & No).Text)
                                   Assert.Equal("1000", Ctrl(Of Control)("AccMoney_" & No).Text)
                                   Assert.True(Main.FlowLayoutPanel_Broker.Controls.ContainsKey("T4券商"))
                                   Assert.True(Ctrl(Of Guna.UI2.WinForms.Guna2GradientButton)("AccOpen_" & No).Checked)
                               End Sub)
                Assert.Equal(Dev.Port & ",True", Device(No)("PortID") & "," & Device(No)("連線"))
                ' The new device is saved to DB/UserAccount.
                Assert.Contains(No, File.ReadAllText(AppFixture.Dir & "DB/UserAccount"))

                ' a known 序號 updates the same panel
                Dev.Send(AccInfo(No, Place, 2500, True))
                Assert.True(AppFixture.WaitFor(Function() Ctrl(Of Control)("AccMoney_" & No).Text = "2500"))
                AppFixture.Run(Sub()
                                   ' The False flag searches only top level, proving the second
                                   ' report reused the panel instead of adding one.
                                   Assert.Single(Main.FlowLayoutPanel_Account.Controls.Find("AccPn_" & No, False))
                                   Assert.True(Ctrl(Of Guna.UI2.WinForms.Guna2GradientButton)("AccStart_" & No).Checked)
                                   Assert.False(Ctrl(Of Guna.UI2.WinForms.Guna2GradientButton)("AccStop_" & No).Checked)
                                   Assert.Equal("連線中", Ctrl(Of Control)("AccBrokerStatus_" & No).Text)
                               End Sub)

                ' link state
                Dev.Send("下單機離線|" & No)
                Assert.True(AppFixture.WaitFor(Function() Device(No)("連線") = False))
                Assert.False(AppFixture.Run(Function() Table("dt_OrderMachine").Rows.Find(Dev.Port)("連線")))
                Dev.Send("下單機連線|" & No)
                Assert.True(AppFixture.WaitFor(Function() Device(No)("連線") = True AndAlso Table("dt_OrderMachine").Rows.Find(Dev.Port)("連線") = True))

                ' start asks the 免責聲明 first; stop goes at once; only to this device
                WelviTix.GV_SetNamedString(Place, "連線中")
                AppFixture.Run(Sub() Ctrl(Of Button)("AccStart_" & No).PerformClick())
                Assert.Equal("免責聲明", ActionPage())
                Assert.Null(Dev.Take("Start下單機", 0.5))
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_TradSwitch_OK.PerformClick())
                Assert.Equal("Start下單機", Dev.Take("Start下單機"))
                Assert.Equal("", ActionPage())
                ' Each entry is "button prefix:expected command", split on the colon.
                For Each Cmd As String In {"AccStop_:Stop下單機", "AccShow_:顯示下單機", "AccHide_:隱藏下單機", "AccOpen_:顯示下單機"}   ' open: already 連線中, so shown
                    AppFixture.Run(Sub() Ctrl(Of Button)(Cmd.Split(":"c)(0) & No).PerformClick())
                    Assert.Equal(Cmd.Split(":"c)(1), Dev.Take(Cmd.Split(":"c)(1)))
                Next
                AppFixture.Run(Sub() Ctrl(Of Button)("AccExit_" & No).PerformClick())
                Assert.Equal("設備登出", ActionPage())
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_Device_Exit_OK.PerformClick())
                Assert.Equal("離開下單機", Dev.Take("離開下單機"))
                ' the broker button hides and shows its devices
                AppFixture.Run(Sub() CType(Main.FlowLayoutPanel_Broker.Controls("T4券商"), Button).PerformClick())
                Assert.False(AppFixture.Run(Function() Main.FlowLayoutPanel_Account.Controls("AccPn_" & No).Visible))
                AppFixture.Run(Sub() CType(Main.FlowLayoutPanel_Broker.Controls("T4券商"), Button).PerformClick())
                Assert.True(AppFixture.Run(Function() Main.FlowLayoutPanel_Account.Controls("AccPn_" & No).Visible))
                Assert.Null(Other.Take("Start下單機", 0))
                Assert.Null(Other.Take("Stop下單機", 0))

                ' a device that is running can't be deleted; one not running ("已登出") can't start
                AppFixture.Run(Sub() Ctrl(Of Button)("AccDel_" & No).PerformClick())
                Assert.Equal("設備使用", ActionPage())
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_DeviceUsing_OK.PerformClick())
                WelviTix.GV_SetNamedString(Place, "已登出")
                AppFixture.Run(Sub() Ctrl(Of Button)("AccStart_" & No).PerformClick())
                Assert.Equal("設備未連", ActionPage())
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_NotConnect_OK.PerformClick())
                Assert.NotNull(Device(No))
            Finally
                ' Runs even when an assert fails, so later tests do not find this device's row or
                ' panel.
                AppFixture.Run(Sub() Main.SetDevice_Del(Table("dt_Account").Rows.Find(No)))
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AddDeviceCopiesItsProgramOpenStartsItAndDeleteRemovesIt()
        Directory.CreateDirectory(AppFixture.Dir & "Device")
        File.Copy(AppFixture.Dir & "explorer.exe", AppFixture.Dir & "Device/CT策略交易平台.exe", True)   ' a managed program: the explorer stand-in, which writes explorer.log when run
        Dim Before = AppFixture.Run(Function() Table("dt_Account").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("序號"))).ToArray())
        AppFixture.Run(Sub() Main.SetSelectPage("Btn_Account"))
        AppFixture.Run(Sub() Main.Btn_Add_Device.PerformClick())
        Assert.Equal("設備新增", ActionPage())
        ' Choosing the futures button adds the device and closes the dialog.
        AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_Futures.PerformClick())
        Assert.Equal("", ActionPage())
        Dim Row = AppFixture.Run(Function() Table("dt_Account").Rows.Cast(Of DataRow).Single(Function(r) Not Before.Contains(r("序號"))))
        Dim No As String = Row("序號")
        ' The new 序號 is the program name followed by 14 digits.
        Assert.Matches("^CT策略交易平台\d{14}$", No)
        Assert.Equal("C:\Program Files\" & No & "\CT策略交易平台.exe", Row("位置"))
        ' A fresh device counts as exited (離開) and not linked (連線).
        Assert.True(Row("離開") And Not Row("連線"))
        Dim Copied = AppFixture.Dir & "C:/Program Files/" & No & "/CT策略交易平台.exe"           ' MONO_IOMAP maps \ but keeps the drive letter as a folder
        Assert.True(File.Exists(Copied))
        Assert.Contains(No, File.ReadAllText(AppFixture.Dir & "DB/UserAccount"))
        Assert.True(AppFixture.Run(Function() Main.FlowLayoutPanel_Account.Controls.ContainsKey("AccPn_" & No)))

        ' The log is removed first, so its reappearance proves the open button ran the copied
        ' program.
        File.Delete(AppFixture.Dir & "explorer.log")
        Dim n = AppFixture.LogCount()
        AppFixture.Run(Sub() Ctrl(Of Button)("AccOpen_" & No).PerformClick())
        Assert.True(AppFixture.WaitFor(Function() File.Exists(AppFixture.Dir & "explorer.log")))     ' the copy ran
        Assert.Equal("開啟中", WelviTix.GV_GetNamedString(Row("位置"), ""))
        Assert.DoesNotContain("異常", LogSince(n))
        WelviTix.GV_SetNamedString(Row("位置"), "已登出")                                          ' as the device program does when it exits

        AppFixture.Run(Sub() Ctrl(Of Button)("AccDel_" & No).PerformClick())
        Assert.Equal("設備刪除", ActionPage())
        AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_Device_Del_OK.PerformClick())
        Assert.Null(Device(No))
        Assert.False(AppFixture.Run(Function() Main.FlowLayoutPanel_Account.Controls.ContainsKey("AccPn_" & No)))
        ' Delete removes the device's copied program folder as well as its row, panel, saved entry
        ' and log line.
        Assert.False(Directory.Exists(Path.GetDirectoryName(Copied)))
        Assert.DoesNotContain(No, File.ReadAllText(AppFixture.Dir & "DB/UserAccount"))
        Assert.Contains("刪除一台下單設備，【" & No & "】", LogSince(n))
    End Sub

    <Fact>
    Public Sub EditionLimitRefusesAnotherDevice()
        ' The device added here ensures at least one exists, so the 體驗版 limit of one is already
        ' reached.
        Dim No = "T4LIM" & Now.ToString("HHmmssfff")
        Using Dev As New WsPeer
            Dev.Send(AccInfo(No, "C:\Program Files\" & No & "\T4.exe", 1, False))
            Assert.True(AppFixture.WaitFor(Function() Device(No) IsNot Nothing))
            Try
                My.MySettings.Default.Software_Ver = "體驗版"
                AppFixture.Run(Sub() Main.SetSelectPage("Btn_Account"))
                AppFixture.Run(Sub() Main.Btn_Add_Device.PerformClick())
                Assert.Equal("設備上限", ActionPage())
                Assert.Contains("體驗版上限 : 1台", AppFixture.Run(Function() My.MyProject.Forms.CTActionCenter2.Lab_Device_LimintQty.Text))
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Lab_Device_LimitQty_OK.PerformClick())
                Assert.Equal("", ActionPage())
                My.MySettings.Default.Software_Ver = "專業版"
                AppFixture.Run(Sub() Main.Btn_Add_Device.PerformClick())
                Assert.Equal("設備新增", ActionPage())
                ' Closes the dialog without adding a device.
                AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.ImgBtn_Exit.PerformClick())
            Finally
                My.MySettings.Default.Software_Ver = "專業版"
                AppFixture.Run(Sub() Main.SetDevice_Del(Table("dt_Account").Rows.Find(No)))
            End Try
        End Using
    End Sub
End Class

<Collection("App")>
Public Class ClientListTests
    Inherits HostTestBase

    Shared Function Add(Name As String, DateCode As String, Days As Integer) As DataRow
        Return AppFixture.Run(Function()
                                  ' Adds through the program's own method, bypassing the dialog
                                  ' and the CRM. Every client gets code "T4", and only DateCode
                                  ' keeps them apart.
                                  Main.SetAddClient(ClientTable("AddClient", Name, "T4", DateCode, Days).Rows(0))
                                  Return Table("dt_Client").Rows.Find(DateCode)
                              End Function)
    End Function

    ''' <summary>The DateCodes the client grid shows.</summary>
    Shared Function Shown() As String()
        ' Column58 holds the DateCode. This reads the grid directly, so callers wrap it in
        ' AppFixture.Run.
        Return Main.DataGridView_Client.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Column58").Value)).ToArray()
    End Function

    <Fact>
    Public Sub AddClientDialogAddsASubscriptionOnAGroupPlan()
        ' Only fetches the table references here. Rows are changed inside Run on the UI thread.
        Dim Groups = Table("dt_Group"), Clients = Table("dt_Client"), Plan As DataRow = Nothing
        Try
            AppFixture.Run(Sub()
                               My.MyProject.Forms.CTLogout.SetStart(False, "")             ' the scan would drop a group without strategies
                               Plan = Groups.NewRow
                               ' The group row is added directly, and SetSubItem rebuilds the plan
                               ' lists from dt_Group.
                               Plan("群組") = "T4_Plan" : Plan("序號") = 99999
                               Groups.Rows.Add(Plan)
                               Main.SetSubItem()
                               Main.SetSelectPage("Btn_Client")
                           End Sub)
            AppFixture.Run(Sub() Main.Btn_Add_Client.PerformClick())
            AppFixture.Run(Sub()
                               Dim Dialog = My.MyProject.Forms.CTAddClient
                               Assert.True(Dialog.Visible)
                               Assert.Equal("訂閱方案", Main.Cmb_Client_SubItem.Items(0))
                               Assert.Equal("T4_Plan", Main.Cmb_Client_SubItem.Items(Main.Cmb_Client_SubItem.Items.Count - 1))
                               ' The dialog's plan list equals the main list without its leading
                               ' "訂閱方案" entry.
                               Assert.Equal(Main.Cmb_Client_SubItem.Items.Cast(Of Object).Skip(1), Dialog.Cmb_SubItem.Items.Cast(Of Object))
                               Dialog.TB_Name.Text = "T4 Cara" : Dialog.TB_Mail.Text = "cara@t4.test" : Dialog.TB_Phone.Text = "0922333444"
                               Dialog.TB_Account.Text = "C01" : Dialog.TB_LicensCode.Text = "T4CARA" : Dialog.TB_Qty.Text = "3"
                               Dialog.Cmb_SubItem.SelectedItem = "T4_Plan"
                               Dialog.Btn_OK.PerformClick()
                               Assert.False(Dialog.Visible)
                           End Sub)
            Dim Row = AppFixture.Run(Function() Clients.Select("姓名='T4 Cara'").Single())
            ' 到期日 is one calendar month ahead, so 剩餘天數 is 28 to 31 depending on the month.
            Dim Days = (Today.AddMonths(1) - Today).Days
            Assert.Equal(String.Join(",", "0922333444", "cara@t4.test", "C01", "T4CARA", "T4_Plan", "3", Today.ToString("yyyy/MM/dd"), Today.AddMonths(1).ToString("yyyy/MM/dd"), Days, True, False, False),
                         String.Join(",", {"電話", "信箱", "帳號", "授權碼", "訂閱方案", "口數", "開通日", "到期日", "剩餘天數", "會期狀態", "即將到期", "連線狀態"}.Select(Function(c) Row(c).ToString)))
            Assert.Contains("T4 Cara", File.ReadAllText(AppFixture.Dir & "DB/UserClient"))

            ' the chosen plan stays while its group exists, and goes with it
            AppFixture.Run(Sub()
                               Main.Cmb_Client_SubItem.SelectedItem = "T4_Plan"
                               Main.SetSubItem()
                               Assert.Equal("T4_Plan", Main.Cmb_Client_SubItem.Text)
                               ' Plan is cleared so the Finally block does not call Delete on the
                               ' row a second time.
                               Plan.Delete() : Plan = Nothing
                               Main.SetSubItem()
                               Assert.Equal(0, Main.Cmb_Client_SubItem.SelectedIndex)
                               Assert.False(Main.Cmb_Client_SubItem.Items.Contains("T4_Plan"))
                           End Sub)
        Finally
            AppFixture.Run(Sub()
                               If Plan IsNot Nothing Then Plan.Delete() : Main.SetSubItem()
                           End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub CrmAddsUpdatesAndDeletesSubscriptionsByDateCode()
        Dim DateCode = "T4C" & Now.ToString("yyyyMMddHHmmssfff")
        Using Crm As New WsPeer
            Crm.Send(ClientTable("AddClient", "T4 Dan", "T4DAN", DateCode, 10))
            Assert.True(AppFixture.WaitFor(Function() Client(DateCode) IsNot Nothing))
            Dim n = AppFixture.LogCount()
            ' A second AddClient with the same DateCode changes the days left to 3, which also
            ' counts as 即將到期 (expiring soon).
            Crm.Send(ClientTable("AddClient", "T4 Dan", "T4DAN", DateCode, 3))                   ' the same DateCode updates it
            Assert.True(AppFixture.WaitFor(Function() Client(DateCode)("剩餘天數") = "3"))
            Assert.Single(AppFixture.Run(Function() Table("dt_Client").Select("姓名='T4 Dan'")))
            Assert.True(Client(DateCode)("即將到期"))
            Assert.Contains("【訂閱】更新訂閱 - 姓名:T4 Dan", LogSince(n))
            Dim Del = ClientTable("DelClient", "T4 Dan", "T4DAN", DateCode)
            ' The second row's DateCode matches no subscription. The test only needs the delete of
            ' the first row to go through.
            Del.Rows.Add("x", "x", "x", "x", "", "", "", "T4_Unknown")                         ' an unknown DateCode is skipped
            Crm.Send(Del)
            Assert.True(AppFixture.WaitFor(Function() Client(DateCode) Is Nothing))
            Assert.Contains("【訂閱】刪除訂閱 - 姓名:T4 Dan", LogSince(n))
            Assert.DoesNotContain(DateCode, File.ReadAllText(AppFixture.Dir & "DB/UserClient"))
            Crm.Send(New ArrayList From {"AddClient"})                                        ' a frame that holds no table is refused unread
            ' Calls AppFixture.LogSince directly, because WaitFor already runs its condition on
            ' the UI thread.
            Assert.True(AppFixture.WaitFor(Function() AppFixture.LogSince(n).Contains("SerializationException: System.Collections.ArrayList")))
        End Using
    End Sub

    <Fact>
    Public Sub DueDaysMarkExpiredExpiringAndValidAndCountTheTiles()
        Dim Code = "T4D" & Now.ToString("yyyyMMddHHmmssfff")
        ' Reads the four count labels as integers. Tests compare changes against Before, because
        ' clients from other tests may remain.
        Dim Tiles = Function() AppFixture.Run(Function() {Main.Lab_OverTimeQty, Main.Lab_DuedayQty, Main.Lab_ValidQty, Main.Lab_OfflineQty}.Select(Function(l) CInt(l.Text)).ToArray())
        Dim Before = Tiles()
        Dim Rows = {Add("T4 Exp", Code & "1", -1), Add("T4 Soon", Code & "2", 7), Add("T4 Ok", Code & "3", 8)}
        Try
            ' -1 days is expired. 7 days is both valid and expiring. 8 days is valid but not yet
            ' expiring, so 7 is the last day counted as expiring.
            Assert.Equal({"-1,False,False", "7,True,True", "8,False,True"}, Rows.Select(Function(r) r("剩餘天數") & "," & r("即將到期") & "," & r("會期狀態")))
            Assert.All(Rows, Sub(r) Assert.IsType(Of Byte())(r("會期狀態Img")))
            Dim After = Tiles()
            ' The three new rows add one expired, one expiring, two valid (7 and 8 days) and three
            ' offline, since none is linked.
            Assert.Equal({1, 1, 2, 3}, After.Select(Function(v, i) v - Before(i)))
            AppFixture.Run(Sub()
                               Assert.Equal("已到期 " & After(0), Main.Btn_Client_TimeOut.Text)
                               Assert.Equal("到期帳戶  " & After(0) & "/" & Table("dt_Client").Select().Length, Main.TB_OverTimeQty.Text)
                               ' The bar is valid rows ×100 / all rows, rounded by CInt. For
                               ' example, 2 valid of 3 gives 66.67, shown as 67.
                               Assert.Equal(CInt(After(2) * 100 / Table("dt_Client").Select().Length), Main.ProgressBar_ValidQty.Value)
                               ' a day later (as the scan finds it) the 8-day subscription is within 7 days
                               Rows(2)("到期日") = Today.AddDays(6).ToString("yyyy/MM/dd")
                               ' Recomputes the days from the edited 到期日, just as the scan would.
                               Main.SetDuedays(False)
                           End Sub)
            Assert.Equal("6,True", Rows(2)("剩餘天數") & "," & Rows(2)("即將到期"))
            Assert.Equal(After(1) + 1, Tiles()(1))
        Finally
            ' Removes the three rows even when an assert fails.
            AppFixture.Run(Sub() Main.SetDelete_Client(Rows))
        End Try
    End Sub

    <Fact>
    Public Sub FiltersNarrowTheGridAndSelectedSubscriptionsAreDeletedOnTheDeletePage()
        Dim Code = "T4F" & Now.ToString("yyyyMMddHHmmssfff")
        ' One subscription expired two days ago and one has 30 days left.
        Add("T4 Old", Code & "1", -2) : Add("T4 Cur", Code & "2", 30)
        Dim Mine = {Code & "1", Code & "2"}
        AppFixture.Run(Sub() Main.SetSelectPage("Btn_Client"))
        ' Each entry is "filter button suffix:expected endings". The endings are the last
        ' characters of this test's DateCodes that stay visible, sorted. For example, TimeOut
        ' shows only the expired "1". Online shows neither, since no client is linked.
        For Each f As String In {"ALL:12", "Online:", "Offline:12", "ComingSoon:", "TimeIN:2", "TimeOut:1"}
            AppFixture.Run(Sub() CType(Main.Page_Client.Controls.Find("Btn_Client_" & f.Split(":"c)(0), True)(0), Button).PerformClick())
            Assert.Equal(f.Split(":"c)(1), String.Concat(AppFixture.Run(Function() Shown()).Where(Function(d) Mine.Contains(d)).Select(Function(d) d.Last()).OrderBy(Function(c) c)))
        Next
        AppFixture.Run(Sub() Main.Btn_Client_ALL.PerformClick())
        ' The first click selects every shown row and the label counts them. The second click
        ' clears the selection.
        AppFixture.Run(Sub() Main.Btn_Client_SelectAll.PerformClick())                          ' all shown, then none
        Assert.Equal("選取" & AppFixture.Run(Function() Main.DataGridView_Client.Rows.Count) & "個項目", AppFixture.Run(Function() Main.Lab_Client_SelectQty.Text))
        AppFixture.Run(Sub() Main.Btn_Client_SelectAll.PerformClick())
        Assert.Equal("選取", AppFixture.Run(Function() Main.Lab_Client_SelectQty.Text))

        AppFixture.Run(Sub() Main.Btn_Client_Filter.PerformClick())                             ' nothing selected: the sort panel
        Assert.True(AppFixture.Run(Function() Main.pnClientSort.Visible))
        Dim Orders As New List(Of String)                                                       ' the name header sorts one way, then the other
        For i As Integer = 1 To 2
            ' Only the set of the two orders is asserted, not which click gives which.
            AppFixture.Run(Sub() Main.Btn_Client_Name.PerformClick())
            Orders.Add(String.Concat(AppFixture.Run(Function() Shown()).Where(Function(d) Mine.Contains(d)).Select(Function(d) d.Last())))
        Next
        Assert.Equal({"12", "21"}, Orders.OrderBy(Function(o) o))
        ' Sort is read after the second click. If the first click was ascending ("21"), the
        ' current sort must be 姓名 DESC, and the reverse also holds.
        Assert.Equal(Orders(0) = "21", AppFixture.Run(Function() Table("dt_Client").DefaultView.Sort) = "姓名 DESC")   ' T4 Cur (2) before T4 Old (1) when ascending
        AppFixture.Run(Sub() Main.Btn_Client_Filter.PerformClick())
        Assert.False(AppFixture.Run(Function() Main.pnClientSort.Visible))

        Dim ClickSelect = Sub(DateCode As String)
                              ' Invokes DataGridView's protected OnCellContentClick by reflection
                              ' on column 0 of the row showing DateCode.
                              AppFixture.Run(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.DataGridView_Client, {New DataGridViewCellEventArgs(0, Array.IndexOf(Shown(), DateCode))}))
                          End Sub
        ' Row 1 is clicked once and row 2 three times, an odd count, so both end up selected.
        ClickSelect(Code & "1") : ClickSelect(Code & "2") : ClickSelect(Code & "2") : ClickSelect(Code & "2")   ' a second click clears it
        Assert.Equal("選取2個項目", AppFixture.Run(Function() Main.Lab_Client_SelectQty.Text))
        AppFixture.Run(Sub() Main.Btn_Client_Filter.PerformClick())
        Assert.Equal("訂閱刪除", DeviceTests.ActionPage())
        Assert.False(AppFixture.Run(Function() Main.Btn_Start.Checked))                            ' monitoring waits for the answer
        Dim n = AppFixture.LogCount()
        AppFixture.Run(Sub() My.MyProject.Forms.CTActionCenter2.Btn_Del_Client_OK.PerformClick())
        Assert.Null(Client(Code & "1"))
        Assert.Null(Client(Code & "2"))
        Assert.Contains("【訂閱】刪除訂閱 - 姓名:T4 Old", LogSince(n))
        Assert.Equal("", DeviceTests.ActionPage())
        Assert.True(AppFixture.Run(Function() Main.Btn_Start.Checked))
        Assert.Equal("選取", AppFixture.Run(Function() Main.Lab_Client_SelectQty.Text))
    End Sub
End Class
