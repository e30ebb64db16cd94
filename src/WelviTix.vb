Imports System.Runtime.InteropServices
Imports System.Management
Imports Telegram.Bot
Imports MaterialSkin
Imports System.Net.Mail
Imports System.Net.Http
Imports System.Net
Imports System.Security.Cryptography
Imports LiveCharts
Imports LiveCharts.Wpf
Imports System.Data.SqlClient
Imports LiveCharts.Defaults
Imports SuperSocket.SocketBase.Config
Imports SuperSocket.WebSocket
Imports SuperSocket.SocketBase
Imports SuperSocket.SocketBase.Protocol
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields are given their defaults before InitializeComponent, so designer code and the Load
    ''' handler already see them set. Both exception handlers are also attached before any control
    ''' exists, so errors raised while controls are being created reach them.
    ''' </summary>
    Public Sub New()
        WsServer = New WebSocketServer()
        Port = 3333
        ipAddress_Connect = New ArrayList()
        HostStatus = False
        ArrowUp1 = True
        ArrowUp2 = True
        ArrowUp3 = True
        SkinManager = MaterialSkinManager.Instance
        SelectAllStatus = False
        CtrlStatus = False
        TextXML = "UserStrategy"
        TextXML_Group = "UserGroup"
        TextXML_Monitor = "UserMonitor"
        TextXML_Profit = "UserProfit"
        TextXML_Account = "UserAccount"
        TextXML_Client = "UserClient"
        TextXML_Messages = "UserMessage"
        TextXML_MessagesNotice = "UserMessageNotice"
        TextXML_UpdateStatus = "UpdateStatus"
        ' Dir ends in a backslash so a file name can be appended directly. UpdateKey is built from
        ' it, so the named string used as the running flag depends on the folder the program
        ' starts from.
        Dir = Application.StartupPath & "\"
        UpdateKey = Dir & "WelviTixBrokerUpdateStatus"
        ' Formatting Now as "yyyy/MM/dd" and converting it back with CDate drops the time of day.
        ' For example, 14:35 becomes 00:00 of the same day. TodayDateByPF and CheckDay are
        ' truncated the same way.
        TodayDate = CDate(Now.ToString("yyyy/MM/dd"))
        TodayDateByPF = CDate(Now.ToString("yyyy/MM/dd"))
        ShownStatus = False
        LossStrategyArray = New ArrayList()
        BackupMode = False
        BackgroundWorkerStatus = False
        StartStatus = False
        CheckDay = CDate(Now.ToString("yyyy/MM/dd"))
        ' The "HH" format yields the hour on a 0–23 clock, so 2:35 PM is stored as 14.
        CheckHour = CShort(Now.ToString("HH"))
        ClinetSortType = False
        SendErrorCount = 0
        UnbindGroupName = ""
        UnbindStaring = ""
        _MouseDown = False
        _MouseName = ""
        _pos = Nothing
        ' Chart points are labeled with their value followed by their share as a percentage. A Y
        ' of 30 with a Participation of 0.25 gives "30 (25.00%)", and the spacing of the percent
        ' sign follows the current culture.
        PointLabel = Function(chartPoint) String.Format("{0} ({1:P})", chartPoint.Y, chartPoint.Participation)
        LogItem = ""
        AddHandler Application.ThreadException, AddressOf Application_ThreadeException
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' GetNamedString returns a pointer, and its target is read as a null-terminated ANSI string.
    ''' The value read this way is what GetOpenOnceStatus compares against "連線中".
    ''' </summary>
    Public Shared Function GV_GetNamedString(ByVal sStringVarName As String, ByVal sErrorCode As String) As String
        Dim ret As IntPtr = GetNamedString(sStringVarName, sErrorCode)
        Return Marshal.PtrToStringAnsi(ret)
    End Function

    ''' <summary>
    ''' Whenever the form regains focus, the visible overlay is raised again so it keeps covering
    ''' the other controls.
    ''' </summary>
    Private Sub WelviTix_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If CTOpacityScreen.Visible Then
            CTOpacityScreen.BringToFront()
        End If
    End Sub

    Private Sub WelviTix_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This is the single-instance guard. If another running copy has already set UpdateKey to
        ' "連線中", End stops the whole process before any table is built.
        If GetOpenOnceStatus() = False Then End
        ' Invoke runs the lambda synchronously on the UI thread, so the main form is hidden before
        ' table setup starts and stays hidden behind CTLogin.
        Me.Invoke(
        New Action(Sub()
                       Me.Hide()
                   End Sub)
        )
        pnOrders.Hide()
        ' The log and notify tables are created before GetAPPObject and GetUpdateVer, because the
        ' catch blocks of those steps call Log_Add.
        SetCreatLogTable()
        CTNotify.SetNotifyTable()
        SetCreatNoticeTable()
        GetAPPObject()
        GetUpdateVer()
        SetSkinManager()
        SetDashboardINI()
        SetSetupIni()
        MaxScreen()
        SetCreatGroupTable()
        SetCreatDataTable()
        SetCreatOPDataTable()
        SetCreatMonitorTable()
        SetCreatProfitTable()
        SetCreatMyReportTable()
        SetCreatClientTable()
        SetCreatSubSignalTable()
        SetCreatCRMConnectTable()
        SetCreatAccTable()
        SetCreatOnOffTable()
        SetCreateUpdateTable()
        ' dt_Group is handed to CTQuoteError only after SetCreatGroupTable has run earlier in this
        ' sequence.
        CTQuoteError.SetQuoteDataTable(dt_Group)
        SetCreatAbnormal()
        SetCreatContinuous()
        CreatOrderMachineTable()

        ' CTLogin is shown last, while the main form is still hidden.
        CTLogin.Show()
    End Sub

    ''' <summary>
    ''' Shown fires after the first display. The scroll helpers are built here, and the resize
    ''' handlers below do nothing until this has run.
    ''' </summary>
    Private Sub WelviTix_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SetScrollBar()
        ShownStatus = True
        ' The scan interval is ScanTime_Value times 10 ms, so a setting of 50 gives 500 ms.
        Timer_Runing.Interval = My.Settings.ScanTime_Value * 10
        ' Marking UpdateKey as "連線中" here is what makes GetOpenOnceStatus reject a second launch.
        GV_SetNamedString(UpdateKey, "連線中")
    End Sub

    Private Sub WelviTix_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Closing follows a fixed order: clear port IDs, mark every client offline, save the data
    ''' tables (unless in backup mode), always save the message logs, then set UpdateKey to "已登出" so
    ''' the next launch passes the guard, and exit.
    ''' </summary>
    Private Sub WelviTix_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            RemoveHandler Me.FormClosing, AddressOf WelviTix_FormClosing ' Mono's Application.Exit raises FormClosing again
            SetClearProtID()
            ' ResetConnect runs before dt_Client is written, so the saved client file holds every
            ' client offline with an empty PortID.
            ResetConnect()
            ' When SetBackupCloseMode has been called, the six DB files are left as they are on
            ' disk instead of being overwritten by the in-memory tables.
            If BackupMode = False Then
                _dataTable.WriteXml(Application.StartupPath & "/DB/" & TextXML)
                dt_Group.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group)
                dt_Monitor.WriteXml(Application.StartupPath & "/DB/" & TextXML_Monitor)
                dt_Account.WriteXml(Application.StartupPath & "/DB/" & TextXML_Account)
                dt_Profit.WriteXml(Application.StartupPath & "/DB/" & TextXML_Profit)
                dt_Client.WriteXml(Application.StartupPath & "/DB/" & TextXML_Client)
            End If

            ' The message and notice logs are written in both modes.
            dt_Messages.WriteXml(Application.StartupPath & "/Log/" & TextXML_Messages)
            dt_MessagesNotice.WriteXml(Application.StartupPath & "/Log/" & TextXML_MessagesNotice)
            Log_Save()
            GV_SetNamedString(UpdateKey, "已登出")
            Application.Exit()
        Catch ex As Exception
            ' Even when saving fails, UpdateKey is still released, so the next start is not
            ' blocked by the guard.
            MsgBox("關閉系統存檔失敗，" & ex.Message)
            GV_SetNamedString(UpdateKey, "已登出")
            Application.Exit()
        End Try

    End Sub

    ''' <summary> 檢查第二開啟程式 </summary>
    Public Function GetOpenOnceStatus() As Boolean
        ' The result is False only when the flag equals "連線中". In that case the flag is
        ' overwritten with "釋放軟體狀態". So if an earlier run ended without FormClosing, the first
        ' relaunch is refused but the following one succeeds, as the message tells the user. Any
        ' other flag value returns True.
        Dim UpdateStatus As String = GV_GetNamedString(UpdateKey, "")
        If UpdateStatus = "連線中" Then
            MsgBox("偵測到主程式為開啟狀態，請勿重複開啟，若一切正常請再重新啟動主程式")
            GV_SetNamedString(UpdateKey, "釋放軟體狀態")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary> 設定關閉程式為備份模式 </summary>
    Public Sub SetBackupCloseMode()
        ' This only sets the flag. FormClosing reads it when the form closes.
        BackupMode = True
    End Sub

    ''' <summary>設定ScrollBar</summary>
    Public Sub SetScrollBar()
        ' 設定Monitor Scroll Bar
        vScrollHelper_Monitor1 = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Monitor1, Guna2VScrollBar_Monitor1)
        ' Each grid or panel is paired with a Guna scroll bar through a helper. The helpers are
        ' kept in fields so the Resize handlers below can refresh them.
        vScrollHelper_Monitor1.UpdateScrollBar()
        vScrollHelper_monitor2 = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Monitor2, Guna2VScrollBar_Monitor2)
        vScrollHelper_monitor2.UpdateScrollBar()

        '設定下方視圖區
        vScrollHelper_Price = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Price, Guna2VScrollBar_Price)
        vScrollHelper_Price.UpdateScrollBar()
        ' The panel's current vertical maximum is copied to the Guna bar so the bar's range
        ' matches the panel's content height at this moment.
        Guna2VScrollBar_Price.VerticalScroll.Maximum = FlowLayoutPanel_Price.VerticalScroll.Maximum

        '設定帳號資訊 Scroll Bar
        vScrollHelper_Account = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Account, Guna2VScrollBar_Account)
        vScrollHelper_Account.UpdateScrollBar()
        Guna2VScrollBar_Account.VerticalScroll.Maximum = FlowLayoutPanel_Account.VerticalScroll.Maximum

        '設定交易端Scroll Bar
        vScrollHelper_Client = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Client, Guna2VScrollBar_Client)
        ' The client grid gets both a vertical and a horizontal helper, and both are refreshed
        ' together on grid resize.
        hScrollHelper_Client = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Client, Guna2HScrollBar_Clinet)
        vScrollHelper_Client.UpdateScrollBar()
        hScrollHelper_Client.UpdateScrollBar()

        '設定Setup Scroll bar
        vScrollHelper_List = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_List, Guna2VScrollBar_List)
        hScrollHelper_List = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_List, Guna2HScrollBar_List)
        vScrollHelper_List.UpdateScrollBar()
        hScrollHelper_List.UpdateScrollBar()

        '設定Setup Group區
        vScrollHelper_GroupInfo = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Group, Guna2VScrollBar_Group)
        vScrollHelper_GroupInfo.UpdateScrollBar()
        Guna2VScrollBar_Group.VerticalScroll.Maximum = FlowLayoutPanel_Group.VerticalScroll.Maximum

        '設定Symbol區
        vScrollHelper_Symb = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Symb, Guna2VScrollBar_Symb)
        vScrollHelper_Symb.UpdateScrollBar()
        Guna2VScrollBar_Symb.VerticalScroll.Maximum = FlowLayoutPanel_Symb.VerticalScroll.Maximum

        '設定Setup Group清單
        vScrollHelper_Group = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Group, Guna2VScrollBar_GroupList)
        vScrollHelper_Group.UpdateScrollBar()
        hScrollHelper_Group = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Group, Guna2HScrollBar_GroupList)
        hScrollHelper_Group.UpdateScrollBar()

        '設定異常記錄清單
        vScrollHelper_Log = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(DataGridView_Logs, Guna2VScrollBar_Logs)
        vScrollHelper_Log.UpdateScrollBar()

        '設定Setup 區
        vScrollHelper_Setup = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Setup, Guna2VScrollBar_Setup)
        vScrollHelper_Setup.UpdateScrollBar()
        Guna2VScrollBar_Setup.VerticalScroll.Maximum = FlowLayoutPanel_Setup.VerticalScroll.Maximum
        hScrollHelper_Setup = New Guna.UI2.WinForms.Helpers.PanelScrollHelper(FlowLayoutPanel_Setup, Guna2HScrollBar_Setup)
        hScrollHelper_Setup.UpdateScrollBar()
        Guna2HScrollBar_Setup.VerticalScroll.Maximum = FlowLayoutPanel_Setup.VerticalScroll.Maximum
    End Sub

    ''' <summary>
    ''' Each Resize handler checks for Nothing because resizes can arrive before Shown creates the
    ''' helpers. MaxScreen, for instance, resizes the form during Load.
    ''' </summary>
    Private Sub DataGridView_Monitor1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_Monitor1.Resize
        If vScrollHelper_Monitor1 IsNot Nothing Then
            vScrollHelper_Monitor1.UpdateScrollBar()
        End If
    End Sub

    ''' <summary>
    ''' The container's size changes the grid's visible area, so the container's resize also
    ''' refreshes the grid's bar.
    ''' </summary>
    Private Sub Guna2Panel_MonitorList_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guna2Panel_MonitorList.Resize
        If vScrollHelper_Monitor1 IsNot Nothing Then
            vScrollHelper_Monitor1.UpdateScrollBar()
        End If
    End Sub

    Private Sub DataGridView_Monitor2_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_Monitor2.Resize
        If vScrollHelper_monitor2 IsNot Nothing Then
            vScrollHelper_monitor2.UpdateScrollBar()
        End If
    End Sub

    Private Sub Guna2Panel_Chart2List_Resize(sender As Object, e As EventArgs) Handles Guna2Panel_Chart2List.Resize
        If vScrollHelper_monitor2 IsNot Nothing Then
            vScrollHelper_monitor2.UpdateScrollBar()
        End If
    End Sub
    ''' <summary>
    ''' The Monitor2 bar is refreshed from three sources: its grid, its panel, and Chart2.
    ''' </summary>
    Private Sub Chart2_Resize(sender As Object, e As EventArgs) Handles Chart2.Resize
        If vScrollHelper_monitor2 IsNot Nothing Then
            vScrollHelper_monitor2.UpdateScrollBar()
        End If
    End Sub
    Private Sub FlowLayoutPanel_Price_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel_Price.Resize
        If vScrollHelper_Price IsNot Nothing Then
            vScrollHelper_Price.UpdateScrollBar()
        End If
    End Sub

    Private Sub FlowLayoutPanel_Account_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Account.Resize
        If vScrollHelper_Account IsNot Nothing Then
            vScrollHelper_Account.UpdateScrollBar()
        End If
    End Sub
    Private Sub PnAccountHome_Resize(sender As Object, e As EventArgs) Handles PnAccountHome.Resize
        If vScrollHelper_Account IsNot Nothing Then
            vScrollHelper_Account.UpdateScrollBar()
        End If
    End Sub
    Private Sub DataGridView_Client_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_Client.Resize
        If vScrollHelper_Client IsNot Nothing Then
            vScrollHelper_Client.UpdateScrollBar()
        End If
        If hScrollHelper_Client IsNot Nothing Then
            hScrollHelper_Client.UpdateScrollBar()
        End If
    End Sub

    ''' <summary>
    ''' Resizing the group box refreshes only the vertical client bar. The horizontal one follows
    ''' the grid's own resize.
    ''' </summary>
    Private Sub Guna2GroupBox_Client_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guna2GroupBox_Client.Resize
        If vScrollHelper_Client IsNot Nothing Then
            vScrollHelper_Client.UpdateScrollBar()
        End If
    End Sub
    Private Sub DataGridView_List_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_List.Resize
        If vScrollHelper_List IsNot Nothing Then
            vScrollHelper_List.UpdateScrollBar()
        End If
        If hScrollHelper_List IsNot Nothing Then
            hScrollHelper_List.UpdateScrollBar()
        End If
    End Sub

    Private Sub Guna2GroupBox_StratetyList_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guna2GroupBox_StratetyList.Resize
        If vScrollHelper_List IsNot Nothing Then
            vScrollHelper_List.UpdateScrollBar()
        End If

    End Sub

    Private Sub FlowLayoutPanel_Group_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel_Group.Resize
        If vScrollHelper_GroupInfo IsNot Nothing Then
            vScrollHelper_GroupInfo.UpdateScrollBar()
        End If
    End Sub

    Private Sub FlowLayoutPanel_Symb_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Symb.Resize
        If vScrollHelper_Symb IsNot Nothing Then
            vScrollHelper_Symb.UpdateScrollBar()
        End If
    End Sub

    Private Sub DataGridView_Group_Resize(sender As Object, e As EventArgs) Handles DataGridView_Group.Resize
        If vScrollHelper_Group IsNot Nothing Then
            vScrollHelper_Group.UpdateScrollBar()
        End If
        If hScrollHelper_Group IsNot Nothing Then
            hScrollHelper_Group.UpdateScrollBar()
        End If

    End Sub

    Private Sub Guna2GroupBox_GroupList_Resize(sender As Object, e As EventArgs) Handles Guna2GroupBox_GroupList.Resize
        If vScrollHelper_Group IsNot Nothing Then
            vScrollHelper_Group.UpdateScrollBar()
        End If
    End Sub
    ''' <summary>
    ''' The log bar is refreshed when a row is left, not on resize.
    ''' </summary>
    Private Sub DataGridView_Logs_RowLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_Logs.RowLeave
        If vScrollHelper_Log IsNot Nothing Then
            vScrollHelper_Log.UpdateScrollBar()
        End If
    End Sub

    Private Sub FlowLayoutPanel_Setup_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Setup.Resize
        If vScrollHelper_Setup IsNot Nothing Then
            vScrollHelper_Setup.UpdateScrollBar()
        End If
        If hScrollHelper_Setup IsNot Nothing Then
            hScrollHelper_Setup.UpdateScrollBar()
        End If
    End Sub

    Private Sub Guna2Panel_Setup_Resize(sender As Object, e As EventArgs) Handles Guna2Panel_Setup.Resize
        If vScrollHelper_Setup IsNot Nothing Then
            vScrollHelper_Setup.UpdateScrollBar()
        End If
        If hScrollHelper_Setup IsNot Nothing Then
            hScrollHelper_Setup.UpdateScrollBar()
        End If
    End Sub
    ''' <summary>
    ''' Other code can call this after changing content to resync the price and monitor bars.
    ''' Helpers that do not exist yet are skipped.
    ''' </summary>
    Public Sub SetUpdateScrollBar()
        If vScrollHelper_Price IsNot Nothing Then
            vScrollHelper_Price.UpdateScrollBar()
        End If
        If vScrollHelper_Monitor1 IsNot Nothing Then
            vScrollHelper_Monitor1.UpdateScrollBar()
        End If
        If vScrollHelper_monitor2 IsNot Nothing Then
            vScrollHelper_monitor2.UpdateScrollBar()
        End If
    End Sub

    ''' <summary> 設定主題 </summary>
    Public Sub SetSkinManager()
        ' The theme is applied through the shared MaterialSkinManager.Instance captured in the
        ' constructor.
        SkinManager.Theme = MaterialSkinManager.Themes.DARK
        SkinManager.ColorScheme = New ColorScheme(Primary.BlueGrey800, Primary.BlueGrey900, Primary.BlueGrey500, Accent.Blue200, TextShade.WHITE)
    End Sub

    ''' <summary> 設定單螢幕最大化-主螢 </summary>
    Public Sub MaxScreen()
        ' The window is returned to Normal first, because a maximized form does not take manual
        ' Left, Top and Size values. The working area excludes the taskbar.
        WindowState = FormWindowState.Normal

        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Left = area.Left
        Me.Top = area.Top
        Me.Size = area.Size
    End Sub

    ''' <summary> 設定單螢幕最大化-副螢 </summary>
    Public Sub MaxScreen2()
        ' With only one screen, Count is 1, so sel is True and the window falls back to the
        ' primary screen. Otherwise the second entry of AllScreens is used.
        Dim sel As Boolean = (Screen.AllScreens.Count < 2)
        If sel = False Then
        Else
            MaxScreen()
            Exit Sub
        End If

        Dim area As Rectangle = Screen.AllScreens(1).WorkingArea
        Me.Left = area.Left
        Me.Top = area.Top
        Me.Size = area.Size
    End Sub

    ''' <summary> 鎖定APP顯示螢幕 </summary>
    Private Sub Guna2Panel2_DoubleClick(sender As Object, e As EventArgs) Handles Guna2Panel2.DoubleClick
        ' Double-clicking the panel fills the working area of whichever screen is under the
        ' cursor.
        Dim area As Rectangle = Screen.FromPoint(New System.Drawing.Point(Cursor.Position.X, Cursor.Position.Y)).WorkingArea
        Me.Left = area.Left
        Me.Top = area.Top
        Me.Size = area.Size
    End Sub

    ''' <summary>
    ''' StartStatus records that monitoring was stopped by this call. A False switch changes
    ''' nothing.
    ''' </summary>
    Public Sub SetCloseStartStatus(switch As Boolean, Msg As String)
        If switch = True Then
            StartStatus = switch
            CTLogout.SetStart2(False, Msg & "，關閉監控")
        End If
    End Sub

    Public Sub SetOpenStartStatus(Msg As String)
        ' Monitoring is restarted only if SetCloseStartStatus stopped it, and the flag is then
        ' cleared. A second call does nothing, so a close and open pair restores monitoring
        ' exactly once.
        If StartStatus = True Then
            CTLogout.SetStart2(True, Msg & "，開啟監控")
            StartStatus = False
        End If
    End Sub

    ''' <summary> 重置連線狀態 </summary>
    Public Sub ResetConnect()
        ' Select with no filter returns every client row. Each row loses its PortID, is marked
        ' disconnected, and gets the Offline image stored as encoded bytes for its byte-array
        ' column.
        Dim rowData As DataRow() = dt_Client.Select
        Dim imageConverter As ImageConverter = New ImageConverter
        For i As Integer = 0 To rowData.Count - 1
            rowData(i).Item("PortID") = ""
            rowData(i).Item("連線狀態") = False
            rowData(i).Item("連線狀態Img") = imageConverter.ConvertTo(My.Resources.Offline, System.Type.GetType("System.Byte[]"))
        Next
    End Sub


    ''' <summary> 取回APP物件 </summary>
    Public Sub GetAPPObject()
        ' The folder is created first so the downloads have a destination. Each DLL is fetched
        ' from Update_Url plus its lower-case name, and only when it is missing, so files that
        ' already exist are never replaced here.
        GetCreatFile("C:\Program Files\TS Support\MultiCharts64")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", "globalvariable.dll")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\CTOutput64.dll", "ctoutput64.dll")
        GetDownloadObject1("C:\Program Files\TS Support\MultiCharts64\CTOutput32.dll", "ctoutput32.dll")
    End Sub

    ''' <summary> 檢查更新程式版本 </summary>
    Public Sub GetUpdateVer()
        Dim FileName As String = ""
        FileName = "WelviTixBrokerUpdate.exe"
        ' The backslash is swapped for the platform separator so the same path works on runtimes
        ' where "\" is not the separator.
        Dim UpdateName As String = (Dir & FileName).Replace("\"c, IO.Path.DirectorySeparatorChar)
        Call GetChangeObject(UpdateName, FileName.ToLower)
    End Sub


    ''' <summary>檢查物件是否存在，不存在則新增</summary>
    Public Sub GetCreatFile(sPath As String)
        Try
            ' Errors are logged rather than thrown, so startup continues even if the folder cannot
            ' be made.
            If My.Computer.FileSystem.DirectoryExists(sPath) = False Then
                My.Computer.FileSystem.CreateDirectory(sPath)
            End If
        Catch ex As Exception
            Log_Add("異常", "建立元件資料夾程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>檢查下載物件是否存在</summary>
    Public Sub GetDownloadObject1(sPath As String, sFileName As String)
        sPath = sPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Try
            If My.Computer.FileSystem.FileExists(sPath) = False Then
                Dim URL As String = My.Settings.Update_Url & sFileName
                Dim MyWebClient = New WebClient()
                MyWebClient.DownloadFile(URL, sPath)   'webClient下載
            End If
        Catch ex As Exception
            ' Removing the file makes FileExists return False next time, so the download is
            ' retried on the next start.
            IO.File.Delete(sPath)   'Mono 下載失敗時留下空檔
            Log_Add("異常", "取得物件程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>檢查物件是否需要更新</summary>
    Public Sub GetChangeObject(sPath As String, sFileName As String)
        Try
            ' Only an existing file whose write time GetExeDate reports as older than the cutoff
            ' is overwritten in place. A missing updater is not downloaded here.
            If My.Computer.FileSystem.FileExists(sPath) = True Then
                If GetExeDate(sPath, sFileName) = False Then Exit Sub
                Dim URL As String = My.Settings.Update_Url & sFileName
                Dim MyWebClient = New WebClient()
                MyWebClient.DownloadFile(URL, sPath)   'webClient下載
            End If
        Catch ex As Exception
            Log_Add("異常", "取得物件程序，(" & sFileName & ")" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>檢查物件修改日期</summary>
    Public Function GetExeDate(sPath As String, xName As String) As Boolean
        ' The result is True when the file's last write time is earlier than the fixed cutoff for
        ' its name group. Select Case compares case-sensitively, which is why callers pass
        ' lower-case names. A listed file that is newer executes no Return and so yields the
        ' default False. The string literal is converted implicitly to a Date for the comparison.
        Select Case xName
            Case "concord.api.future.client.dll",
                 "concord.sdk.logging.dll",
                 "concord.sdk.utility.dll",
                 "concordscapiatl.dll",
                 "concordscapiatlx64.dll",
                 "interop.concordscapiatllib.dll",
                 "log4net.dll"
                If My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < "2022/01/21" Then
                    Return True
                End If

            Case "welvitixbrokerupdate.exe"
                If My.Computer.FileSystem.GetFileInfo(sPath).LastWriteTime < "2022/06/10" Then
                    Return True
                End If
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>清除Memory</summary>
    Public Shared Sub ClearMemory()
        ' A full collection runs first and then waits for finalizers. On Windows NT, passing -1
        ' and -1 to SetProcessWorkingSetSize trims the process working set. Any exception is
        ' ignored.
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess().Handle, -1, -1)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>建立Host</summary>
    Public Sub CreateHost()
        ' HostStatus lets setup and handler attachment happen once. It is set True whether Start
        ' succeeds or not, so later calls return early either way. The limits are 1,048,576 bytes
        ' per request (1024*1024), 10000 connections and a 3000 ms send timeout, with the port
        ' taken from settings.
        If HostStatus = True Then Exit Sub
        Dim _ServerConfig As ServerConfig = New ServerConfig() With {
                .MaxRequestLength = 1024 * 1024,
                .MaxConnectionNumber = 10000,
                .Port = My.Settings.Apply_Port,
                .SendTimeOut = 3000
                }
        WsServer.Setup(_ServerConfig)

        AddHandler WsServer.NewSessionConnected, AddressOf WaServer_NewSessionConnected
        AddHandler WsServer.NewMessageReceived, AddressOf WaServer_NewMessageReceived
        AddHandler WsServer.NewDataReceived, AddressOf WaServer_NewDataReceived
        AddHandler WsServer.SessionClosed, AddressOf WaServer_SessionClosed

        Dim Success As Boolean = WsServer.Start()
        ' True is passed as the third Log_Add argument only when Start failed.
        Log_Add("系統", "策略管理平台建立" & If(Success, "成功。", "失敗。"), Success = False, False)
        HostStatus = True
    End Sub

    Public Sub WaServer_NewSessionConnected(session As WebSocketSession)
        ' Each new connection replaces WsClient, so it holds only the most recent session.
        WsClient = session
    End Sub

    Public Sub WaServer_SessionClosed(session As WebSocketSession, value As CloseReason)
        Dim PortID As String
        ' SuperSocket raises this event off the UI thread. Invoking the same method reruns it on
        ' the UI thread, where the Else branch updates state.
        If Me.InvokeRequired Then
            Dim Handler As New SessionHandler(Of WebSocketSession, CloseReason)(AddressOf WaServer_SessionClosed)
            Me.Invoke(Handler, New Object() {session, value})
        Else
            WsClient = session
            ' The remote endpoint's port, as text, identifies which broker connection
            ' SetConnectStatus_Broker marks as disconnected.
            PortID = session.RemoteEndPoint.Port.ToString
            SetConnectStatus_Broker(PortID, False)
        End If
    End Sub
End Class
