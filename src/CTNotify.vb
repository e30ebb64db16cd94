Imports System.IO
Imports System.Net
Imports Telegram.Bot

Public Class CTNotify
    Dim dt_Notify As DataTable
    ''' <summary>
    ''' File name under DB/, with no extension, used for loading, reloading after a restore, and
    ''' saving the account table.
    ''' </summary>
    Dim TextXML_Notify As String = "UserNotify"

    ''' <summary> 建立推播帳號資料表 (名稱, Token)，有存檔則讀取 DB/UserNotify </summary>
    Public Sub SetNotifyTable()
        Try
            dt_Notify = New DataTable("Notify")
            With dt_Notify
                .Columns.Add("名稱", System.Type.GetType("System.String"))
                .Columns.Add("Token", System.Type.GetType("System.String"))
            End With
            ' With no saved file, the grid starts with just the two empty columns.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Notify) Then
                dt_Notify.ReadXml(Application.StartupPath & "/DB/" & TextXML_Notify)
            End If
            ' AcceptChanges marks the loaded rows unchanged, so the Cancel path's RejectChanges
            ' rolls back only grid edits made after this point.
            dt_Notify.AcceptChanges()
            DataGridView_Notify.DataSource = dt_Notify
        Catch ex As Exception
            WelviTix.Log_Add("異常", "初始化推播元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary> 簡訊設定：回傳給用戶端的推播帳號資料表 </summary>
    Public Function GetNotifyTable() As DataTable
        ' Returns the same table the grid edits, so rows not yet saved with OK are included.
        Return dt_Notify
    End Function

    ''' <summary> 還原備份後重新讀取推播帳號 </summary>
    Public Sub SetReBackup()
        ' Clearing and reloading keeps the same DataTable object, so the grid binding and any
        ' holder of GetNotifyTable's result see the restored rows.
        dt_Notify.Clear()
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Notify) Then
            dt_Notify.ReadXml(Application.StartupPath & "/DB/" & TextXML_Notify)
        End If
        dt_Notify.AcceptChanges()
    End Sub

    ''' <summary> 訂閱端 NotifyList (Token, 訊息)：每筆以 LINE Notify 推播，訊息前加訂閱人員姓名 </summary>
    Public Sub SendLineNotifications(dt As DataTable, SubName As String)
        ' Each row is posted inside its own Try. A failing token is logged as 異常 and the remaining
        ' rows are still sent.
        For Each R As DataRow In dt.Rows
            Try
                Using wc As New WebClient()
                    wc.Encoding = System.Text.Encoding.UTF8
                    wc.Headers.Add("Authorization", "Bearer " & R("Token"))
                    ' The message field is the subscriber's name in 【】 followed by the row's 訊息.
                    ' For example, SubName A and 訊息 hi give 【A】hi.
                    wc.UploadValues(My.Settings.LineNotify_Url, New Specialized.NameValueCollection From {{"message", "【" & SubName & "】" & R("訊息")}})
                End Using
            Catch ex As Exception
                WelviTix.Log_Add("異常", "LINE推播 - " & SubName & "，" & ex.Message, True, False)
            End Try
        Next
    End Sub

    Private Async Sub Timer_CT_TG_Tick(sender As Object, e As EventArgs) Handles Timer_CT_TG.Tick
        ' The timer is stopped before the await, so one Tick gives one upload. Async Sub is needed
        ' because a Tick handler cannot return a Task.
        Timer_CT_TG.Stop()
        Await SetLogUpload()
    End Sub

    ''' <summary> 日誌上傳：將日誌頁所選日期的 Log/yyyyMMdd 以文件傳送到客服群組 </summary>
    Public Async Function SetLogUpload() As Task
        ' The file name is the picker's date as yyyyMMdd, so any day's log can be sent, not only
        ' today's.
        Dim sDate As String = WelviTix.DateTimePicker_Log.Value.ToString("yyyyMMdd")
        Try
            WelviTix.Log_Save()                 ' 先存下今日尚未寫入的日誌
            ' The file is opened read-only and closed once SendDocument has completed. If no log
            ' exists for that date, the open throws and the failure is logged as 異常 with the date.
            Using fs As New FileStream(Application.StartupPath & "/Log/" & sDate, FileMode.Open, FileAccess.Read)
                Await CTLogin.GetTelegramBot().SendDocument(My.Settings.Telegram_ChatId, Types.InputFile.FromStream(fs, sDate & ".xml"))
            End Using
            WelviTix.Log_Add("系統", "日誌上傳完成 - " & sDate, False, False)
        Catch ex As Exception
            WelviTix.Log_Add("異常", "日誌上傳 - " & sDate & "，" & ex.Message, True, False)
        End Try
    End Function

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click, Btn_Cancel.Click
        ' EndEdit commits a cell still being edited, so OK writes it and Cancel can reject it.
        DataGridView_Notify.EndEdit()
        Try
            If sender Is Btn_OK Then
                ' The file is written before AcceptChanges, so if WriteXml throws, the edits stay
                ' pending and a later Cancel can still undo them.
                dt_Notify.WriteXml(Application.StartupPath & "/DB/" & TextXML_Notify)
                dt_Notify.AcceptChanges()
                WelviTix.Log_Add("系統", "推播帳號設定儲存", False, False)
            Else
                dt_Notify.RejectChanges()
            End If
        Catch ex As Exception
            WelviTix.Log_Add("異常", "推播帳號設定，" & ex.Message, True, False)
        End Try
        ' Both buttons hide the dialog and the backdrop, even when saving failed.
        CTOpacityScreen.Hide()
        Hide()
    End Sub
End Class
