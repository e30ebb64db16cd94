''' <summary>
''' Keeps hourly copies of the DB folder and restores one on request. SaveAutoBackup copies every
''' file in DB into a Backup subfolder named by the current hour, then deletes all but the newest
''' BackupMax folders. SetBackupList rebuilds the grid from those folder names, newest first.
''' Btn_ReBackup copies a chosen folder back over DB, then asks WelviTix to reload. Names in
''' yyyyMMddHH form sort as text in time order, and both the pruning and the list depend on that; a
''' second SaveAutoBackup in the same hour overwrites that hour's folder instead of adding a new
''' one.
''' </summary>
Public Class CTBackup
    Dim BackupPath As String = Application.StartupPath & "/Backup/"
    Const BackupMax As Integer = 48                 ' 保留最近48份 (每小時一份)

    ''' <summary> 自動備份：每小時將 DB 內所有檔案複製到 Backup/yyyyMMddHH/，只保留最近 BackupMax 份 </summary>
    Public Sub SaveAutoBackup()
        Try
            SetCopyFiles(Application.StartupPath & "/DB/", BackupPath & Now.ToString("yyyyMMddHH") & "/")
            Dim Dirs() As String = IO.Directory.GetDirectories(BackupPath).OrderByDescending(Function(d) d).ToArray
            ' With 50 folders sorted newest first, indexes 48 and 49 (the two oldest) are deleted.
            For i As Integer = BackupMax To Dirs.Length - 1
                IO.Directory.Delete(Dirs(i), True)
            Next
        Catch ex As Exception
            WelviTix.Log_Add("異常", "自動備份，" & ex.Message, True, False)
        End Try
    End Sub

    Sub SetCopyFiles(SourcePath As String, TargetPath As String)
        IO.Directory.CreateDirectory(TargetPath)
        For Each sFile As String In IO.Directory.GetFiles(SourcePath)
            ' True overwrites existing files; only top-level files are copied, not subfolders.
            IO.File.Copy(sFile, TargetPath & IO.Path.GetFileName(sFile), True)
        Next
    End Sub

    ''' <summary> 備份清單 (新到舊) </summary>
    Public Sub SetBackupList()
        Try
            Dim dt_Backup As New DataTable("Backup")
            With dt_Backup
                .Columns.Add("日期", System.Type.GetType("System.String"))
                .Columns.Add("時間", System.Type.GetType("System.String"))
                .Columns.Add("資料夾", System.Type.GetType("System.String"))
            End With
            ' Creating the folder first lets GetDirectories run on a fresh install.
            IO.Directory.CreateDirectory(BackupPath)
            For Each sDir As String In IO.Directory.GetDirectories(BackupPath).OrderByDescending(Function(d) d)
                Dim sName As String = IO.Path.GetFileName(sDir)
                ' A folder name not in yyyyMMddHH form throws here; the Catch logs it and the grid
                ' keeps its previous source, since DataSource is set after the loop.
                Dim dTime As Date = Date.ParseExact(sName, "yyyyMMddHH", Nothing)
                dt_Backup.Rows.Add(dTime.ToString("yyyy/MM/dd"), dTime.ToString("HH:00"), sName)
            Next
            DataGridView_Backup.DataSource = dt_Backup
        Catch ex As Exception
            WelviTix.Log_Add("異常", "備份清單，" & ex.Message, True, False)
        End Try
    End Sub

    ''' <summary> 還原所選備份到 DB，重新讀取資料表，再詢問是否關閉系統 (還原備份 確定 → 備份模式關閉，不覆寫 DB) </summary>
    Private Sub Btn_ReBackup_Click(sender As Object, e As EventArgs) Handles Btn_ReBackup.Click
        If DataGridView_Backup.CurrentRow Is Nothing Then Exit Sub
        Dim sName As String = CType(DataGridView_Backup.CurrentRow.DataBoundItem, DataRowView)("資料夾")
        Try
            SetCopyFiles(BackupPath & sName & "/", Application.StartupPath & "/DB/")
            WelviTix.SetReBackup()
            WelviTix.Log_Add("系統", "還原備份 - " & sName, False, False)
        Catch ex As Exception
            WelviTix.Log_Add("異常", "還原備份 - " & sName & "，" & ex.Message, True, False)
            ' On failure the window stays open and no prompt follows.
            Exit Sub
        End Try
        Hide()
        ' The prompt appears only after the copy and reload succeeded.
        CTActionCenter2.SetActionCenter("還原備份", "", "")
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        CTOpacityScreen.Hide()
        Hide()
    End Sub
End Class
