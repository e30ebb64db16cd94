' Drives the main window's side navigation and a background refresh loop for the strategy table.
' Nine navigation buttons share one click handler that switches Tab_Home to the matching page,
' resets the search box and leaves only the clicked button checked, while the arrow controls
' toggle collapsible panel heights. BackgroundWorker1 repeatedly fetches a comma-separated info
' string per strategy through GetStrategyInfo, copies changed fields into the _dataTable rows and
' queues on/off changes in dt_ChangeOnOff. BackgroundWorker_Run2 later drains that queue into row
' images through UpdateONOFF before running its other update steps. SetCreatOnOffTable has to run
' before the worker queues any change, because the queue table is created there.
Imports System.Net.Sockets
Imports System.Threading
Imports System.ComponentModel
Imports Telegram.Bot

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Data.SqlClient

Imports HZH_Controls.Controls
Imports System.Net.Mail
Imports SuperSocket.WebSocket
Imports WebSocket4Net
Imports SuperSocket.ClientEngine
Imports MaterialSkin
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports LiveCharts
Imports LiveCharts.Wpf
Imports LiveCharts.Helpers
Imports System.Net.Http
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Guna.UI2.WinForms.Helpers
Imports Guna.UI2.WinForms
Imports Guna.UI2
Imports HZH_Controls
Imports System.Management
Imports Newtonsoft.Json.Bson
Imports System.Security.Cryptography.X509Certificates
Imports Telegram.Bot.Types.Enums
Imports System.Web.UI.WebControls
Imports System.Data.SQLite
Imports System.Text.Encoding
Imports System.Web.Script.Serialization
Imports OblaVik.Common
Imports System.Web.UI
Imports System.Web
Imports System.Security.Permissions
Imports System.Linq.Expressions

Partial Public Class WelviTix
    Inherits Form


    ''' <summary>
    ''' Collapse-state flags for the three panels; each starts False, so the first toggle call takes
    ''' the False branch.
    ''' </summary>
    Dim ArrowUp1 As Boolean
    Dim ArrowUp2 As Boolean
    Dim ArrowUp3 As Boolean

    ''' <summary>
    ''' SetSelectPage calls UpdateScrollBar on these helpers each time their page is shown, so they
    ''' must exist before any navigation click.
    ''' </summary>
    Private vScrollHelper_List As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private hScrollHelper_List As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private vScrollHelper_Group As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Private vScrollHelper_Log As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper

    ''' <summary>
    ''' Pending on/off changes keyed by strategy name: SetOnOffTable fills it during worker passes
    ''' and UpdateONOFF empties it.
    ''' </summary>
    Dim dt_ChangeOnOff As DataTable

    Friend WithEvents Page_Setup As System.Windows.Forms.TabPage
    Friend WithEvents Page_Logs As System.Windows.Forms.TabPage
    Friend WithEvents Page_Orders_Signal As System.Windows.Forms.TabPage
    Friend WithEvents Page_Version As System.Windows.Forms.TabPage
    Friend WithEvents Page_GroupST As System.Windows.Forms.TabPage
    Friend WithEvents Page_Orders_System As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Version As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ImgBtn_Arrow3 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Orders As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Setup As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Logs As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Tab_Home As HZH_Controls.Controls.TabControlExt
    Friend WithEvents Page_Monitor As System.Windows.Forms.TabPage
    Friend WithEvents Page_Account As System.Windows.Forms.TabPage
    Friend WithEvents Page_ListST As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_List As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Btn_Od_Signal As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Od_System As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_ST_Group As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_ST_List As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Client As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Monitor As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Tab_Group As HZH_Controls.Controls.TabControlExt
    Friend WithEvents Btn_AddGroupList As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents DataGridView_Group As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DataGridView_Monitor1 As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DataGridView_Monitor2 As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents TabControl_Chart1 As HZH_Controls.Controls.TabControlExt
    Friend WithEvents TabControl_Chart2 As HZH_Controls.Controls.TabControlExt
    Friend WithEvents TabControl_MonitorTable As HZH_Controls.Controls.TabControlExt
    Friend WithEvents Cmb_Search As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents TB_SerachStrategy As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TabControl_Account As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 帳戶空白 As System.Windows.Forms.TabPage
    Friend WithEvents 帳戶監控 As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Group_Update As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Page_Client As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Handles only Btn_Orders.Click, so the Btn_Orders case is the one that runs from here; it
    ''' toggles the orders panel.
    ''' </summary>
    Private Sub Btn_Dashboard_Click(sender As Object, e As EventArgs) Handles Btn_Orders.Click
        Dim CtrlName As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case CtrlName.Name

            Case "Btn_Dashboard"

            Case "Btn_Strategy"

            Case "Btn_Orders"
                SetOrders()
        End Select
    End Sub


    ''' <summary>
    ''' Wired only to ImgBtn_Arrow3, so a click here reaches SetOrders, the same toggle as clicking
    ''' Btn_Orders.
    ''' </summary>
    Private Sub ImgBtn_Arrow1_Click(sender As Object, e As EventArgs) Handles ImgBtn_Arrow3.Click
        Dim Ctrlname As Guna.UI2.WinForms.Guna2ImageButton = CType(sender, Guna.UI2.WinForms.Guna2ImageButton)
        Select Case Ctrlname.Name
            Case "ImgBtn_Arrow1"
                SetDashboard() '展開dashboard
            Case "ImgBtn_Arrow2"
                SetStrategy()
            Case "ImgBtn_Arrow3"
                SetOrders()
        End Select
    End Sub

    ''' <summary>
    ''' Toggles the dashboard panel between 184 and 94 pixels; with ArrowUp1 False at start, the
    ''' first call sets 94 and flips the flag to True.
    ''' </summary>
    Sub SetDashboard()
        Select Case ArrowUp1
            Case True
                pnDashboard.Height = 184
                ArrowUp1 = False
            Case False
                pnDashboard.Height = 94
                ArrowUp1 = True
        End Select
    End Sub

    Sub SetStrategy()
        Select Case ArrowUp2
            Case True
                pnStrategy.Height = 132
                ArrowUp2 = False
            Case False
                pnStrategy.Height = 44
                ArrowUp2 = True
        End Select
    End Sub
    ''' <summary>
    ''' Same toggle for the orders panel plus its arrow image: the first call gives height 96 with
    ''' the down arrow, the next gives 184 with the up arrow.
    ''' </summary>
    Sub SetOrders()
        Select Case ArrowUp3
            Case True
                pnOrders.Height = 184
                ImgBtn_Arrow3.Image = My.Resources.arrow_up_s_line
                ArrowUp3 = False
            Case False
                pnOrders.Height = 96
                ImgBtn_Arrow3.Image = My.Resources.arrow_down_s_line
                ArrowUp3 = True
        End Select
    End Sub

    Private Sub Btn_Dashboard_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Btn_Orders.MouseMove
        Dim CtrlName As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        SetArrowColor(CtrlName.Name, True)
    End Sub
    Private Sub Btn_Dashboard_MouseLeave(sender As Object, e As System.EventArgs) Handles Btn_Orders.MouseLeave
        Dim CtrlName As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        SetArrowColor(CtrlName.Name, False)
    End Sub
    ''' <summary>
    ''' Called on every MouseMove and on MouseLeave; for Btn_Orders it copies the button's BackColor
    ''' onto ImgBtn_Arrow3 so both controls share one background.
    ''' </summary>
    Sub SetArrowColor(Name As String, OnoffStatus As String)
        Select Case Name
            Case "Btn_Dashboard"
            Case "Btn_Strategy"
            Case "Btn_Orders"
                ImgBtn_Arrow3.BackColor = Btn_Orders.BackColor
        End Select
    End Sub


    ''' <summary>
    ''' Shared handler for nine navigation buttons. SetDelSelect unchecks all nine before the sender
    ''' is checked; swapping those two lines would leave no button checked.
    ''' </summary>
    Private Sub Btn_Monitor_Click(sender As Object, e As EventArgs) Handles Btn_Monitor.Click, Btn_Client.Click, Btn_ST_List.Click, Btn_ST_Group.Click, Btn_Od_System.Click, Btn_Od_Signal.Click, Btn_Logs.Click, Btn_Setup.Click, Btn_Version.Click
        Dim CtrlName As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        SetSelectPage(CtrlName.Name)
        SetDelSelect()
        CtrlName.Checked = True
    End Sub

    ''' <summary>
    ''' The combo stays hidden while its index and the search text change and is shown again,
    ''' followed by SetSearch(True), only after the page switch. Index 1 is the default; the Logs
    ''' case replaces it with 11.
    ''' </summary>
    Sub SetSelectPage(name As String)
        Cmb_Search.Hide()
        Cmb_Search.SelectedIndex = 1
        TB_SerachStrategy.Text = ""
        ' The text was just cleared, so here this always picks the search icon.
        TB_SerachStrategy.IconLeft = If(TB_SerachStrategy.Text <> "", My.Resources.close_circle_fill_black2, My.Resources.search_line)
        Select Case name
            Case "Btn_Monitor"
                '多K圖選K圖
                Dim index As Int16 = If(DataGridView_Monitor1.Rows.Count <> 0, 0, 1)
                TabControl_Chart1.SelectTab(index)
                TabControl_Chart2.SelectTab(index)
                TabControl_MonitorTable.SelectTab(index)
                Tab_Home.SelectTab("Page_Monitor")
                SetClearSelection_Monitor()
                DataGridView_Monitor2.ClearSelection()

                ' Each BeginInvoke queues a one-pixel grow and then a shrink; they run in order
                ' after this handler returns, so each grid ends at its original height but is
                ' resized twice once the monitor page is showing.
                Me.BeginInvoke(Sub() DataGridView_Monitor1.Height += 1)
                Me.BeginInvoke(Sub() DataGridView_Monitor1.Height -= 1)
                Me.BeginInvoke(Sub() DataGridView_Monitor2.Height += 1)
                Me.BeginInvoke(Sub() DataGridView_Monitor2.Height -= 1)
            Case "Btn_Account"
                '進入帳戶時 , 選擇正確分頁
                If dt_Account.Rows.Count = 0 And TabControl_Account.SelectedIndex <> 0 Then
                    TabControl_Account.SelectTab("帳戶空白")
                End If
                If dt_Account.Rows.Count <> 0 And TabControl_Account.SelectedIndex = 0 Then
                    TabControl_Account.SelectTab("帳戶監控")
                End If

                Tab_Home.SelectTab("Page_Account")
            Case "Btn_Client"
                Tab_Home.SelectTab("Page_Client")
            Case "Btn_ST_List", "Btn_AddGroupList"
                Tab_Home.SelectTab("Page_ListST")
                ' The scroll bars are refreshed after the page is selected, so they reflect the
                ' grid as it is now shown.
                vScrollHelper_List.UpdateScrollBar()
                hScrollHelper_List.UpdateScrollBar()
                DataGridView_List.ClearSelection()

            Case "Btn_ST_Group"
                ' An empty group grid forces the first group tab and hides the update button; a
                ' grid with rows keeps its current tab and button state.
                If DataGridView_Group.Rows.Count = 0 Then
                    Tab_Group.SelectTab(0)
                    Btn_Group_Update.Hide()
                End If
                Tab_Home.SelectTab("Page_GroupST")
                vScrollHelper_Group.UpdateScrollBar()
                DataGridView_Group.ClearSelection()

            Case "Btn_Od_System"
                Tab_Home.SelectTab("Page_Orders_System")
            Case "Btn_Od_Signal"
                Tab_Home.SelectTab("Page_Orders_Signal")
            Case "Btn_Logs"
                Tab_Home.SelectTab("Page_Logs")
                vScrollHelper_Log.UpdateScrollBar()
                ' Replaces the index 1 set at the top of this method.
                Cmb_Search.SelectedIndex = 11

            Case "Btn_Setup"
                Tab_Home.SelectTab("Page_Setup")

            Case "Btn_Version"
                Tab_Home.SelectTab("Page_Version")
        End Select
        Cmb_Search.Show()
        SetSearch(True)
    End Sub

    ''' <summary>
    ''' Lists the same nine buttons as the Handles clause of Btn_Monitor_Click; a new navigation
    ''' button must be added in both places, or it will stay checked after another is clicked.
    ''' </summary>
    Sub SetDelSelect()
        Btn_Monitor.Checked = False
        Btn_Client.Checked = False
        Btn_ST_List.Checked = False
        Btn_ST_Group.Checked = False
        Btn_Od_System.Checked = False
        Btn_Od_Signal.Checked = False
        Btn_Logs.Checked = False
        Btn_Setup.Checked = False
        Btn_Version.Checked = False
    End Sub


    ''' <summary>
    ''' The primary key on 策略 is what lets SetOnOffTable use Rows.Find. A failure is logged through
    ''' Log_Add rather than thrown.
    ''' </summary>
    Sub SetCreatOnOffTable()
        Try
            dt_ChangeOnOff = New DataTable("ONOFF")
            With dt_ChangeOnOff
                .Columns.Add("策略", Type.GetType("System.String"))
                .Columns.Add("ONOFF", Type.GetType("System.Int32"))
                .PrimaryKey = {dt_ChangeOnOff.Columns("策略")}
            End With
        Catch ex As Exception
            Log_Add("異常", "初始化上下架清單元件，" & ex.Message, True, True)
        End Try
    End Sub

#Region "背景執行CheckRuning" '暫用worker，否則會卡住主線程

    Private Sub Timer_Runing_Tick(sender As Object, e As EventArgs) Handles Timer_Runing.Tick
        Runing()
    End Sub
    Dim BackgroundWorkerStatus As Boolean
    ''' <summary>
    ''' True starts a pass at once (RunWorkerAsync throws InvalidOperationException if the worker is
    ''' already busy); False records the stop in BackgroundWorkerStatus and requests cancellation
    ''' once.
    ''' </summary>
    Sub SetBackgrowWorkerRuning(Runing As Boolean)
        BackgroundWorkerStatus = Runing
        Select Case Runing
            Case True
                BackgroundWorker1.RunWorkerAsync()
            Case False
                If BackgroundWorker1.CancellationPending = False Then
                    BackgroundWorker1.CancelAsync()
                End If
        End Select
    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        BackgroundWorker_Run1()
    End Sub
    ''' <summary>
    ''' Restarting after every pass turns the worker into a continuous loop. DoWork never sets
    ''' e.Cancel, so e.Cancelled stays False and the loop ends through BackgroundWorkerStatus being
    ''' False.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If (e.Cancelled = True) Or BackgroundWorkerStatus = False Then Return '背景執行緒被取消
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' One pass over _dataTable on the worker thread. Select() returns an array snapshot, so rows
    ''' added or removed during the pass don't shift the loop index.
    ''' </summary>
    Sub BackgroundWorker_Run1()
        Try
            Dim Rows() As DataRow = _dataTable.Select()
            For i As Integer = 0 To Rows.Count - 1
                ' The stop is checked before each row; returning here also skips the Thread.Sleep
                ' at the end, so a stopped pass ends without the pause.
                If BackgroundWorker1.CancellationPending = True Or BackgroundWorkerStatus = False Then Return


                ' An empty string skips the row. Otherwise Info must split into at least 30
                ' fields: a shorter one throws at the first missing index, and the catch ends the
                ' whole pass, leaving the remaining rows for the next pass.
                Dim Info As String = GetStrategyInfo(Rows(i)("策略"))

                If Info <> "" Then
                    Dim S() As String = Info.Split(",")
                    ' Runs only when the flag is changing to 1 and before the row is updated, so
                    ' the row still holds the old on/off value; it passes 0 and the new profit
                    ' S(9).
                    If ((Rows(i)("上下架") <> S(4)) And (S(4) = 1)) Then
                        SetUpdateSignalPF(Rows(i)("策略"), 0, S(9))
                    End If
                    '更新下架清單
                    If Rows(i)("上下架") <> S(4) Then
                        ' Queues the change for UpdateONOFF, which later swaps the row's on/off
                        ' image; the 上下架 field itself is written further down.
                        SetOnOffTable(Rows(i)("策略"), S(4))
                    End If

                    If (Rows(i)("商品") <> S(0)) Then Rows(i)("商品") = S(0)
                    If (Rows(i)("開盤價") <> S(1)) Then Rows(i)("開盤價") = S(1)
                    ' Quotes are compared and stored rounded to 6 decimals, away from zero: S(2) =
                    ' "101.1234567" becomes 101.123457, so a change only past the sixth decimal
                    ' causes no write.
                    If Rows(i)("報價") <> Math.Round(Val(S(2)), 6, MidpointRounding.AwayFromZero) Then Rows(i)("報價") = Math.Round(Val(S(2)), 6, MidpointRounding.AwayFromZero)
                    ' SetChangeONOFF, SetChangeMax and SetChangeOrder receive the row before the
                    ' field is overwritten, so they can see old and new values together; their
                    ' return value is what gets stored.
                    If Rows(i)("上下架") <> S(4) Then Rows(i)("上下架") = SetChangeONOFF(Rows(i), S)
                    If Rows(i)("Max") <> S(5) Then Rows(i)("Max") = SetChangeMax(Rows(i), S)

                    '更新損益
                    If Rows(i)("持倉") <> S(6) Then SetSumProfit(Rows(i)("策略"), Rows(i)("持倉"), S(6), Rows(i)("損益") - S(9))

                    ' SetSumProfit runs before this line and before 損益 is updated below, so it
                    ' gets the old position, the new S(6), and old profit minus new: 損益 120 with
                    ' S(9) "150" passes -30.
                    If Rows(i)("持倉") <> S(6) Then Rows(i)("持倉") = SetChangeOrder(Rows(i), S)
                    If Rows(i)("進場日") <> S(7) Then Rows(i)("進場日") = S(7)
                    If Rows(i)("均價") <> S(8) Then Rows(i)("均價") = S(8)
                    If Rows(i)("損益") <> S(9) Then Rows(i)("損益") = S(9)
                    If Rows(i)("勝率") <> S(10) Then Rows(i)("勝率") = S(10)
                    If Rows(i)("盈虧比") <> S(11) Then Rows(i)("盈虧比") = S(11)
                    If Rows(i)("期望值") <> S(12) Then Rows(i)("期望值") = S(12)
                    If Rows(i)("Kelly值") <> S(13) Then Rows(i)("Kelly值") = S(13)
                    If Rows(i)("Risk值") <> S(14) Then Rows(i)("Risk值") = S(14)
                    If Rows(i)("評價值") <> S(15) Then Rows(i)("評價值") = S(15)
                    If Rows(i)("淨利") <> S(16) Then Rows(i)("淨利") = S(16)
                    If Rows(i)("回檔") <> S(17) Then Rows(i)("回檔") = S(17)
                    If Rows(i)("MDD") <> S(18) Then Rows(i)("MDD") = S(18)

                    If Rows(i)("RDD") <> S(19) Then Rows(i)("RDD") = S(19)


                    '自定義欄位更新
                    If Rows(i)("自訂1") <> S(20) Then Rows(i)("自訂1") = S(20)
                    ' Fields S(20) through S(29) fill 自訂1 through 自訂10 one to one.
                    If Rows(i)("自訂2") <> S(21) Then Rows(i)("自訂2") = S(21)
                    If Rows(i)("自訂3") <> S(22) Then Rows(i)("自訂3") = S(22)
                    If Rows(i)("自訂4") <> S(23) Then Rows(i)("自訂4") = S(23)
                    If Rows(i)("自訂5") <> S(24) Then Rows(i)("自訂5") = S(24)

                    If Rows(i)("自訂6") <> S(25) Then Rows(i)("自訂6") = S(25)
                    If Rows(i)("自訂7") <> S(26) Then Rows(i)("自訂7") = S(26)
                    If Rows(i)("自訂8") <> S(27) Then Rows(i)("自訂8") = S(27)
                    If Rows(i)("自訂9") <> S(28) Then Rows(i)("自訂9") = S(28)
                    If Rows(i)("自訂10") <> S(29) Then Rows(i)("自訂10") = S(29)


                End If

            Next
        Catch ex As Exception
            ' The error only goes to the debug output; the row that failed and every later row
            ' keep their previous values until the next pass.
            Debug.WriteLine("BackgroundWorker_Run1: " & ex.Message)
        End Try
        ' The pause between passes is ScanTime_Value × 10 ms, so a setting of 50 gives 500 ms.
        ' An exception anywhere in the pass ends it early, and the same pause follows before the
        ' next pass starts.
        Thread.Sleep(My.Settings.ScanTime_Value * 10)
    End Sub

    ''' <summary>
    ''' 策略 is the primary key, so a second change for the same strategy before UpdateONOFF clears
    ''' the table updates the existing row. value receives S(4) converted to Int16.
    ''' </summary>
    Sub SetOnOffTable(Name As String, value As Int16)
        ' Relies on the primary key set in SetCreatOnOffTable; without it Find throws.
        Dim existing As DataRow = dt_ChangeOnOff.Rows.Find(Name)
        If existing IsNot Nothing Then
            existing.Item("ONOFF") = value
            Return
        End If
        Dim dtr As DataRow = dt_ChangeOnOff.NewRow
        dtr.Item("策略") = Name
        dtr.Item("ONOFF") = value

        dt_ChangeOnOff.Rows.Add(dtr)

    End Sub

    ''' <summary>
    ''' Each queued strategy found in _dataTable by its key gets 上下架Img set to the ON image bytes
    ''' when ONOFF is 1 and to the OFF image for any other value. _dataTable therefore needs a
    ''' primary key for Find.
    ''' </summary>
    Sub UpdateONOFF()
        Dim Rows() As DataRow = dt_ChangeOnOff.Select()
        For i As Integer = 0 To Rows.Count - 1
            Dim imgc As ImageConverter = New ImageConverter
            Dim dr As DataRow = _dataTable.Rows.Find(Rows(i)("策略"))
            If Not dr Is Nothing Then
                dr("上下架Img") = imgc.ConvertTo(If(Rows(i)("ONOFF") = 1, My.Resources.myBtn_ONtable, My.Resources.myBtn_OFFtable), Type.GetType("System.Byte[]"))
            End If
        Next
        ' Strategies not found in _dataTable are dropped here too, since the queue is cleared
        ' whatever happened above.
        dt_ChangeOnOff.Clear()
    End Sub

    ''' <summary>
    ''' Runs the five refresh steps in a fixed order, UpdateONOFF first. The empty catch means an
    ''' exception in any step silently skips the steps after it.
    ''' </summary>
    Sub BackgroundWorker_Run2()
        Try
            UpdateONOFF()
            SetSignalLossRemoveat()
            Dt2Update()
            UpdateGroupData(True)
            GetDueday()
        Catch ex As Exception
        End Try
    End Sub

#End Region
End Class
