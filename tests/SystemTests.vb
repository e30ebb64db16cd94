Imports System.Net.WebSockets
Imports System.Text
Imports System.Threading
Imports OblaVik.AppFixture
Imports OblaVik.SystemTestHelp

''' <summary>Helpers of the system tests (areas A, H, I); every member is used on the UI thread inside Run.</summary>
Friend Class SystemTestHelp
    ''' <summary>A column's values in the rows a binding source shows.</summary>
    Shared Function Rows(bs As BindingSource, column As String) As String()
        ' Enumerating the BindingSource gives only the rows that pass its current Filter, in its
        ' current sort order. The asserts therefore check what the page shows, not the whole
        ' table.
        Return bs.Cast(Of DataRowView).Select(Function(r) CStr(r(column))).ToArray()
    End Function

    ''' <summary>
    ''' Returns the project's default form instances, so every helper and test reads the same form
    ''' objects that the running program shows.
    ''' </summary>
    Shared Function Forms() As My.MyProject.MyForms
        Return My.MyProject.Forms
    End Function

    ''' <summary>A user's click on a control that has no PerformClick (MaterialSwitch check boxes).</summary>
    Shared Sub ClickOn(c As Control)
        ' OnClick is protected, so it is reached through reflection. This raises the control's
        ' Click handlers as a user click would, without any mouse-down or mouse-up events. The
        ' tests rely on it to flip a switch through its own click handling.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Monitoring counts as on exactly when the main window's scan timer is enabled.
    ''' </summary>
    Shared Function Monitoring() As Boolean
        Return Main.Timer_Runing.Enabled
    End Function

    Shared Sub StopMonitoring()
        ' Stops in either case: the timer running, or the logout panel's switch left checked. A
        ' half-set state, with the switch on and the timer off, is reset too.
        If Monitoring() OrElse Forms.CTLogout.Switch_Start.Checked Then Forms.CTLogout.SetStart(False, "")
    End Sub

    ''' <summary>The page the confirmation dialog shows, or "" when it is hidden.</summary>
    Shared Function ActionPage() As String
        ' While the dialog is hidden this gives "" even though its tab control still has a
        ' selected tab. A test can therefore compare against "" to mean "no confirmation open".
        With Forms.CTActionCenter2
            Return If(.Visible, .TabControlExt_ActionCenter.SelectedTab.Name, "")
        End With
    End Function

    Shared Function StrategyRow(name As String) As DataRow
        ' Rows.Find searches by the table's primary key, so the name must match that key column
        ' exactly. It gives Nothing when no row has it.
        Return Field(Of DataTable)("_dataTable").Rows.Find(name)
    End Function

    ''' <summary>Adds strategies to the list as the add dialog does (SetAddList), each from its strategy file.</summary>
    Shared Sub AddStrategies(ParamArray names As String())
        ' Names already present in the list are skipped. Calling this again in a later test, or
        ' after a restart, adds no duplicate rows.
        Dim List As New ArrayList
        For Each n In names
            If StrategyRow(n) Is Nothing Then List.Add(File.ReadAllText(AppFixture.Dir & "Strategy/" & n & ".txt"))
        Next
        Main.SetAddList(List, False)
    End Sub

    Shared Sub EnsureHost()
        ' Tests call this before SetStart(True, ...). Starting monitoring then has a host to work
        ' with.
        Main.CreateHost()
    End Sub

    Shared Function ServicesLines(pattern As String) As String()
        ' A services log that has not been written yet counts as no lines. Counting calls such as
        ' ServicesLines(...).Length start from zero instead of throwing.
        If Not File.Exists(ServicesLog) Then Return {}
        ' Matching is by substring and keeps file order. Tests can count calls before and after an
        ' action and take the new ones with Skip.
        Return File.ReadAllLines(ServicesLog).Where(Function(l) l.Contains(pattern)).ToArray()
    End Function

    ''' <summary>After a logout to the login window: the one grant path brings the main window back.</summary>
    Shared Sub GrantLogin()
        ' Grants the login with an end day far ahead. The expiry scan then leaves later tests
        ' alone, and the final check of ExpiredLicenceStopsMonitoringAndLogsOut compares
        ' Lab_StopDay against this same value.
        Forms.CTLogin.SetLoginOK("專業版", "2099/12/31")
    End Sub
End Class

''' <summary>
''' Every class in the "App" collection drives the one running application. xUnit runs tests of one
''' collection one after another, never in parallel, so the shared forms and settings are not
''' touched concurrently.
''' </summary>
<Collection("App")>
Public Class SystemStartTests
    <Fact>
    Public Sub LoginIsRefusedByTheLicenceServer()
        Dim Url As String = My.MySettings.Default.Licence_Url
        Try
            ' Two passes over the same login steps. The configured server answers with a refusal;
            ' a free port has nothing listening, so the request itself fails.
            For Each Server In {Url, "http://127.0.0.1:" & FreePort() & "/licence"}  ' refusing, then unreachable
                My.MySettings.Default.Licence_Url = Server
                Run(Sub()
                    Main.Hide()
                    With Forms.CTLogin
                        .Show()
                        .TB_Account.Text = "t1_user"
                        .TB_Password.Text = "t1_pw"
                        .Btn_Login.PerformClick()
                    End With
                End Sub)
                ' The failure text arrives after the login request returns. It is awaited outside
                ' Run, so the UI thread stays free to handle the reply.
                Assert.True(WaitFor(Function() Forms.CTLogin.Lab_LoginMsg.Text.StartsWith("登入失敗")))
                Run(Sub()
                    ' Ties the exact text to the server. For the refusing server the label reads
                    ' just "登入失敗"; for the unreachable port it only starts with it and carries
                    ' more. The flags are equal on both passes: (True, True), then (False, False).
                    Assert.Equal(Server = Url, Forms.CTLogin.Lab_LoginMsg.Text = "登入失敗")
                    Assert.False(Main.Visible)
                    Assert.True(Forms.CTLogin.Visible AndAlso Forms.CTLogin.Btn_Login.Enabled)
                End Sub)
            Next
            ' The logged request line must name the account and must not contain the password
            ' anywhere.
            Assert.Contains(ServicesLines("POST /licence"), Function(l) l.Contains("account=t1_user") AndAlso Not l.Contains("t1_pw"))
        Finally
            ' Restores the URL and grants the login even when an assertion failed. Later tests in
            ' the collection then find the main window shown again.
            My.MySettings.Default.Licence_Url = Url
            Run(Sub() GrantLogin())
        End Try
        Run(Sub() Assert.True(Main.Visible))
    End Sub

    <Fact>
    Public Sub MissingComponentsAreDownloadedOnceFromTheDownloadAddress()
        Dim Folder As String = AppFixture.Dir & "C:/Program Files/TS Support/MultiCharts64/"  ' as MONO_IOMAP maps the program's path
        ' These bytes are only compared back after the download, so any content serves.
        Dim Bytes As Byte() = {71, 86, 0, 1, 255}
        Directory.CreateDirectory(AppFixture.Dir & "files")
        ' The served name is lower case while the program's file is GlobalVariable.dll. The
        ' request lines checked below show the names asked for in lower case.
        File.WriteAllBytes(AppFixture.Dir & "files/globalvariable.dll", Bytes)
        Directory.CreateDirectory(Folder)
        ' All three are removed so each counts as missing. File.Delete does not throw for a file
        ' that is already absent.
        For Each f In {"GlobalVariable.dll", "CTOutput64.dll", "CTOutput32.dll"}
            File.Delete(Folder & f)
        Next
        ' A distinct row is written first because Log_Add skips a repeat of the last row. The 404
        ' message checked below is then not dropped when an earlier test ended on the same text.
        Run(Sub() Main.Log_Add("系統", "T1元件", False, False))
        Dim n As Integer = LogCount(), Gets As Integer = ServicesLines("GET /files/").Length
        Run(Sub() Main.GetAPPObject())
        Assert.Equal(Bytes, File.ReadAllBytes(Folder & "GlobalVariable.dll"))
        ' Exactly one GET per missing file: three in all.
        Assert.Equal(Gets + 3, ServicesLines("GET /files/").Length)
        ' the names not served end in the code's own row (the second, the same message, is a repeat) and leave no file
        Assert.Equal({"【異常】取得物件程序，The remote server returned an error: (404) Not Found."}, LogSince(n).Split(CChar(vbLf)))
        ' A 404 leaves no partial file behind, so the next start still sees these two as missing.
        Assert.False(File.Exists(Folder & "CTOutput64.dll") OrElse File.Exists(Folder & "CTOutput32.dll"))
        Run(Sub() Main.GetAPPObject())  ' as at the next start: only the names still missing are asked for
        ' Column 1 of each tab-separated services line is the request. Only the two names still
        ' missing are asked for again, in the same order as before.
        Assert.Equal({"GET /files/ctoutput64.dll", "GET /files/ctoutput32.dll"}, ServicesLines("GET /files/").Skip(Gets + 3).Select(Function(l) l.Split(CChar(vbTab))(1)))
    End Sub

    <Fact>
    Public Sub OpenOnceCheckSharesTheStatusWithAnotherInstance()
        Dim Key As String = Field(Of String)("UpdateKey")
        ' The status is read through WelviTix named strings under the key kept in the window's
        ' UpdateKey field.
        Assert.Equal("連線中", WelviTix.GV_GetNamedString(Key, ""))  ' set by the running window's Shown
        Try
            ' a second instance started while the status reads 連線中 is refused (its message box closed here)
            Dim Shown As Boolean = False
            ' GetOpenOnceStatus blocks in a modal message box while the status reads 連線中. A
            ' Windows Forms timer ticks inside that modal loop on the UI thread, closes every
            ' modal form it finds, and records in Shown that the box appeared.
            Dim Refused As Boolean = Run(Function()
                Dim T As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler T.Tick, Sub()
                    For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If F.Modal Then Shown = True : F.Close()
                    Next
                End Sub
                T.Start()
                Dim R As Boolean = Main.GetOpenOnceStatus()
                T.Dispose()
                Return R
            End Function)
            Assert.True(Shown)
            ' False is the refusal. After it, the status reads 釋放軟體狀態, and a second check then
            ' passes.
            Assert.False(Refused)
            Assert.Equal("釋放軟體狀態", WelviTix.GV_GetNamedString(Key, ""))
            Assert.True(Run(Function() Main.GetOpenOnceStatus()))

            ' another process: a real second instance started after a logout marks itself 連線中
            WelviTix.GV_SetNamedString(Key, "已登出")
            ' Starts a real second program through mono in the program's folder. Output is
            ' redirected, so nothing is written to the test console.
            Dim Child = Process.Start(New ProcessStartInfo("mono", """" & AppFixture.Dir & "OblaVik.exe""") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .WorkingDirectory = AppFixture.Dir})
            Try
                Dim Until = Now.AddSeconds(30)
                ' Polls every 100 ms for up to 30 s. It stops early if the child exits, so a child
                ' that fails at start ends the wait at once.
                Do Until WelviTix.GV_GetNamedString(Key, "") = "連線中" OrElse Now > Until OrElse Child.HasExited
                    Thread.Sleep(100)
                Loop
                Assert.Equal("連線中", WelviTix.GV_GetNamedString(Key, ""))
            Finally
                ' The child is killed in any case so it cannot keep changing the shared status
                ' after the test.
                If Not Child.HasExited Then Child.Kill()
                Child.WaitForExit(5000)
            End Try
        Finally
            ' Puts back the value the running window set in its Shown, which the first assert of
            ' this test expects on any later run.
            WelviTix.GV_SetNamedString(Key, "連線中")
        End Try
    End Sub

    <Fact>
    Public Sub MonitoringSwitchStartsAndStopsTheScan()
        WriteStrategy("T1_MON", "T1M", quote:=100)
        Try
            Run(Sub()
                ' Starts from a stopped state so the Btn_Start click asks to start. Clicked while
                ' running, it would stop monitoring instead.
                StopMonitoring()
                                AddStrategies("T1_MON")
                Main.Btn_Start.PerformClick()
            End Sub)
            Run(Sub()
                Assert.Equal("開始監控", ActionPage())
                Assert.False(Main.Btn_Start.Checked)  ' not on before the confirmation
                ' Cancel closes the page and leaves monitoring off. The second click then opens
                ' the same confirmation again for the OK path.
                Forms.CTActionCenter2.Btn_Start_Monitor_Cancel.PerformClick()
                Assert.Equal("", ActionPage())
                Assert.False(Monitoring())
                Main.Btn_Start.PerformClick()
            End Sub)
            Dim n As Integer = LogCount()
            Run(Sub()
                Forms.CTActionCenter2.Btn_Start_Monitor_OK.PerformClick()
                Assert.Equal("", ActionPage())
                Assert.True(Monitoring())
                Assert.True(Main.Btn_Start.Checked AndAlso Main.Btn_Close.Checked AndAlso Forms.CTLogout.Switch_Start.Checked)
                ' HostStatus is the window's own host flag, read through its field by name.
                Assert.True(Field(Of Boolean)("HostStatus"))
            End Sub)
            Assert.Contains("【系統】開啟監控", LogSince(n))
            Using Tcp As New Net.Sockets.TcpClient()
                ' Connect throws if nothing accepts on Apply_Port. Getting past this line proves
                ' the host is listening.
                Tcp.Connect("127.0.0.1", My.MySettings.Default.Apply_Port)  ' the host listens
            End Using

            ' the scan runs: a changed quote in the strategy file reaches the list
            WriteStrategy("T1_MON", "T1M", quote:=123)
            ' 報價 is read as a decimal. The scan has to copy the new quote of 123 from the strategy
            ' file into the list row.
            Assert.True(WaitFor(Function() CDec(StrategyRow("T1_MON")("報價")) = 123))

            ' the host is created once: starting again builds no second one
            Run(Sub() Forms.CTLogout.SetStart(True, "T1再次開啟"))
            Assert.DoesNotContain("策略管理平台建立", LogSince(n + 1))

            n = LogCount()
            Run(Sub()
                Main.Btn_Start.PerformClick()
                Assert.False(Monitoring())
                Assert.False(Main.Btn_Start.Checked OrElse Main.Btn_Close.Checked OrElse Forms.CTLogout.Switch_Start.Checked)
            End Sub)
            Assert.Contains("【系統】關閉監控", LogSince(n))
            ' With the timer stopped, a new quote of 150 is written. After 1.5 s the row still
            ' holds 123, which shows the scan no longer runs.
            WriteStrategy("T1_MON", "T1M", quote:=150)
            Thread.Sleep(1500)
            Assert.Equal(123D, Run(Function() CDec(StrategyRow("T1_MON")("報價"))))
        Finally
            Run(Sub() StopMonitoring())
        End Try
    End Sub

    <Fact>
    Public Sub EditPausesAndResumesOnlyARunningMonitor()
        Try
            Dim n As Integer = LogCount()
            Run(Sub()
                StopMonitoring()
                With Main
                    ' Pause and resume take the caller's text as a prefix of their log row, as
                    ' "T1編輯B，關閉監控" below shows. Called while not monitoring, they write nothing.
                    .SetCloseStartStatus(.Btn_Close.Checked, "T1編輯A")  ' not monitoring: nothing to pause
                    .SetOpenStartStatus("T1完成A")
                    Assert.False(Monitoring())
                    EnsureHost()
                    Forms.CTLogout.SetStart(True, "")
                    .SetCloseStartStatus(.Btn_Close.Checked, "T1編輯B")
                    Assert.False(Monitoring() OrElse .Btn_Start.Checked OrElse Forms.CTLogout.Switch_Start.Checked)
                    .SetOpenStartStatus("T1完成B")
                    Assert.True(Monitoring() AndAlso .Btn_Start.Checked AndAlso Forms.CTLogout.Switch_Start.Checked)
                    ' Only a monitor that was paused is resumed. A second resume after B writes no
                    ' row and changes nothing.
                    .SetOpenStartStatus("T1完成C")  ' resumes once only
                End With
            End Sub)
            Dim Log = LogSince(n)
            Assert.DoesNotContain("T1編輯A", Log)
            Assert.DoesNotContain("T1完成A", Log)
            Assert.Contains("T1編輯B，關閉監控", Log)
            Assert.Contains("T1完成B，開啟監控", Log)
            Assert.DoesNotContain("T1完成C", Log)
        Finally
            Run(Sub() StopMonitoring())
        End Try
    End Sub

    <Fact>
    Public Sub ExitPanelAsksBeforeClosingTheSystem()
        Try
            Run(Sub()
                EnsureHost()
                Forms.CTLogout.SetStart(True, "")
                ' The exit panel is opened through the button's MouseUp. OnMouseUp is protected,
                ' so it is raised here via reflection with a left-button release at point (5,5).
                Dim Up As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Up.Invoke(Main.Btn_Close, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            End Sub)
            ' monitoring: the panel opens and unfolds to show it
            Assert.True(WaitFor(Function() Forms.CTLogout.Visible AndAlso Forms.CTLogout.Height = 235))
            Run(Sub()
                Assert.True(Forms.CTOpacityScreen.Visible)
                ClickOn(Forms.CTLogout.Switch_Start)  ' the panel's switch stops monitoring
                Assert.False(Monitoring() OrElse Main.Btn_Start.Checked)
                Assert.Equal(195, Forms.CTLogout.Height)
                ' Exit hides the panel and hands the choice to the confirmation dialog's 關閉系統
                ' page.
                Forms.CTLogout.Btn_Exit.PerformClick()
            End Sub)
            Run(Sub()
                Assert.False(Forms.CTLogout.Visible)
                Assert.Equal("關閉系統", ActionPage())
                Assert.Contains("確定執行", Forms.CTActionCenter2.Lab_Exit_System.Text)
                Forms.CTActionCenter2.Btn_Exit_System_Cancel.PerformClick()
                Assert.Equal("", ActionPage())
                Assert.False(Forms.CTOpacityScreen.Visible)
                Assert.True(Main.Visible)
            End Sub)
        Finally
            ' Hides the panel and overlay and stops monitoring even when an assertion failed, so
            ' the next test starts from the plain main window.
            Run(Sub()
                Forms.CTLogout.Hide()
                Forms.CTOpacityScreen.Hide()
                StopMonitoring()
            End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub ExitSystemClosesOnceAndTheNextStartReloadsTheData()
        WriteStrategy("T1_EXIT", "T1X")
        Run(Sub()
            AddStrategies("T1_EXIT")
            ' Opens the 關閉系統 confirmation directly, without going through the exit panel.
            Forms.CTActionCenter2.SetActionCenter("關閉系統", "", "")
        End Sub)
        Main.BeginInvoke(Sub() Forms.CTActionCenter2.Btn_Exit_System_OK.PerformClick())  ' as a click: Run's DoEvents would take the quit
        Assert.True(Closed.WaitOne(5000))  ' the program ended; a close that re-enters never does
        ' Exiting marks the shared status as logged out.
        Assert.Equal("已登出", WelviTix.GV_GetNamedString(Field(Of String)("UpdateKey"), ""))
        ' After Restart the strategy added before the exit is found again, which shows the exit
        ' saved the list and the next start read it back.
        Restart()
        Assert.NotNull(Run(Function() StrategyRow("T1_EXIT")))

        Directory.Move(Dir & "DB", Dir & "DB.away")                                   ' a save that fails is told, and the close still ends
        Try
            Run(Sub() Forms.CTActionCenter2.SetActionCenter("關閉系統", "", ""))
            Main.BeginInvoke(Sub() Forms.CTActionCenter2.Btn_Exit_System_OK.PerformClick())
            ' The save error is shown in a message box. WaitFor finds it among the open forms by
            ' its type name, and it is then closed on the UI thread so the close can go on.
            Dim Box As Form = Nothing
            Assert.True(WaitFor(Function()
                                    Box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                    Return Box IsNot Nothing
                                End Function))
            Main.BeginInvoke(Sub() Box.Close())
            Assert.True(Closed.WaitOne(5000))
            Assert.Equal("已登出", WelviTix.GV_GetNamedString(Field(Of String)("UpdateKey"), ""))
        Finally
            ' The folder is moved back before the next Restart, so the restarted program loads the
            ' real data.
            Directory.Move(Dir & "DB.away", Dir & "DB")
        End Try
        Restart()
    End Sub

    <Fact>
    Public Sub SearchBoxFiltersTheOpenPage()
        WriteStrategy("T1_SA", "T1X")
        WriteStrategy("T1_SB", "T1Y")
        ' A client table with the two columns SetAddClient reads. Its one row is deleted again in
        ' the Finally.
        Dim Client As New DataTable("AddClient")
        Client.Columns.Add("DateCode") : Client.Columns.Add("姓名")
        Client.Rows.Add("T1_C1", "T1客戶")
        Try
            Run(Sub()
                AddStrategies("T1_SA", "T1_SB")
                With Main
                    .Btn_ST_List.PerformClick()
                    .TB_SerachStrategy.Text = "T1_SA"
                    Assert.Equal({"T1_SA"}, Rows(.BindingSource1, "策略"))
                    .Cmb_Search.SelectedIndex = 0  ' 商品
                    .TB_SerachStrategy.Text = "T1Y"
                    Assert.Equal({"T1_SB"}, Rows(.BindingSource1, "策略"))
                    .TB_SerachStrategy.Text = ""
                    ' At least 2 rather than exactly 2, because earlier tests in the collection
                    ' may have left other strategies in the list.
                    Assert.True(.BindingSource1.Count >= 2)

                    .Btn_Logs.PerformClick()
                    .Log_Add("系統", "T1搜尋日誌 1", False, False)
                    .Log_Add("策略", "T1搜尋日誌 2", False, False)
                    .TB_SerachStrategy.Text = "T1搜尋日誌"
                    ' Both new rows match the text across the system and strategy categories, so
                    ' the count is 2.
                    Assert.Equal(2, .BindingSource_Log.Count)
                    .Btn_Log_Strategy.PerformClick()
                    Assert.Equal({"T1搜尋日誌 2"}, Rows(.BindingSource_Log, "訊息"))
                    ' Clearing the text keeps the category filter. Every shown row is still 【策略】.
                    .TB_SerachStrategy.Text = ""
                    Assert.True(.BindingSource_Log.Cast(Of DataRowView).All(Function(r) CStr(r("類別")) = "【策略】"))
                    .Btn_Log_ALL.PerformClick()

                    .SetAddClient(Client.Rows(0))
                    .Btn_Client.PerformClick()
                    ' Index 8 of Cmb_Search searches the 姓名 column of the client page.
                    .Cmb_Search.SelectedIndex = 8  ' 姓名
                    .TB_SerachStrategy.Text = "T1客戶"
                    Assert.Equal({"T1_C1"}, Rows(.BindingSource_Client, "DateCode"))
                End With
            End Sub)
        Finally
            Run(Sub()
                ' Removes the test client and returns to the strategy list page, even when an
                ' assertion failed.
                Main.SetDelete_Client(Client.Select())
                Main.Btn_ST_List.PerformClick()
            End Sub)
        End Try
    End Sub
End Class

<Collection("App")>
Public Class SystemLogTests
    <Fact>
    Public Sub LogAddSkipsRepeatsAndFilesNoticesBehindTheBadges()
        Dim n As Integer = LogCount()
        Run(Sub()
            With Main
                .Log_Add("群組", "T1群組通知", True, False)
                .Log_Add("群組", "T1群組通知", True, False)  ' a repeat of the last row is skipped
                .Log_Add("系統", "T1不通知", False, False)
                .Log_Add("群組", "T1群組通知", True, False)  ' no longer the last row
                .Log_Add("異常", "T1異常通知", True, False)
            End With
            ' Updates the notice rings after the rows are added.
            Forms.CTRing.SetRing()
        End Sub)
        ' Rows are stored with the category wrapped as 【群組】. The skipped repeat leaves four T1
        ' rows, not five, and the third row is kept because it no longer repeats the last one.
        Assert.Equal({"【群組】T1群組通知", "【系統】T1不通知", "【群組】T1群組通知", "【異常】T1異常通知"}, LogSince(n).Split(CChar(vbLf)).Where(Function(l) l.Contains("T1")).ToArray())
        Run(Sub()
            With Main
                ' Each tuple holds the panel, its button, its badge, the text it must list and the
                ' text it must not. Group notices go to CTMessages, error notices to
                ' CTMessagesNotice, and the row logged without a notice goes to neither.
                For Each Pair In {Tuple.Create(CType(Forms.CTMessages, Form), .Btn_Msg, .NotificationPaint_Messages, "T1群組通知", "T1異常通知"),
                                  Tuple.Create(CType(Forms.CTMessagesNotice, Form), .Btn_Notice, .NotificationPaint_MessagesNotice, "T1異常通知", "T1群組通知")}
                    Dim Grid = CType(Pair.Item1.Controls.Find("DataGridView_Msg", True)(0), DataGridView)
                    Dim Texts = Function() Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("訊息"))).ToArray()
                    Pair.Item2.PerformClick()
                    Assert.True(Pair.Item1.Visible)
                    Assert.Contains(Pair.Item4, Texts())
                    Assert.DoesNotContain(Pair.Item5, Texts())
                    Assert.DoesNotContain("T1不通知", Texts())
                    Assert.True(Pair.Item3.Visible)
                    ' The badge shows the panel's row count as text.
                    Assert.Equal(CStr(Grid.Rows.Count), Pair.Item3.Text)
                    ' Clear empties the panel, sets the badge to "0" and hides it. The second
                    ' button click then hides the panel.
                    CType(Pair.Item1.Controls.Find("Btn_Clear", True)(0), Button).PerformClick()
                    Assert.Empty(Texts())
                    Assert.Equal("0", Pair.Item3.Text)
                    Assert.False(Pair.Item3.Visible)
                    Pair.Item2.PerformClick()
                    Assert.False(Pair.Item1.Visible)
                Next
            End With
        End Sub)
    End Sub

    <Fact>
    Public Sub SavedNoticesAreCountedOnTheBadgesWhenLoaded()
        Dim Files = {AppFixture.Dir & "Log/UserMessage", AppFixture.Dir & "Log/UserMessageNotice"}
        Run(Sub()
            With Main
                Dim Prior = {Field(Of DataTable)("dt_Messages"), Field(Of DataTable)("dt_MessagesNotice")}
                For i = 0 To 1
                    Dim Saved As DataTable = Prior(i).Clone()
                    ' Writes 2 rows for the messages file and 1 for the notice file (2 - i). The
                    ' clones keep the live tables' columns, so the load reads them back.
                    For r = 1 To 2 - i : Saved.Rows.Add("2026/01/01", "09:00:0" & r, "T12通知" & r, "2026010109000" & r) : Next
                    Saved.WriteXml(Files(i))
                Next
                .SetCreatNoticeTable()                                   ' as Load does at a restart
                ' Each badge is kept as its text joined with its visibility, for example "2True".
                Dim Badges = {.NotificationPaint_Messages, .NotificationPaint_MessagesNotice}.Select(Function(b) b.Text & b.Visible).ToArray()
                ' The original lists are written back and reloaded before asserting, so a failed
                ' assert leaves no test notices behind.
                For i = 0 To 1 : Prior(i).WriteXml(Files(i)) : Next      ' the lists as they were
                .SetCreatNoticeTable()
                For Each f In Files : File.Delete(f) : Next
                Assert.Equal({"2True", "1True"}, Badges)
            End With
        End Sub)
    End Sub

    <Fact>
    Public Sub TradingErrorLogClosesAllOnConnectedOrderMachines()
        Run(Sub() EnsureHost())
        ' Counts the order machines whose 連線 column holds 'True'.
        Dim Machines As Func(Of Integer) = Function() Field(Of DataTable)("dt_OrderMachine").Select("連線='True'").Length
        Using Ws As New ClientWebSocket()
            Assert.True(Ws.ConnectAsync(New Uri("ws://127.0.0.1:" & My.MySettings.Default.Apply_Port & "/"), CancellationToken.None).Wait(5000))
            Dim m0 As Integer = Run(Machines)
            Dim Send = Sub(s As String) Ws.SendAsync(New ArraySegment(Of Byte)(Encoding.UTF8.GetBytes(s)), WebSocketMessageType.Text, True, CancellationToken.None).Wait(5000)
            ' "下單機連線|<name>" over the web socket registers one connected machine. The count must
            ' rise by exactly one.
            Send("下單機連線|T1_DEV")
            Assert.True(WaitFor(Function() Machines() = m0 + 1))
            Dim Buffer(4095) As Byte
            ' The receive is started before the error rows are logged, so a message sent later
            ' completes this task.
            Dim Received = Ws.ReceiveAsync(New ArraySegment(Of Byte)(Buffer), CancellationToken.None)
            Run(Sub() Main.Log_Add("異常", "T1一般異常", True, False))
            ' With the fourth argument False, no message arrives within 1.5 s, so this error
            ' closes nothing.
            Assert.False(Received.Wait(1500))  ' without ToCT nothing is closed
            Dim n As Integer = LogCount()
            Run(Sub() Main.Log_Add("異常", "T1下單異常", True, True))
            Assert.True(Received.Wait(5000))
            ' The whole text frame received is "CloseAll下單機", and only its received byte count is
            ' decoded.
            Assert.Equal("CloseAll下單機", Encoding.UTF8.GetString(Buffer, 0, Received.Result.Count))
            Assert.Contains("【系統】異常發生，通知所有連線下單機全部平倉", LogSince(n))
            ' "下單機離線|<name>" takes the machine off again, back to the starting count.
            Send("下單機離線|T1_DEV")
            Assert.True(WaitFor(Function() Machines() = m0))
            Ws.CloseAsync(WebSocketCloseStatus.NormalClosure, "", CancellationToken.None).Wait(3000)
        End Using
    End Sub

    <Fact>
    Public Sub LogFiltersSavingAndAPastDay()
        Dim LogDir As String = AppFixture.Dir & "Log/"
        Dim Past As Date = Now.AddDays(-3)
        Dim Old As New DataTable("Log")
        ' A log table with the same four string columns. It is written under Log/ as yyyyMMdd,
        ' three days back.
        For Each c In {"日期", "時間", "類別", "訊息"} : Old.Columns.Add(c, GetType(String)) : Next
        Old.Rows.Add(Past.ToString("yyyy/MM/dd"), "09:00:00.000", "【系統】", "T1前幾天的日誌")
        Old.WriteXml(LogDir & Past.ToString("yyyyMMdd"))
        Run(Sub()
            With Main
                .Btn_Logs.PerformClick()
                .Log_Add("系統", "T1篩選系統", False, False)
                .Log_Add("群組", "T1篩選群組", False, False)
                Dim Shown = Function() .BindingSource_Log.Cast(Of DataRowView).ToArray()
                ' Each category button filters to its label. Assert.All also passes on an empty
                ' view, so categories with no rows yet still pass.
                For Each b In {Tuple.Create(.Btn_Log_System, "【系統】"), Tuple.Create(.Btn_Log_Strategy, "【策略】"), Tuple.Create(.Btn_Log_Group, "【群組】"),
                               Tuple.Create(.Btn_Log_Error, "【異常】"), Tuple.Create(.Btn_Log_ClientSub, "【訂閱】"), Tuple.Create(.Btn_Log_Apply, "【註冊】")}
                    b.Item1.PerformClick()
                    Assert.All(Shown(), Sub(r) Assert.Equal(b.Item2, r("類別")))
                Next
                .Btn_Log_Group.PerformClick()
                Assert.Contains(Shown(), Function(r) CStr(r("訊息")) = "T1篩選群組")
                .Btn_Log_ALL.PerformClick()
                ' 全部 shows every row of dt_Log, unfiltered.
                Assert.Equal(Field(Of DataTable)("dt_Log").Rows.Count, Shown().Length)

                ' Log_Save writes today's rows to the Log/yyyyMMdd file for the current day.
                .Log_Save()
                Assert.Contains("T1篩選群組", File.ReadAllText(LogDir & Now.ToString("yyyyMMdd")))

                ' Choosing a past day switches the grid to BindingSource_Log_Filter, loaded from
                ' that day's file. Choosing today switches it back to the live log.
                .DateTimePicker_Log.Value = Past
                Assert.Same(.BindingSource_Log_Filter, .DataGridView_Logs.DataSource)
                Assert.Equal({"T1前幾天的日誌"}, Rows(.BindingSource_Log_Filter, "訊息"))
                .DateTimePicker_Log.Value = Now
                Assert.Same(.BindingSource_Log, .DataGridView_Logs.DataSource)
            End With
        End Sub)
    End Sub

    <Fact>
    Public Sub LogUploadReportsTheProblemAndSendsTheDaysLog()
        Dim Today As String = Now.ToString("yyyyMMdd")
        Dim Docs = Function() ServicesLines("/sendDocument").Length
        Dim d0 As Integer = Docs()
        ' Each report opens the log page, starts an upload, answers the upload question, then
        ' sends a problem text. Leading blank lines are dropped, and the remaining lines are
        ' joined with "|". For example, vbCrLf & "T1無法連線" & vbCrLf & vbCrLf & "T1第二行" is sent as
        ' "T1無法連線|T1第二行".
        Dim Report = Sub(upload As Boolean, msg As String)
                         Run(Sub()
                             With Main
                                 .Btn_Logs.PerformClick()
                                 .Log_Add("系統", "T1上傳前日誌", False, False)
                                 .Btn_LogUpload.PerformClick()
                             End With
                             With Forms.CTActionCenter2
                                 Assert.Equal("日誌上傳", ActionPage())
                                 If upload Then .Btn_Log_Upload_OK.PerformClick() Else .Btn_Log_Upload_Cancel.PerformClick()
                                 Assert.Equal("問題回報", ActionPage())
                                 .TB_ProblemMsg.Text = vbCrLf & msg & vbCrLf & vbCrLf & "T1第二行"           ' blank lines first and between
                                 .Btn_Log_ProblemUpload_OK.PerformClick()
                                 Assert.Equal("", ActionPage())
                             End With
                         End Sub)
                         Assert.True(WaitFor(Function() ServicesLines("/sendMessage").Any(Function(l) l.Contains("【問題回報】" & msg & "|T1第二行"))))
                     End Sub
        Dim n As Integer = LogCount()
        Report(True, "T1無法連線")
        ' Choosing the upload sends one document: today's log as yyyyMMdd.xml.
        Assert.True(WaitFor(Function() Docs() = d0 + 1))
        Assert.Contains(ServicesLines("/sendDocument"), Function(l) l.Contains("=file:" & Today & ".xml"))
        Assert.True(WaitFor(Function() LogSince(n).Contains("日誌上傳完成 - " & Today)))
        Report(False, "T1只回報")  ' no log upload chosen
        Thread.Sleep(1500)
        ' Cancelling the upload still sends the report message but no document, so the count stays
        ' at d0 + 1.
        Assert.Equal(d0 + 1, Docs())
        Dim Api As String = My.MySettings.Default.Telegram_ApiUrl
        Try
            ' A free port stands for an unreachable support service. Both the report and the log
            ' upload must then log their own 【異常】 rows.
            My.MySettings.Default.Telegram_ApiUrl = "http://127.0.0.1:" & FreePort()  ' the support chat can't be reached
            n = LogCount()
            Run(Sub()
                Forms.CTLogin.SetProblemUpload("T1不通")
                Forms.CTNotify.SetLogUpload()
            End Sub)
            Assert.True(WaitFor(Function() LogSince(n).Contains("【異常】客服回報傳送失敗") AndAlso LogSince(n).Contains("【異常】日誌上傳 - " & Today)))
        Finally
            My.MySettings.Default.Telegram_ApiUrl = Api
        End Try
    End Sub

    <Fact>
    Public Sub LineNotificationsPostEachRowWithItsToken()
        Dim dt As New DataTable("NotifyList")
        dt.Columns.Add("Token") : dt.Columns.Add("訊息")
        dt.Rows.Add("t1tokA", "T1訊號A") : dt.Rows.Add("t1tokB", "T1訊號B")
        Run(Sub() Forms.CTNotify.SendLineNotifications(dt, "T1訂閱者"))
        Dim Posts = ServicesLines("POST /api/notify")
        ' Each row is posted with its own token as a Bearer authorization, and its message is
        ' prefixed with the name in 【】.
        Assert.Contains(Posts, Function(l) l.Contains("message=【T1訂閱者】T1訊號A") AndAlso l.Contains("authorization=Bearer t1tokA"))
        Assert.Contains(Posts, Function(l) l.Contains("message=【T1訂閱者】T1訊號B") AndAlso l.Contains("authorization=Bearer t1tokB"))
        Dim Url As String = My.MySettings.Default.LineNotify_Url
        Try
            ' With the notify address on a free port, the failure is logged once with the
            ' subscriber name.
            My.MySettings.Default.LineNotify_Url = "http://127.0.0.1:" & FreePort() & "/api/notify"
            Dim n As Integer = LogCount()
            Run(Sub() Forms.CTNotify.SendLineNotifications(dt, "T1訂閱者"))
            Assert.Contains("【異常】LINE推播 - T1訂閱者", LogSince(n))
        Finally
            My.MySettings.Default.LineNotify_Url = Url
        End Try
    End Sub

    <Fact>
    Public Sub NotifyAccountsAreSavedAndReloaded()
        Run(Sub()
            Main.Btn_Setup.PerformClick()
            With Forms.CTNotify
                Main.Btn_Setup_Notify.PerformClick()
                Assert.True(.Visible)
                ' Rows are added straight to the table the panel edits. OK saves them and closes
                ' both the panel and the overlay.
                .GetNotifyTable().Rows.Add("T1帳號", "T1token")
                .Btn_OK.PerformClick()
                Assert.False(.Visible OrElse Forms.CTOpacityScreen.Visible)
                ' SetNotifyTable reloads from DB/UserNotify, so finding exactly one row proves the
                ' save.
                .SetNotifyTable()  ' as at start: from DB/UserNotify
                Assert.Single(.GetNotifyTable().Select("名稱='T1帳號' and Token='T1token'"))
                Main.Btn_Setup_Notify.PerformClick()
                .GetNotifyTable().Rows.Add("T1取消", "x")
                ' Cancel drops rows added since the panel opened.
                .Btn_Cancel.PerformClick()  ' unsaved rows are dropped
                Assert.Empty(.GetNotifyTable().Select("名稱='T1取消'"))
                Main.Btn_Setup_Notify.PerformClick()
                .GetNotifyTable().Select("名稱='T1帳號'")(0).Delete()
                .Btn_OK.PerformClick()
            End With
        End Sub)
        ' Deleting the row and pressing OK rewrites the file without it, so the test leaves no
        ' account behind.
        Assert.DoesNotContain("T1帳號", File.ReadAllText(AppFixture.Dir & "DB/UserNotify"))
    End Sub
End Class

<Collection("App")>
Public Class SystemSetupTests
    <Fact>
    Public Sub SetupPageShowsAndWritesTheSettings()
        Dim S = My.MySettings.Default
        ' The five settings are saved here and written back in Finally, then shown again, so later
        ' tests see the user's values.
        Dim Saved = Tuple.Create(S.Setup_DLL_Switch, S.Setup_OptionCopyTrading_Switch, S.ScanTime_Value, S.SignalControl_Switch_Abnormal, S.SignalControl_Switch_Continuous)
        Try
            Run(Sub()
                With Main
                    S.Setup_DLL_Switch = True : S.Setup_OptionCopyTrading_Switch = False : S.ScanTime_Value = 1
                    S.SignalControl_Switch_Abnormal = False : S.SignalControl_Switch_Continuous = True
                    .SetSetupIni()
                    Assert.True(.Switch_DLL.Checked)
                    Assert.False(.Switch_OptionCopyTrading.Checked)
                    ' ScanTime_Value 1 shows 5 stars, and 100 shows 1 star.
                    Assert.Equal(5, CInt(.RatingStar_ScanTime.Value))
                    ' The signal rating shows 3 with only Continuous on, and 5 once Abnormal is on
                    ' too.
                    Assert.Equal(3, CInt(.RatingStar_Signal.Value))
                    S.Setup_DLL_Switch = False : S.Setup_OptionCopyTrading_Switch = True : S.ScanTime_Value = 100 : S.SignalControl_Switch_Abnormal = True
                    .SetSetupIni()
                    Assert.False(.Switch_DLL.Checked)
                    Assert.True(.Switch_OptionCopyTrading.Checked)
                    Assert.Equal(1, CInt(.RatingStar_ScanTime.Value))
                    Assert.Equal(5, CInt(.RatingStar_Signal.Value))
                    .Btn_Setup.PerformClick()
                    ClickOn(.Switch_DLL)  ' the user's switch writes its setting
                    Assert.True(S.Setup_DLL_Switch)
                    Assert.Equal("ON", .Switch_DLL.Text)
                End With
            End Sub)
        Finally
            S.Setup_DLL_Switch = Saved.Item1 : S.Setup_OptionCopyTrading_Switch = Saved.Item2 : S.ScanTime_Value = Saved.Item3
            S.SignalControl_Switch_Abnormal = Saved.Item4 : S.SignalControl_Switch_Continuous = Saved.Item5
            Run(Sub() Main.SetSetupIni())
        End Try
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseAndARestoreReloadsIt()
        WriteStrategy("T1_BK", "T1B")
        Dim Folder As String = ""
        ' Builds 48 hour folders named yyyyMMddHH from a fixed early base, all older than the
        ' backup made now.
        Dim Olds = Enumerable.Range(0, 48).Select(Function(h) AppFixture.Dir & "Backup/" & New Date(2000, 1, 1).AddHours(h).ToString("yyyyMMddHH")).ToArray()
        Try
            For Each d In Olds : Directory.CreateDirectory(d) : Next
            Dim Hour As String = Now.ToString("yyyyMMddHH")
            Run(Sub()
                Main.SetSaveXml()
                Forms.CTBackup.SaveAutoBackup()
            End Sub)
            Dim Dirs = Directory.GetDirectories(AppFixture.Dir & "Backup")
            ' yyyyMMddHH sorts as text in time order, so the largest name is the newest backup.
            Folder = Dirs.Select(Function(d) Path.GetFileName(d)).Max()
            ' The range spans the hour before and after the backup, so an hour change during the
            ' call still passes.
            Assert.InRange(Folder, Hour, Now.ToString("yyyyMMddHH"))
            ' 48 old folders plus the new one make 49. Keeping the newest 48 removes Olds(0)
            ' alone.
            Assert.Equal(48, Dirs.Length)  ' the newest 48 are kept
            Assert.False(Directory.Exists(Olds(0)))
            Assert.True(Directory.Exists(Olds(47)))
            For Each f In Directory.GetFiles(AppFixture.Dir & "DB")
                ' Every file in DB must be byte for byte equal to its copy in the new backup
                ' folder.
                Assert.Equal(File.ReadAllBytes(f), File.ReadAllBytes(AppFixture.Dir & "Backup/" & Folder & "/" & Path.GetFileName(f)))
            Next
            Dim n As Integer = LogCount()
            Run(Sub()
                AddStrategies("T1_BK")  ' added after the backup
                Assert.NotNull(StrategyRow("T1_BK"))
                Main.Btn_Setup.PerformClick()
                Main.Btn_Setup_Backup.PerformClick()
                With Forms.CTBackup
                    Assert.True(.Visible)
                    ' Picks the grid row whose 資料夾 is the new backup, then restores from it.
                    Dim Row = .DataGridView_Backup.Rows.Cast(Of DataGridViewRow).First(Function(r) CType(r.DataBoundItem, DataRowView)("資料夾") = Folder)
                    .DataGridView_Backup.CurrentCell = Row.Cells(0)
                    .Btn_ReBackup.PerformClick()
                    Assert.False(.Visible)
                End With
                ' The strategy added after the backup is gone, which shows the tables were read
                ' back from the backup.
                Assert.Null(StrategyRow("T1_BK"))  ' the tables are read back from the backup
                Assert.Equal("還原備份", ActionPage())
            End Sub)
            Assert.Contains("【系統】還原備份 - " & Folder, LogSince(n))
        Finally
            ' Closes a restore page still open and removes the old folders the prune kept, even
            ' when an assertion failed.
            Run(Sub() If ActionPage() <> "" Then Forms.CTActionCenter2.Btn_ReBackup_Cancel.PerformClick())
            For Each d In Olds.Where(Function(o) Directory.Exists(o)) : Directory.Delete(d, True) : Next
        End Try
        Run(Sub() Assert.False(Forms.CTOpacityScreen.Visible))
    End Sub

    ''' <summary>
    ''' Runs once answering Cancel and once answering OK on the expiry page.
    ''' </summary>
    <Theory, InlineData(False), InlineData(True)>
    Public Sub ExpiredLicenceStopsMonitoringAndLogsOut(ok As Boolean)
        Try
            ' The old log is removed first, so the check below sees only what this run wrote.
            File.Delete(AppFixture.Dir & "explorer.log")
            Dim n As Integer = LogCount()
            Run(Sub()
                EnsureHost()
                Forms.CTLogout.SetStart(True, "")
                ' Setting the stop day to yesterday is enough: the running scan finds it and opens
                ' the 權限過期 page.
                Forms.CTLogout.Lab_StopDay.Text = Now.AddDays(-1).ToString("yyyy/MM/dd")
            End Sub)
            Assert.True(WaitFor(Function() ActionPage() = "權限過期"))  ' found by the scan
            Run(Sub()
                Assert.False(Monitoring() OrElse Forms.CTLogout.Switch_Start.Checked OrElse Main.Btn_Start.Checked)
                ' Call If(...) picks the OK or Cancel button of the same page. Both stop
                ' monitoring and return to the login window.
                Call If(ok, Forms.CTActionCenter2.Btn_Deadline_OK, Forms.CTActionCenter2.Btn_Deadline_Cancel).PerformClick()
                Assert.Equal("", ActionPage())
                Assert.False(Main.Visible)
                Assert.True(Forms.CTLogin.Visible)
            End Sub)
            ' Only OK opens the price list. The file must hold exactly the address followed by a
            ' line feed.
            If ok Then Assert.True(WaitFor(Function() File.Exists(AppFixture.Dir & "explorer.log") AndAlso File.ReadAllText(AppFixture.Dir & "explorer.log") = "https://www.vendor-site.example/pricelist.html" & vbLf))  ' OK opens the price list
            Dim Log = LogSince(n)
            Assert.Contains("【異常】使用權限已過期", Log)
            Assert.Contains("【系統】系統登出", Log)
            Run(Sub()
                ' With 3 days left, the banner shows and names the count. GrantLogin's far-off day
                ' hides it again.
                Forms.CTLogin.SetLoginOK("專業版", Now.AddDays(3).ToString("yyyy/MM/dd"))  ' a week or less left: the banner warns
                Assert.True(Main.Btn_ShowDueday.Visible)
                Assert.Equal("使用權限即將到期，剩餘天數 : 3", Main.Btn_ShowDueday.Text)
                GrantLogin()
                Assert.False(Main.Btn_ShowDueday.Visible)
            End Sub)
        Finally
            Run(Sub()
                GrantLogin()
                StopMonitoring()
                ' GrantLogin runs first so the scan does not reopen the expiry page. A page still
                ' open is then closed.
                If ActionPage() <> "" Then Forms.CTActionCenter2.CloseFrom(True)
            End Sub)
        End Try
        Run(Sub() Assert.Equal("2099/12/31", Forms.CTLogout.Lab_StopDay.Text))
    End Sub

    <Fact>
    Public Sub ShortCutSwitchesSaveTheirSettings()
        Dim S = My.MySettings.Default
        Run(Sub()
            Main.Btn_ShortCut.PerformClick()
            With Forms.CTShortCut
                Assert.True(.Visible)
                For Each Sw In {Tuple.Create(.Switch_OpenTime, "ShortCut_OpenTime"), Tuple.Create(.Switch_CloseTime, "ShortCut_CloseTime"), Tuple.Create(.Switch_TradTimeNotice, "ShortCut_TradTimeNotice")}
                    ' Each switch's setting is read by its name and must match the switch. Two
                    ' clicks flip it and restore it, so the test ends with the user's values.
                    Dim Was As Boolean = S(Sw.Item2)
                    Assert.Equal(Was, Sw.Item1.Checked)
                    ClickOn(Sw.Item1)
                    Assert.Equal(Not Was, CBool(S(Sw.Item2)))
                    ClickOn(Sw.Item1)
                    Assert.Equal(Was, CBool(S(Sw.Item2)))
                Next
                ' Closing the shortcut panel hides both the panel and the overlay.
                .ImgBtn_Close.PerformClick()
                Assert.False(.Visible OrElse Forms.CTOpacityScreen.Visible)
            End With
        End Sub)
    End Sub

    <Fact>
    Public Sub OnlineUpdateStartsTheUpdaterAndCloses()
        Dim Exe As String = AppFixture.Dir & "OblaVik.exe", Backup As String = AppFixture.Dir & "Backup/OblaVik.exe"
        ' A stale backup program is placed first. After the update, neither it nor a moved copy
        ' may remain in Backup.
        File.WriteAllText(Backup, "old")  ' an earlier backup is replaced
        File.Delete(AppFixture.Dir & "WelviTixBrokerUpdate.log")
        Try
            Run(Sub()
                ' Opens the version page by its button name, where Btn_OnlineUpdate lives.
                Main.SetSelectPage("Btn_Version")
                Main.Btn_OnlineUpdate.PerformClick()
            End Sub)
            ' Posted like the exit click in ExitSystemClosesOnceAndTheNextStartReloadsTheData, so
            ' it runs as a real click outside Run.
            Main.BeginInvoke(Sub() Forms.CTActionCenter2.Btn_OnlineUpdate_OK.PerformClick())
            Assert.True(Closed.WaitOne(5000))  ' the same close as 關閉系統
            Restart()
            Assert.True(WaitFor(Function() File.Exists(Exe) AndAlso Not File.Exists(Backup)))  ' the updater put the moved program back
            ' The log written by the updater shows it ran.
            Assert.True(File.Exists(AppFixture.Dir & "WelviTixBrokerUpdate.log"))
        Finally
            ' Puts the program back from Backup if the updater did not, so later tests can still
            ' start it.
            If Not File.Exists(Exe) Then File.Move(Backup, Exe)
        End Try
    End Sub
End Class
