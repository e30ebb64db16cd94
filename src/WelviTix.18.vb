' Manages the order devices listed in dt_Account and the controls each device owns in
' FlowLayoutPanel_Account, whose names are a prefix joined to the row's 序號. Adding a device
' creates the row, builds its controls, copies a template folder to C:\Program Files\<序號> and
' saves the table to XML; deleting reverses those steps in order. Edition limits from
' My.Settings.Software_Ver gate both adding and opening. Open and Show buttons look up the row
' from the text after the underscore in the button's name, then either launch the device's
' executable or send it a message through its PortID.
Imports System.Data.OleDb
Imports WebSocket4Net
Imports HZH_Controls
Imports OblaVik.DB
Imports Telegram.Bot
Imports OblaVik.ConvertxmlDS

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both buttons are WithEvents so the Handles clause on Btn_Add_Device_Click_1 sends their
    ''' clicks to one handler, which tells them apart by Name.
    ''' </summary>
    Friend WithEvents Btn_Divece_Reset As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_Add_Device As Guna.UI2.WinForms.Guna2GradientButton

    ''' <summary>
    ''' Walks AccPn_&lt;序號&gt;, then AccPnBottom_&lt;序號&gt;, and sets AccStart_ to status and
    ''' AccStop_ to its inverse. When 離開 is True, both are unchecked whatever status is. The method
    ''' returns as soon as AccStop_ is handled, so AccStart_ changes only if it comes before
    ''' AccStop_ in the Controls collection. A Nothing row does nothing.
    ''' </summary>
    Public Sub SetDeviceExit(ByVal DR As DataRow, ByVal status As Boolean)
        If DR Is Nothing Then Return
        For Each item In FlowLayoutPanel_Account.Controls
            If item.Name <> "AccPn_" & DR("序號") Then
                Continue For
            End If
            For Each subitem In item.Controls
                If subitem.Name <> "AccPnBottom_" & DR("序號") Then
                    Continue For
                End If
                For Each Button In subitem.Controls
                    Select Case Button.name
                        Case "AccStart_" & DR("序號")
                            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = Button
                            If DR("離開") Then
                                Btn.Checked = False
                            Else
                                Btn.Checked = status
                            End If
                        Case "AccStop_" & DR("序號")
                            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = Button
                            ' Flipping status here gives AccStop_ the opposite state, so
                            ' status=True checks Start and unchecks Stop.
                            status = If(status, False, True)
                            If DR("離開") Then
                                Btn.Checked = False
                            Else
                                Btn.Checked = status
                            End If
                            Return
                        Case Else
                            Continue For
                    End Select
                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same search and rules as SetDeviceExit: AccStart_ gets status, AccStop_ gets its inverse,
    ''' both are cleared when 離開 is True, and the method stops after AccStop_.
    ''' </summary>
    Public Sub SetDeviceONOFF(ByVal DR As DataRow, ByVal status As Boolean)
        If DR Is Nothing Then Return
        For Each item In FlowLayoutPanel_Account.Controls
            If item.Name <> "AccPn_" & DR("序號") Then
                Continue For
            End If
            For Each subitem In item.Controls
                If subitem.Name <> "AccPnBottom_" & DR("序號") Then
                    Continue For
                End If
                For Each Button In subitem.Controls
                    Select Case Button.name
                        Case "AccStart_" & DR("序號")
                            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = Button
                            If DR("離開") Then
                                Btn.Checked = False
                            Else
                                Btn.Checked = status
                            End If
                        Case "AccStop_" & DR("序號")
                            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = Button
                            status = If(status, False, True)
                            If DR("離開") Then
                                Btn.Checked = False
                            Else
                                Btn.Checked = status
                            End If
                            Return
                        Case Else
                            Continue For
                    End Select
                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Finds the chart AccChart_&lt;序號&gt; inside the device's bottom panel and resets it with
    ''' False. Any exception, including one from a Nothing row, is caught and logged rather than
    ''' raised.
    ''' </summary>
    Public Sub SetExitAccChart(ByVal DR As DataRow)
        Try
            For Each item In FlowLayoutPanel_Account.Controls
                If item.name <> "AccPn_" & DR("序號") Then
                    Continue For
                End If
                For Each subitem In item.Controls
                    If subitem.name <> "AccPnBottom_" & DR("序號") Then
                        Continue For
                    End If
                    For Each subsubItem In subitem.controls
                        If subsubItem.name <> "AccChart_" & DR("序號") Then
                            Continue For
                        End If
                        Dim cartesianChart As LiveCharts.WinForms.CartesianChart = subsubItem
                        AccOrderChart_Reset(cartesianChart, False)
                    Next
                Next
            Next
        Catch ex As Exception
            Log_Add("異常", "更新新物件_下單機關閉元件，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Unchecks every button of one device. AccOpen_ and AccExit_ sit one level deeper, inside
    ''' AccPnBottomTop_; AccStart_ and AccStop_ are direct children of the bottom panel. Unnamed
    ''' controls are skipped.
    ''' </summary>
    Public Sub SetCloseAccObject(ByVal DR As DataRow)
        Try
            For Each item In FlowLayoutPanel_Account.Controls
                If item.name <> "AccPn_" & DR("序號") Then
                    Continue For
                End If
                For Each subitem In item.Controls
                    Select Case subitem.Name
                        Case ""
                            Continue For
                        Case "AccPnBottom_" & DR("序號")
                            For Each subsubItem In subitem.controls
                                Select Case subsubItem.name
                                    Case ""
                                        Continue For
                                    Case "AccPnBottomTop_" & DR("序號")
                                        For Each btnItem In subsubItem.controls
                                            Select Case btnItem.name
                                                Case ""
                                                    Continue For
                                                Case "AccOpen_" & DR("序號")
                                                    Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = btnItem
                                                    Btn.Checked = False
                                                Case "AccExit_" & DR("序號")
                                                    Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = btnItem
                                                    Btn.Checked = False
                                            End Select
                                        Next
                                    Case "AccStart_" & DR("序號")
                                        Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = subsubItem
                                        Btn.Checked = False
                                    Case "AccStop_" & DR("序號")
                                        Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = subsubItem
                                        Btn.Checked = False
                                    Case "AccChart_" & DR("序號")
                                        Dim cartesianChart As LiveCharts.WinForms.CartesianChart = subsubItem
                                        ' The chart is reset only for a device marked 離開.
                                        ' Returning here ends the whole method, so bottom-panel
                                        ' controls after the chart in collection order are left as
                                        ' they are.
                                        If DR("離開") Then AccOrderChart_Reset(cartesianChart, DR("離開"))
                                        Return
                                    Case Else
                                        Continue For
                                End Select
                            Next
                        Case Else
                            Continue For
                    End Select
                Next
            Next
        Catch ex As Exception
            Log_Add("異常", "更新新物件_下單機關閉元件，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Reset sends 設備部位 through SendReturnMsg and stops. Add has an empty Case, so it falls through
    ''' to the licence check, and any other name returns.
    ''' </summary>
    Private Sub Btn_Add_Device_Click_1(sender As Object, e As EventArgs) Handles Btn_Add_Device.Click, Btn_Divece_Reset.Click
        Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = sender
        Select Case Btn.Name
            Case "Btn_Divece_Reset"
                SendReturnMsg("設備部位")
                Return
            Case "Btn_Add_Device"
            Case Else
                Return
        End Select
        ' The add dialog opens only while one more device fits the edition limit. Otherwise
        ' GetLicenceCount has already shown the limit notice.
        If Not GetLicenceCount() Then Return
        CTActionCenter2.SetActionCenter("設備新增", "", "")
    End Sub
    ''' <summary>
    ''' Builds a new device row with empty broker and account, zero balances, and 開關, 連線 and API連線
    ''' set to False. 離開 is set to True. The row is then added, its controls are created, its folder
    ''' is copied, and the table is written to DB/&lt;TextXML_Account&gt;.
    ''' </summary>
    Public Sub SetAddAccDevice(ByVal DeviceName As String)
        Try
            Dim DR As DataRow = dt_Account.NewRow
            DR("劵商") = ""
            DR("帳號") = ""
            DR("開關") = False
            DR("權益") = 0
            DR("盈虧") = 0
            DR("權益外") = 0
            DR("盈虧外") = 0
            DR("API連線") = False
            ' 序號 is the device name plus a 14-digit timestamp to the second, so adding the same
            ' device name twice within one second yields the same 序號.
            DR("序號") = DeviceName & Now.ToString("yyyyMMddHHmmss")
            ' The executable is expected at C:\Program Files\<序號>\<DeviceName>.exe, which is the
            ' folder SetCreateFile copies into.
            DR("位置") = "C:\Program Files\" & DR("序號") & "\" & DeviceName & ".exe"
            DR("PortID") = ""
            DR("連線") = False
            DR("離開") = True
            dt_Account.Rows.Add(DR)
            SetCreateAccObject(DR)
            ' SetCreateFile logs its own errors instead of raising them, so the row is kept and
            ' saved even when the folder copy fails.
            SetCreateFile(DR, DeviceName)
            Log_Add("系統", "新增一台下單設備，【" & DR("序號") & "】", True, False)
            dt_Account.WriteXml(Application.StartupPath + "/DB/" + TextXML_Account)
            If TabControl_Account.SelectedIndex = 0 Then TabControl_Account.SelectTab("帳戶監控")
        Catch ex As Exception
            Log_Add("異常", "Add下單設備程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Counts every row, connected or not. For example, 入門版 allows 2; with 2 rows, 3 &lt;= 2 is
    ''' False, and the limit notice shows 入門版上限 : 2台.
    ''' </summary>
    Public Function GetLicenceCount() As Boolean
        Dim qty As Short = GetSoftwareLimitQty()
        Dim result As Boolean = dt_Account.Select().Count + 1 <= qty
        If Not result Then
            CTActionCenter2.SetActionCenter("設備上限", "", My.Settings.Software_Ver & "上限 : " & qty & "台")
        End If
        Return result
    End Function

    ''' <summary>
    ''' Counts only rows whose 連線 is 'True', so a device can be opened while connected devices plus
    ''' one stay within the limit. For example, 進階版 with 5 connected gives 6 &lt;= 6, which is True.
    ''' </summary>
    Public Function GetLicenceCountByOpen() As Boolean
        Dim qty As Short = GetSoftwareLimitQty()
        Dim result As Boolean = dt_Account.Select("連線='True'").Count + 1 <= qty
        If Not result Then
            CTActionCenter2.SetActionCenter("設備上限", "", My.Settings.Software_Ver & "上限 : " & qty & "台")
        End If
        Return result
    End Function

    ''' <summary>
    ''' Maps the edition name to a device limit. Any edition name not listed gets 2.
    ''' </summary>
    Public Function GetSoftwareLimitQty() As Short
        Select Case My.Settings.Software_Ver
            Case "體驗版"
                Return 1
            Case "入門版"
                Return 2
            Case "進階版"
                Return 6
            Case "專業版"
                Return 999
            Case Else
                Return 2
        End Select
    End Function

    Public Sub SetCreateFile(ByVal DR As DataRow, ByVal DeviceName As String)
        Try
            ' Only CT策略交易平台 copies the Device template; every other name copies Device_Crypto.
            DeviceName = If(DeviceName = "CT策略交易平台", "Device", "Device_Crypto")
            ' CopyDirectory is called without the overwrite flag. It copies the template folder
            ' next to the application into the device's own Program Files folder.
            My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\" + DeviceName, "C:\Program Files\" & DR("序號"))
        Catch ex As Exception
            Log_Add("異常", "建立設備資料夾程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Deletion asks for confirmation through the 設備刪除 action center only after CheckDeviceDel
    ''' passes. This handler does not remove anything itself.
    ''' </summary>
    Public Sub SetClick_Del(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim Btn As Guna.UI2.WinForms.Guna2Button = sender
            Dim DR As DataRow = dt_Account.Rows.Find(Btn.Name.Split("_")(1))
            If DR Is Nothing Then Return
            If Not CheckDeviceDel(DR) Then Return
            CTActionCenter2.SetActionCenter("設備刪除", DR)
        Catch ex As Exception
            Log_Add("異常", "開啟下單機程序，" & ex.Message, True, True)
        End Try
    End Sub
    Public Sub SetDevice_Del(ByVal DR As DataRow)
        Try
            ' The ID is read before DR.Delete, because fields of a deleted row can no longer be
            ' read.
            Dim AccID As String = DR("序號")
            ' Order matters: the folder and the device's controls are removed while DR is still
            ' readable, then the row is deleted and the table is saved.
            SetDelFile(DR)
            SetDelAccDevice(DR)
            SetDelAccDeviceButton(DR)
            DR.Delete()
            Log_Add("系統", "刪除一台下單設備，【" & AccID & "】", True, False)
            ' WriteXml does not write rows in the Deleted state, so the saved file no longer holds
            ' this device.
            dt_Account.WriteXml(Application.StartupPath + "/DB/" + TextXML_Account)

            ' Rows.Count still includes rows that Delete only marked as Deleted, so the blank tab
            ' appears only when none remain in the collection.
            If dt_Account.Rows.Count = 0 Then TabControl_Account.SelectTab("帳戶空白")
        Catch ex As Exception
            Log_Add("異常", "設備刪除程序，" & ex.Message, True, True)
        End Try
    End Sub
    Public Sub SetDelFile(ByVal DR As DataRow)
        Try
            ' A missing folder is skipped rather than treated as an error. With this system's separator
            ' the path names the copy on Mono too (MONO_IOMAP maps the copy, not DirectoryExists).
            Dim Folder As String = ("C:\Program Files\" & DR("序號")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            If My.Computer.FileSystem.DirectoryExists(Folder) Then
                My.Computer.FileSystem.DeleteDirectory(Folder, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
        Catch ex As Exception
            Log_Add("異常", "移除設備資料夾程序，" & ex.Message, True, True)
        End Try
    End Sub

    Public Sub SetClick_Open(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The connected-device limit is checked before the row lookup, so a click over the
            ' limit shows the notice even for an unknown button.
            If Not GetLicenceCountByOpen() Then Return
            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = sender
            Dim DR As DataRow = dt_Account.Rows.Find(Btn.Name.Split("_")(1))
            If DR Is Nothing Then Return
            ' When SetProcessStart returns False (the device is already 連線中, or the launch
            ' failed), the running device is asked through its PortID to show itself.
            If Not SetProcessStart(DR) Then SendReturnMsg(DR("PortID"), "顯示下單機")
        Catch ex As Exception
            Log_Add("異常", "開啟下單機程序，" & ex.Message, True, True)
        End Try

    End Sub
    ''' <summary>
    ''' The device's state is stored as a named string keyed by its 位置 path. Only 連線中 blocks a
    ''' launch; any other value, including 開啟中 left by an earlier click, starts the process again.
    ''' </summary>
    Public Function SetProcessStart(ByVal DR As DataRow) As Boolean
        Dim Result As Boolean = False
        Try
            Dim Value As String = GV_GetNamedString(DR("位置"), "")
            If Value = "連線中" Then
                Result = False
                Return Result
            End If

            ' The state is marked 開啟中 before launching. If Process.Start throws, it stays 開啟中 and
            ' the method returns False.
            GV_SetNamedString(DR("位置"), "開啟中")
            ' 位置 as a full path with this system's separator: the same on Windows, and on Mono the
            ' copy under the working directory (Mono's Process.Start would take C: for a drive).
            System.Diagnostics.Process.Start(IO.Path.GetFullPath(CStr(DR("位置")).Replace("\"c, IO.Path.DirectorySeparatorChar)))
            Result = True
        Catch ex As Exception
            Log_Add("異常", "開啟下單設備程序，" & ex.Message, True, True)
        End Try
        Return Result
    End Function

    ''' <summary>
    ''' Sends the show request only for a row found from the button name that passes
    ''' CheckDeviceExit. Exceptions are logged.
    ''' </summary>
    Public Sub SetClick_Show(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim Btn As Guna.UI2.WinForms.Guna2GradientButton = sender
            Dim DR As DataRow = dt_Account.Rows.Find(Btn.Name.Split("_")(1))
            If DR Is Nothing Then Return
            If Not CheckDeviceExit(DR) Then Return
            SendReturnMsg(DR("PortID"), "顯示下單機")
        Catch ex As Exception
            Log_Add("異常", "顯示下單機程序，" & ex.Message, True, True)
        End Try
    End Sub
End Class
