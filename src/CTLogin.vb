Imports System.Net.Http
Imports Telegram.Bot

''' <summary>
''' 登入 : 帳號密碼送至授權伺服器 (My.Settings.Licence_Url)，核准後取得版本與使用期限並開啟主畫面。
''' 客服回報 : 傳送失敗與問題回報送至客服 Telegram (My.Settings.Telegram_*)。
''' </summary>
Public Class CTLogin
    ''' <summary>
    ''' Account of the last approved login, prefixed to every support message.
    ''' </summary>
    Dim LoginAccount As String = ""
    ''' <summary>
    ''' Becomes True after the first approved login, so SetAccObjetINI runs only once per process
    ''' even if the user logs in again.
    ''' </summary>
    Dim AccINIStatus As Boolean = False

    Private Sub CTLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' BeginInvoke delays hiding the main window until the Shown handler has returned.
        BeginInvoke(Sub() WelviTix.Hide())                          ' 登入前隱藏主畫面 (主畫面載入完成後)
    End Sub

    ''' <summary>授權伺服器回覆 "OK|版本|到期日" 才登入，其餘回覆皆為登入失敗</summary>
    Private Async Sub Btn_Login_Click(sender As Object, e As EventArgs) Handles Btn_Login.Click
        ' Disabled during the request to block repeat clicks; it is re-enabled after the Try on
        ' every path.
        Btn_Login.Enabled = False
        Lab_LoginMsg.Text = "登入中..."
        Try
            ' A 10-second timeout throws, and the Catch shows it as a failed login with the
            ' exception message.
            Using http As New HttpClient With {.Timeout = TimeSpan.FromSeconds(10)}
                Dim Fields As New Dictionary(Of String, String) From {{"account", TB_Account.Text}, {"password", TB_Password.Text}}
                Dim Res As HttpResponseMessage = Await http.PostAsync(My.Settings.Licence_Url, New FormUrlEncodedContent(Fields))
                ' A reply of the form OK|<ver>|<date> splits into 3 parts; any extra "|" changes
                ' the count and fails the check.
                Dim Reply() As String = (Await Res.Content.ReadAsStringAsync()).Trim().Split("|"c)
                ' AndAlso stops at the first false condition, so a failed status code is rejected
                ' before the reply parts are read.
                If Res.IsSuccessStatusCode AndAlso Reply.Length = 3 AndAlso Reply(0) = "OK" AndAlso IsDate(Reply(2)) Then
                    SetLoginOK(Reply(1), Reply(2))
                Else
                    Lab_LoginMsg.Text = "登入失敗"
                End If
            End Using
        Catch ex As Exception
            Lab_LoginMsg.Text = "登入失敗，" & ex.Message
        End Try
        Btn_Login.Enabled = True
    End Sub

    ''' <summary>
    ''' 登入核准 (只在授權伺服器核准後呼叫) : 寫入版本與使用期限，開啟主畫面，回復下單設備 (只執行一次)。
    ''' </summary>
    Public Sub SetLoginOK(Ver As String, StopDay As String)
        My.Settings.Software_Ver = Ver
        CTLogout.Lab_StopDay.Text = StopDay
        LoginAccount = TB_Account.Text
        ' The password is cleared only after approval; on failure it stays for another attempt.
        TB_Password.Text = ""
        Lab_LoginMsg.Text = ""
        Hide()
        With WelviTix
            .Opacity = 1
            .Show()
            .Log_Add("系統", "登入成功【" & Ver & "，使用期限 : " & StopDay & "】", False, False)
            If Not AccINIStatus Then .SetAccObjetINI()              ' 重啟程式回復
            .SetShowDueday()                                        ' 到期顯示
        End With
        AccINIStatus = True
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        ' The close button here closes the main window rather than only this form.
        WelviTix.Close()
    End Sub

    ''' <summary>客服 Telegram Bot (API 位址 My.Settings.Telegram_ApiUrl)</summary>
    Public Function GetTelegramBot() As Telegram.Bot.TelegramBotClient
        ' A new client is built on each call from the current settings.
        Return New Telegram.Bot.TelegramBotClient(New Telegram.Bot.TelegramBotClientOptions(My.Settings.Telegram_Token, My.Settings.Telegram_ApiUrl))
    End Function

    ''' <summary>訊號傳送失敗回報客服</summary>
    Public Sub SetErrorReturn(Msg As String)
        SendSupport("【傳送異常】" & Msg)
    End Sub

    ''' <summary>問題回報</summary>
    Public Sub SetProblemUpload(Msg As String)
        SendSupport("【問題回報】" & Msg)
    End Sub

    ''' <summary>
    ''' 背景傳送至客服，不等待回覆。失敗只記錄日誌 (不通知、不回報，避免 SetErrorReturn 迴圈)。
    ''' </summary>
    Private Async Sub SendSupport(Msg As String)
        ' The main form is captured so the Catch can post the log to its UI thread through
        ' BeginInvoke.
        Dim Main As WelviTix = WelviTix
        Try
            ' As an Async Sub, callers return immediately; every send error is handled in this
            ' method only.
            Await GetTelegramBot().SendMessage(My.Settings.Telegram_ChatId, "帳號 : " & LoginAccount & vbLf & Msg)
        Catch ex As Exception
            Main.BeginInvoke(Sub() Main.Log_Add("異常", "客服回報傳送失敗，" & ex.Message, False, False))
        End Try
    End Sub
End Class
