Imports System.Threading

''' <summary>
''' Runs the program's main window on one UI thread for all tests: the window loads as the program
''' starts it, then the state a granted login leaves is set up (CTLogin.SetLoginOK, the one grant
''' path); the login itself is never passed. Default form instances are per thread, so every test
''' step runs on that thread through Run. The outside-services stand-in (stubs/Services) runs on a
''' free port, where the settings point the licence, Telegram, LINE and download addresses.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    Public Shared ReadOnly Property Main As WelviTix
    Public Shared ReadOnly Property Dir As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "/"
    Public Shared ReadOnly Property ServicesLog As String = Dir & "services.log"
    Private Shared Services As Process

    Public Sub New()
        Environment.SetEnvironmentVariable("GV_DIR", Path.Combine(Path.GetTempPath(), "OblaVik.Tests.GV." & Process.GetCurrentProcess().Id))
        Environment.CurrentDirectory = Dir
        Environment.SetEnvironmentVariable("PATH", Dir & ":" & Environment.GetEnvironmentVariable("PATH"))  ' the explorer stand-in
        For Each d In {"DB", "Log", "Report", "Strategy", "Backup"}
            If Directory.Exists(Dir & d) Then Directory.Delete(Dir & d, True)
            Directory.CreateDirectory(Dir & d)
        Next
        Dim Port As Integer = FreePort()
        If File.Exists(ServicesLog) Then File.Delete(ServicesLog)
        Services = Process.Start(New ProcessStartInfo("mono", Dir & "Services.exe " & Port & " " & ServicesLog) With {.UseShellExecute = False})
        Dim Url As String = "http://127.0.0.1:" & Port
        My.MySettings.Default.Licence_Url = Url & "/licence"
        My.MySettings.Default.Telegram_ApiUrl = Url
        My.MySettings.Default.LineNotify_Url = Url & "/api/notify"
        My.MySettings.Default.Update_Url = Url & "/files/"
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Do
                                     My.MySettings.Default("Apply_Port") = FreePort()           ' the WebSocket host, not the fixed 3333
                                     Try
                                         _Main = My.MyProject.Forms.WelviTix
                                         _Main.Show()
                                         Application.DoEvents()
                                         My.MyProject.Forms.CTLogin.SetLoginOK("專業版", "2099/12/31")
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     Started.Set()
                                     If failure IsNot Nothing Then Return
                                     Application.Run()
                                     Closed.Set()
                                 Loop While Restarting.WaitOne()
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Started.WaitOne()
        If failure IsNot Nothing Then Dispose() : Throw New Exception("the main window did not start", failure)
    End Sub

    ''' <summary>Set when the program has closed and its message loop ended.</summary>
    Public Shared ReadOnly Closed As New AutoResetEvent(False)
    Private Shared ReadOnly Restarting As New AutoResetEvent(False), Started As New AutoResetEvent(False)

    ''' <summary>After the program closed: its next start, on the same UI thread (Mono's WindowsFormsSynchronizationContext posts to the first one).</summary>
    Public Shared Sub Restart()
        Restarting.Set()
        Started.WaitOne()
    End Sub

    ''' <summary>Runs a step on the UI thread and lets queued work (BeginInvoke) run after it.</summary>
    Public Shared Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Main.Invoke(Sub()
                        Try
                            action()
                            Application.DoEvents()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Shared Function Run(Of T)(f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>Waits for a condition checked on the UI thread, letting timers and queued work run.</summary>
    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do
            If Run(condition) Then Return True
            Thread.Sleep(50)
        Loop While Now < until
        Return False
    End Function

    Public Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Writes a strategy file of the 30 comma-separated fields the scan reads (My.Settings.AddStrategy_Path, Strategy/).</summary>
    Public Shared Sub WriteStrategy(name As String, symbol As String, Optional onShelf As Integer = 1, Optional max As Decimal = 2, Optional position As Decimal = 0, Optional profit As Double = 0, Optional quote As Decimal = 100)
        Dim fields = {symbol, "100", quote.ToString(), name, onShelf.ToString(), max.ToString(), position.ToString(), "2026/12/01", "100", profit.ToString(),
                      "50", "1.5", "1", "0.1", "0.2", "3", "1000", "-100", "-200", "5", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
        File.WriteAllText(Dir & "Strategy/" & name & ".txt", String.Join(",", fields))
    End Sub

    ''' <summary>A field of the main window that the program keeps to itself.</summary>
    Public Shared Function Field(Of T)(name As String) As T
        Return CType(GetType(WelviTix).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(Main), T)
    End Function

    ''' <summary>The log rows (類別 and 訊息) written after the first count rows.</summary>
    Public Shared Function LogSince(count As Integer) As String
        Return String.Join(vbLf, Field(Of DataTable)("dt_Log").Rows.Cast(Of DataRow)().Skip(count).Select(Function(r) r("類別") & r("訊息")))
    End Function

    Public Shared Function LogCount() As Integer
        Return Field(Of DataTable)("dt_Log").Rows.Count
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Services IsNot Nothing AndAlso Not Services.HasExited Then Services.Kill()
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
