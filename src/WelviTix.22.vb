' Keeps the form's local XML data and housekeeping in step, with files under the startup folder's
' DB directory as the store. It reloads five in-memory tables from their XML files and keeps a
' one-row-per-key update-status table on disk. It launches the updater and checks the usage expiry
' date shown by CTLogout. For option copy trading, it scans files starting with "TX" that each
' hold "symbol,qty", merges them into dt_ListOP, and drops symbols missing from the scan.
' SetCreateUpdateTable must run before SetUpdateStatus, and SetCreatOPDataTable before
' Search_Files_OP, because both later steps use the tables those methods build.
Imports System.Threading
Imports System.Data.SqlClient
Imports SuperSocket.ClientEngine
Imports System.IO
Imports HZH_Controls.Forms
Imports SuperSocket.WebSocket
Imports System.Management
Imports System.Data.OleDb
Partial Public Class WelviTix
    Inherits Form
    ''' <summary>
    ''' Built by SetCreateUpdateTable; the primary key on UpdateKey allows at most one row per key,
    ''' which Rows.Find then looks up.
    ''' </summary>
    Dim dt_UpdateStatus As DataTable
    Dim TextXML_UpdateStatus As String
    Dim UpdateKey As String
    ''' <summary>
    ''' Hour of the day (0–23) at which SetAutoBackup last ran, compared against the current hour
    ''' through implicit string-to-number conversion.
    ''' </summary>
    Dim CheckHour As Short

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Btn_Versino_New As Guna.UI2.WinForms.Guna2Button

    ''' <summary>
    ''' Calls CTNotify.SetReBackup first, then reloads each table from its file; a table is cleared
    ''' only when its file exists, so a missing file leaves that table's current rows untouched.
    ''' </summary>
    Sub SetReBackup()
        CTNotify.SetReBackup()
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML) Then
            _dataTable.Clear()
            _dataTable.ReadXml(Application.StartupPath & "/DB/" & TextXML)
        End If
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Group) Then
            dt_Group.Clear()
            dt_Group.ReadXml(Application.StartupPath & "/DB/" & TextXML_Group)
        End If
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Monitor) Then
            dt_Monitor.Clear()
            dt_Monitor.ReadXml(Application.StartupPath & "/DB/" & TextXML_Monitor)
        End If
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Profit) Then
            dt_Profit.Clear()
            dt_Profit.ReadXml(Application.StartupPath & "/DB/" & TextXML_Profit)
        End If
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Account) Then
            dt_Account.Clear()
            dt_Account.ReadXml(Application.StartupPath & "/DB/" & TextXML_Account)
        End If
    End Sub
    ''' <summary>
    ''' Errors such as an unreadable XML file are logged here instead of being thrown, which leaves
    ''' dt_UpdateStatus holding whatever it had reached.
    ''' </summary>
    Sub SetCreateUpdateTable()
        Try
            dt_UpdateStatus = New DataTable("UpdateStatus")
            With dt_UpdateStatus
                .Columns.Add("更新狀態", Type.GetType("System.String"))
                .Columns.Add("UpdateKey", Type.GetType("System.String"))
                .PrimaryKey = {.Columns("UpdateKey")}
            End With
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_UpdateStatus) Then
                dt_UpdateStatus.ReadXml(Application.StartupPath & "/DB/" & TextXML_UpdateStatus)
            End If
            ' Seeds a row only when the current UpdateKey is absent, so UpdateTable_INI never adds
            ' a duplicate key and never raises a constraint error.
            If dt_UpdateStatus.Rows.Find(UpdateKey) Is Nothing Then
                UpdateTable_INI()
            End If
        Catch ex As Exception
            Log_Add("異常", "初始化異常下單元件，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the whole table back to disk right after adding the row, so the seeded key survives a
    ''' restart even if no status is ever stamped.
    ''' </summary>
    Sub UpdateTable_INI()
        Dim R As DataRow = dt_UpdateStatus.NewRow
        R("更新狀態") = ""
        R("UpdateKey") = UpdateKey
        dt_UpdateStatus.Rows.Add(R)
        dt_UpdateStatus.WriteXml(Application.StartupPath & "/DB/" & TextXML_UpdateStatus)
    End Sub
    ''' <summary>
    ''' When no row matches UpdateKey, nothing is written; AcceptChanges marks the row unchanged
    ''' before the table is saved.
    ''' </summary>
    Sub SetUpdateStatus(UpdateStr As String) '軟體本身做更新戳印
        Try
            Dim dr As DataRow = dt_UpdateStatus.Rows.Find(UpdateKey)
            If dr Is Nothing Then
                Exit Sub
            End If
            dr("更新狀態") = UpdateStr : dr.EndEdit() : dr.AcceptChanges()
            dt_UpdateStatus.WriteXml(Application.StartupPath & "/DB/" & TextXML_UpdateStatus)
        Catch ex As Exception
            Log_Add("異常", "版本更新狀態戳記，" & ex.Message, True, True)
        End Try
    End Sub
    Private Sub Btn_OnlineUpdate_Click_1(sender As Object, e As EventArgs) Handles Btn_OnlineUpdate.Click
        CTActionCenter2.SetActionCenter("軟體更新", "", "")
    End Sub
    ''' <summary>
    ''' Steps run in order: set the named flag, stamp "執行更新" on disk, log the new version text, and
    ''' move the current exe into Backup. Only then does the updater start. If the move throws, the
    ''' flag and stamp are already set but the updater is never launched.
    ''' </summary>
    Sub UpdatetOnline()
        Try
            GV_SetNamedString(UpdateKey, "ON")
            SetUpdateStatus("執行更新")
            Log_Add("系統", "執行線上軟體更新，更新版號 : " & Btn_Versino_New.Text, True, False)
            Dim StrExist As String = Dir & "OblaVik.exe"
            Dim StrNew As String = Dir & "Backup\OblaVik.exe"
            MoveFile(StrExist, StrNew)
            ' The form is hidden before the updater starts and closed after it has been launched; the
            ' path takes this system's separator (Mono would take the folder before Dir's "\" for its own).
            Me.Hide() : Process.Start((Dir & "WelviTixBrokerUpdate.exe").Replace("\"c, IO.Path.DirectorySeparatorChar)) : Me.Close()
        Catch ex As Exception
            Log_Add("異常", "版本更新程序，" & ex.Message, True, True)
        End Try
    End Sub
    Sub GetDueday()
        ' Lab_StopDay.Text is converted to a Date implicitly, so text that does not parse throws
        ' here, and this method has no handler for it.
        Dim CDate1 As Date = CTLogout.Lab_StopDay.Text
        If Now.ToString("MM/dd") > CDate1 Then
            ' When expired, CTLogout is stopped and the expiry prompt is shown before the method
            ' returns.
            CTLogout.SetStart(False, "")
            Log_Add("異常", "使用權限已過期，請至官網選購續延方案", True, True) : CTActionCenter2.SetActionCenter("權限過期", "", "")
            Exit Sub
        End If
    End Sub
#Region "到期顯示"
    Sub SetShowDueday()
        Try
            ' Formatting and reparsing drops the time of day, so DateDiff counts whole calendar
            ' days. For example, a stop day three days ahead gives 3 and shows the button, while 8
            ' or more hides it.
            Dim thisDate As Date = Format(DateTime.Now, "yyyy/MM/dd")
            Dim setThisDate As Date = CTLogout.Lab_StopDay.Text
            Dim OutPutDay As Integer = Int(DateDiff(DateInterval.Day, thisDate, setThisDate, vbSunday))
            If OutPutDay > 7 Then
                Btn_ShowDueday.Visible = False : Exit Sub
            End If
            Dim GetText As String = "使用權限即將到期，剩餘天數 : " & OutPutDay
            ' The message is logged only when the day count changes, so repeated calls on the same
            ' day log once.
            If Not Btn_ShowDueday.Text = GetText Then
                Log_Add("系統", GetText, True, False)
            End If
            Btn_ShowDueday.Text = GetText
            Btn_ShowDueday.Visible = True
        Catch

        End Try
    End Sub
#End Region
#Region "選擇權複製交易更新單_20240302"
    ''' <summary>
    ''' 更新狀態 marks rows seen in the current scan, and the primary key on 商品代碼 lets SetUpdatOPlist
    ''' find a symbol's row.
    ''' </summary>
    Sub SetCreatOPDataTable()
        Try
            dt_ListOP = New DataTable("ST_List_OP")
            With dt_ListOP
                .Columns.Add("商品代碼", Type.GetType("System.String"))
                .Columns.Add("成交價格", Type.GetType("System.Decimal"))
                .Columns.Add("訊號口數", Type.GetType("System.Decimal"))
                .Columns.Add("更新狀態", Type.GetType("System.Boolean"))
                .PrimaryKey = {.Columns("商品代碼")}
            End With
        Catch ex As Exception
            Log_Add("異常", "初始化建立選擇權DataTable元件，" & ex.Message, True, True)
        End Try
    End Sub
    Sub Search_Files_OP(folderPath As String) '選擇權更新資料
        Try
            If Not My.Settings.Setup_OptionCopyTrading_Switch Then
                Exit Sub
            End If
            Dim Filter As String = "TX"
            Dim NowCreateCount As Short = 0
            If Not Directory.Exists(folderPath) Then
                Exit Sub
            End If
            ' Subfolders are searched as well; each file adds 1 when it created or changed a row,
            ' otherwise 0.
            Dim files As String() = Directory.GetFiles(folderPath, $"{Filter}*", SearchOption.AllDirectories)
            For Each filePath As String In files
                NowCreateCount += ReadProcessFile(filePath)
            Next
            ' Cleanup runs after every scan, but the group signal is sent only for additions or
            ' quantity changes; rows removed on their own do not trigger it.
            SetDelNothingOPSymb()
            If NowCreateCount > 0 Then
                ReturnGroupSignal_OPCopytrading()
            End If
        Catch ex As Exception
            Log_Add("異常", $"遍歷選擇權文件發生錯誤：{ex.Message}", False, False)
        End Try
    End Sub
    Sub SetDelNothingOPSymb() '刪除未更新的選項滿足條件
        ' Concatenating False builds the filter "更新狀態='False'", selecting every symbol that no
        ' file confirmed during this scan.
        Dim i() As DataRow = dt_ListOP.Select("更新狀態='" & False & "'") : '刪除更新狀態不為true的項目
        For Each dr In i
            dr.Delete()
        Next
        ' All flags are reset to False, so the next scan starts with every symbol unconfirmed.
        For Each DR As DataRow In dt_ListOP.Rows
            DR("更新狀態") = False
        Next
    End Sub
    Function ReadProcessFile(filePath As String) As Short '處理解析文件內容 function <返回口數更新狀態>
        Dim NowCreateCount As Short = 0
        Try
            Dim fileContent As String = My.Computer.FileSystem.ReadAllText(filePath) '讀取XX1.txt文件內容 String型別字串
            Dim parts As String() = fileContent.Split(",")
            ' Only content with exactly one comma is parsed. "TXO1,2" splits into two parts, while
            ' "A,B,C" is skipped and the file counts 0.
            If parts.Count() = 2 Then
                NowCreateCount = SetUpdatOPlist(fileContent) '(自動解析逗點，具有商品代號，信號口數)
            End If
        Catch ex As Exception
            Log_Add("異常", $"處理選擇權文件發生錯誤：{ex.Message}", False, False)
        End Try
        Return NowCreateCount
    End Function
    Function SetUpdatOPlist(Str As String) As Short '更新選項清單內容
        ' Qty stays a string here and is converted when stored in the Decimal column.
        Dim tempsymb As String = Str.Split(",")(0)
        Dim Qty As String = Str.Split(",")(1)
        Dim tempNowUpdate As Short = 0
        Dim OP_rowU As DataRow = dt_ListOP.Rows.Find(tempsymb)
        If OP_rowU Is Nothing Then
            OP_rowU = dt_ListOP.NewRow()
            OP_rowU("商品代碼") = tempsymb
            OP_rowU("訊號口數") = Qty
            dt_ListOP.Rows.Add(OP_rowU)
            ' A new symbol counts as an update even though the quantity check below then finds the
            ' values equal.
            tempNowUpdate = 1
        End If
        ' The flag is set whether or not anything changed, so a confirmed symbol survives
        ' SetDelNothingOPSymb.
        OP_rowU("更新狀態") = True
        ' With a stored 2 and a file saying 3, the row is updated and 1 is returned; with a file
        ' saying 2, it returns 0.
        If Not OP_rowU("訊號口數") = Qty Then '口數不一樣
            OP_rowU("訊號口數") = Qty '更新口數
            tempNowUpdate = 1
        End If
        Return tempNowUpdate
    End Function
    Sub SetDelOPNoQtyItem() '刪除數量為0的選項滿足條件
        ' The filter compares the Decimal quantity column with '0', selecting rows whose signal
        ' quantity is zero.
        Dim i() As DataRow = dt_ListOP.Select("訊號口數='0'")
        For Each dr In i
            dr.Delete()
        Next
    End Sub
#End Region
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Shell("explorer https://contact.example/line")
    End Sub
#Region "自動備份"
    Sub SetAutoBackup()
        ' Backs up at most once per clock hour: calls at 10:05 and 10:50 produce one backup, and
        ' the next comes at the first call during 11.
        If CheckHour = Now.ToString("HH") Then Exit Sub
        CheckHour = Now.ToString("HH")
        CTBackup.SaveAutoBackup()
        SetSaveXml()
    End Sub
    Sub SetImBackup()
        ' Resume Next lets the group table still be written if writing the main table fails.
        On Error Resume Next
        _dataTable.WriteXml(Application.StartupPath & "/DB/" & Me.TextXML)
        dt_Group.WriteXml(Application.StartupPath & "/DB/" & Me.TextXML_Group)
    End Sub
#End Region
    Sub SetOpacityScreen()
        ' Places the overlay exactly over the form's current bounds before showing it.
        With CTOpacityScreen
            .Width = Me.Width
            .Height = Me.Height
            .Top = Me.Top
            .Left = Me.Left
            .Show()
        End With
    End Sub
    Sub SetBringToFront()
        Me.BringToFront()
    End Sub
    ''' <summary>
    ''' Records the message and stack trace; the application exits only when writing that log itself
    ''' throws.
    ''' </summary>
    Private Sub Application_ThreadeException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Try
            Dim ex As Exception = e.Exception
            WriteLog(ex.Message & vbLf & vbLf & "ThreadeExcep Stack Trace:" & vbLf & ex.StackTrace)
        Catch ex As Exception
            Try
            Finally
                Application.Exit()
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Same handling as the thread-exception handler, for exceptions that reach the application
    ''' domain.
    ''' </summary>
    Private Sub CurrentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Try
            Dim ex As Exception = CType(e.ExceptionObject, Exception)
            WriteLog(ex.Message & vbLf & vbLf & "Unhandled Stack Trace:" & vbLf & ex.StackTrace)
        Catch ex As Exception
            Try
            Finally
                Application.Exit()
            End Try
        End Try
    End Sub
    Private Sub WriteLog(ByVal str As String)
        Try
            ' The relative "ErrLog" folder resolves against the current working directory, not
            ' StartupPath as the DB files do.
            If Not Directory.Exists("ErrLog") Then
                Directory.CreateDirectory("ErrLog")
            End If
            ' One file per day, opened for appending, so all errors from the same date collect in
            ' a single file.
            Dim fileName As String = System.DateTime.Now.ToString("yyyy-MM-dd") & "ErrLog.txt"
            Using wr As StreamWriter = New StreamWriter("ErrLog\" & fileName, True)
                wr.WriteLine("***********************************************************************")
                wr.WriteLine(DateTime.Now.ToString("HH:mm:ss"))
                wr.WriteLine(str)
                wr.WriteLine("---------------------------------------------------------")
                wr.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Lab_Title_Click(sender As Object, e As EventArgs) Handles Lab_Title.Click

    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Releases designer components only on an explicit dispose, and the base class always
            ' runs through the Finally block.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
