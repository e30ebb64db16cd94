' Pushes data from this form to connected WebSocket clients and handles a few window buttons.
' Every send walks all sessions of the SuperSocket server behind WsClient and writes only to
' sessions that are connected, handshaked and not closing. Targeted sends match one remote port
' and stop at the first match. Broadcasts also require a dt_Client row with that PortID and 連線狀態
' 'True', or for CRM a dt_CRMConnect row with that Port. A broadcast failure blanks the client's
' PortID through Thesendingattempttimedout and arms Timer_ReturnGroupSignal to resend.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Private Port As Object

    ''' <summary>
    ''' Holds the rows read from daily log files by GetLostLogToCRM. It must already be assigned
    ''' before that method runs, because it is only cleared and filled here.
    ''' </summary>
    Dim dt_LostLog As DataTable
    ''' <summary>
    ''' Lists CRM connections by a Port column; SendReturnData_CRM sends only to sessions whose
    ''' remote port appears in it.
    ''' </summary>
    Dim dt_CRMConnect As DataTable

    Friend WithEvents Btn_wwwCT As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Telegram As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Line As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Facebook As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Youtube As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnOrders As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnStrategy As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnDashboard As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_ShortCut As Guna.UI2.WinForms.Guna2CircleButton

    ''' <summary>
    ''' Copies the given table and renames the copy "NewLostLog" so the receiver can tell it apart.
    ''' It binary-serializes the copy into memory and broadcasts the bytes to every CRM session.
    ''' </summary>
    Public Sub ReturnLostLog(ByVal DR As DataTable)
        Dim dt As New DataTable("NewLostLog")
        Dim Content As Byte()
        Dim BinaryData As BinaryFormatter
        Dim MemoryData As MemoryStream

        dt = DR.Copy()
        dt.TableName = "NewLostLog"

        BinaryData = New BinaryFormatter
        MemoryData = New MemoryStream
        BinaryData.Serialize(MemoryData, dt)
        Content = MemoryData.GetBuffer
        MemoryData.Close()

        SendReturnData_CRM(BinaryData, Content)
    End Sub

    Public Sub SendReturnMsg(ByVal PortID As String, ByVal SendMsg As String)
        Try
            If WsClient Is Nothing Then Exit Sub
            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                ' The port is compared as text, so PortID must be the plain decimal port, e.g.
                ' "52013".
                If session.RemoteEndPoint.Port.ToString = PortID And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    session.Send(SendMsg)
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "訊號回傳至交易平台程序，" + ex.Message, True, False)
        End Try
    End Sub
    Public Sub SendReturnMsg(ByVal SendMsg As String)
        Try
            If WsClient Is Nothing Then Exit Sub
            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                Dim myPort As Integer = session.RemoteEndPoint.Port
                ' For a session on port 52013 the filter reads PortID='52013' and 連線狀態='True', so
                ' only clients marked connected in dt_Client receive the message.
                If dt_Client.Select(String.Format("PortID='{0}' and 連線狀態='True'", myPort)).Count > 0 And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    session.Send(SendMsg)
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "訊號回傳至交易平台程序，" + ex.Message, True, False)
        End Try
    End Sub

    Public Sub SendReturnData(ByVal PortID As String, ByVal SendMsg As BinaryFormatter, ByVal Count As Byte())
        ' The name is looked up before the Try so the catch block can include it; GetClenitName
        ' swallows its own errors and never throws.
        Dim CName As String = GetClenitName(PortID)
        Try
            If WsClient Is Nothing Then Exit Sub
            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                If session.RemoteEndPoint.Port.ToString = PortID And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    ' Only the byte array is sent; the formatter argument is not used in the send.
                    session.Send(Count, 0, Count.Length)
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Log_Add("系統", "訊號物件回傳至交易平台程序(下單機取訂閱資料)，" + CName + "，" + ex.Message, True, False)
        End Try

    End Sub
    Public Sub SendReturnData(ByVal SendMsg As BinaryFormatter, ByVal Count As Byte())
        Dim myPort As String = ""
        Try
            If WsClient IsNot Nothing Then

                For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                    ' Kept outside the loop so the catch block can report the port of the session
                    ' that was being handled when the failure occurred.
                    myPort = session.RemoteEndPoint.Port
                    If dt_Client.Select(String.Format("PortID='{0}' and 連線狀態='True'", myPort)).Count > 0 And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                        session.Send(Count, 0, Count.Length)
                    End If
                Next
            End If
        Catch ex As Exception
            Log_Add("系統", "訊號物件回傳至交易平台程序ALL，" + ex.Message, False, False)
            ' Blanking the failed client's PortID means later broadcasts no longer match that row,
            ' and starting the timer schedules a resend.
            Thesendingattempttimedout(myPort, "訊號物件回傳至交易平台程序ALL，" + ex.Message)
            Timer_ReturnGroupSignal.Start()
        End Try

    End Sub



    '2021.02.22 用戶登入後，講目前訂閱資料回傳給所有正在登入中的App
    Public Sub SendReturnSubDataForEveryOne()
        Try
            If WsClient IsNot Nothing Then

                For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                    Dim myPort As Integer = session.RemoteEndPoint.Port
                    If dt_Client.Select(String.Format("PortID='{0}' and 連線狀態='True'", myPort)).Count > 0 And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                        ' The returned text is compared against the exact not-found text produced
                        ' by GetSubLicenseCode, so both strings must change together.
                        Dim iLienceCode As String = GetSubLicenseCode(myPort)
                        If iLienceCode = "PortID查無此訂閱人員" Then Continue For
                        ReturnSubGroupSignal(myPort, iLienceCode)
                    End If
                Next
            End If
        Catch ex As Exception
            Log_Add("系統", "回傳訂閱資料給所有下單設備，" + ex.Message, False, False)
        End Try
    End Sub


    Public Sub SendReturnData(ByVal SendMsg As BinaryFormatter, ByVal Count As Byte(), ByVal myPort As String)
        Dim CName As String = GetClenitName(myPort)
        Try
            If WsClient Is Nothing Then Exit Sub

            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                ' The port text is converted to a number here, so a non-numeric port throws and is
                ' handled by the catch block.
                If session.RemoteEndPoint.Port = CDbl(myPort) And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    session.Send(Count, 0, Count.Length)
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Log_Add("系統", "訊號物件回傳至交易平台程序(下單機取策略口數)，" + CName + "，" & ex.Message, False, False)
            Thesendingattempttimedout(myPort, "訊號物件回傳至交易平台程序(下單機取策略口數)，" + ex.Message)
        End Try
    End Sub

    Private Sub Timer_ReturnGroupSignal_Tick(sender As Object, e As EventArgs) Handles Timer_ReturnGroupSignal.Tick
        Try
            ' Stopping first makes each start of the timer produce a single tick; later starts use
            ' the 8000 ms interval set next.
            Timer_ReturnGroupSignal.Stop()
            Timer_ReturnGroupSignal.Interval = 8000
            Log_Add("系統", "訊號物件回傳至交易平台程序ALL，啟動重新傳送作業", False, False)
            ReturnGroupSignal2()

        Catch ex As Exception

        End Try
    End Sub
    Public Sub SendReturnData2(ByVal SendMsg As BinaryFormatter, ByVal Count As Byte())
        Dim myPort As String = ""
        Try
            If WsClient Is Nothing Then Exit Sub
            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                myPort = session.RemoteEndPoint.Port
                If dt_Client.Select(String.Format("PortID='{0}' and 連線狀態='True'", myPort)).Count > 0 And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    session.Send(Count, 0, Count.Length)
                End If
            Next
            ' Logged only when the loop finishes without an exception.
            Log_Add("系統", "訊號物件回傳至交易平台程序ALL，已完成傳送作業", False, False)
        Catch ex As Exception
            Thesendingattempttimedout(myPort, "Timer_ReturnGroupSignal->SendReturnData2，" + ex.Message)
            ' A failed resend rearms the timer for another attempt 8000 ms later.
            Timer_ReturnGroupSignal.Interval = 8000
            Timer_ReturnGroupSignal.Start()
        End Try
    End Sub

    Public Sub SendReturnData_CRM(ByVal SendMsg As BinaryFormatter, ByVal Count As Byte())
        Try
            If WsClient Is Nothing Then Exit Sub
            For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                ' CRM clients are matched only by the Port column of dt_CRMConnect; no
                ' connection-state column is checked.
                If dt_CRMConnect.Select("Port='" + session.RemoteEndPoint.Port.ToString + "'").Count > 0 And session.Connected = True And session.Handshaked = True And session.InClosing = False Then
                    session.Send(Count, 0, Count.Length)
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "訊號物件回傳至CRM，" + ex.Message, True, False)
        End Try
    End Sub

    ''' <summary>
    ''' Enumerates sessions through the passed session's own server, so it works without WsClient; a
    ''' null session does nothing.
    ''' </summary>
    Public Sub SendReturnMsg(ByVal session As SuperSocket.WebSocket.WebSocketSession, ByVal PortID As String, ByVal SendMsg As String)
        Try
            If session Is Nothing Then Exit Sub
            For Each s As SuperSocket.WebSocket.WebSocketSession In session.AppServer.GetAllSessions()
                If s.RemoteEndPoint.Port.ToString = PortID And s.Connected = True And s.Handshaked = True And s.InClosing = False Then
                    s.Send(SendMsg)
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "回傳用戶端訊息程序，" + ex.Message, True, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a label for log messages, e.g. "PortID : 52013 - " followed by the 姓名 of the first
    ''' matching row, or the not-found text when no row matches. If the lookup throws, the empty
    ''' string set first is returned.
    ''' </summary>
    Public Function GetClenitName(ByVal str As String) As String
        GetClenitName = ""
        Try
            Dim DR = dt_Client.Select("PortID='" + str + "'")
            GetClenitName = "PortID : " + str + " - " + "查無資料"
            If DR.Count <> 0 Then
                GetClenitName = "PortID : " + str + " - " + DR(0).Item("姓名").ToString
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Returns the 授權碼 of the first dt_Client row with this PortID, a fixed not-found text when
    ''' there is none, or an empty string if the lookup throws.
    ''' </summary>
    Public Function GetSubLicenseCode(ByVal myPort As String) As String
        GetSubLicenseCode = ""
        Try
            Dim DR = dt_Client.Select("PortID='" + myPort + "'")
            If DR Is Nothing OrElse DR.Count = 0 Then
                GetSubLicenseCode = "PortID查無此訂閱人員"
                Exit Function
            End If
            GetSubLicenseCode = DR(0).Item("授權碼")
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Reports the failure through CTLogin, then clears PortID on every dt_Client row that had this
    ''' port. The name is read before clearing, so the report still carries it.
    ''' </summary>
    Public Sub Thesendingattempttimedout(ByVal iPort As String, ByVal msg As String)
        Try

            CTLogin.SetErrorReturn(GetClenitName(iPort) + "," & msg)
            Dim DR_Client() = dt_Client.Select("PortID='" + iPort + "'")
            For Each row In DR_Client
                row("PortID") = ""
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Finds sessions whose dt_Client row still says connected while the session itself is
    ''' disconnected, not handshaked or closing. It releases their PortID with the same routine used
    ''' for send failures.
    ''' </summary>
    Public Sub SetWebStocketDisConnectedClear()
        Try
            If WsClient IsNot Nothing Then
                For Each session As SuperSocket.WebSocket.WebSocketSession In WsClient.AppServer.GetAllSessions()
                    Dim myPort As Integer = session.RemoteEndPoint.Port
                    If dt_Client.Select(String.Format("PortID='{0}' and 連線狀態='True'", myPort)).Count > 0 Then
                        If session.Connected = False Or session.Handshaked = False Or session.InClosing = True Then
                            Thesendingattempttimedout(myPort, "清除離線PortID")
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty array returns before the table is cleared or anything is sent. Each row's 日期 names
    ''' a file under the Log folder. Files that exist are read into the same table, so rows from
    ''' several days accumulate before one send. Missing files are skipped silently.
    ''' </summary>
    Public Sub GetLostLogToCRM(ByVal DR As DataRow())
        Try
            If DR.Count = 0 Then Exit Sub
            dt_LostLog.Clear()
            For i As Integer = 0 To DR.Count - 1
                If My.Computer.FileSystem.FileExists(Application.StartupPath & "/Log/" & DR(i).Item("日期")) Then
                    dt_LostLog.ReadXml(Application.StartupPath & "/Log/" & DR(i).Item("日期"))
                End If
            Next
            ReturnLostLog(dt_LostLog)
        Catch ex As Exception
            Log_Add("異常", "CRM取得遺失的Log資料，" + ex.Message, True, False)
        End Try
    End Sub

    ''' <summary>
    ''' Positions the shortcut window 71 px below this form's top and 334 px left of its right edge.
    ''' For example, Left 100 and Width 1200 put it at 966.
    ''' </summary>
    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_ShortCut.Click
        Dim btn As Guna.UI2.WinForms.Guna2CircleButton = CType(sender, Guna.UI2.WinForms.Guna2CircleButton)
        Select Case btn.Name
            Case "Btn_ShortCut"
                SetOpacityScreen()
                With CTShortCut
                    .Top = Me.Top + 71
                    .Left = Me.Left + Me.Width - 334
                    .Opacity = 1
                    .Show()
                End With
            Case "Btn_winMin"
                WindowState = FormWindowState.Minimized
            Case "Btn_winMax"
                MaxScreen()
        End Select
    End Sub

    ''' <summary>
    ''' A left click goes through the exit flow; any other mouse button only minimizes the form.
    ''' </summary>
    Private Sub Btn_Close_MouseUp(sender As Object, e As MouseEventArgs) Handles Btn_Close.MouseUp
        If e.Button = MouseButtons.Left Then
            SetExit()
        Else
            WindowState = FormWindowState.Minimized
        End If
    End Sub

    ''' <summary>
    ''' Places CTLogout like the shortcut window. When its Switch_Start is checked, its Timer1 is
    ''' started at 10 ms before the window is shown.
    ''' </summary>
    Public Sub SetExit()
        SetOpacityScreen()
        With CTLogout
            .Top = Me.Top + 71
            .Left = Me.Left + Me.Width - 334
            .Opacity = 1
            If .Switch_Start.Checked Then
                .Timer1.Interval = 10
                .Timer1.Start()
            End If
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Facebook, Line and Telegram open their pages through explorer. The Youtube button saves logs
    ''' through Log_Save_OverToday instead of opening a page.
    ''' </summary>
    Private Sub Btn_Facebook_Click(sender As Object, e As EventArgs) Handles Btn_Facebook.Click, Btn_Youtube.Click, Btn_Line.Click, Btn_Telegram.Click
        Dim btn As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case btn.Name
            Case "Btn_Facebook"
                Shell("explorer HTTP://www.facebook.com/example.page/", AppWinStyle.MinimizedFocus)
            Case "Btn_Youtube"
                Log_Save_OverToday()
            Case "Btn_Line"
                Shell("explorer HTTP://line.me/R/ti/p/%40example", AppWinStyle.MinimizedFocus)
            Case "Btn_Telegram"
                Shell("explorer https://t.me/example_channel", AppWinStyle.MinimizedFocus)
            Case "Btn_wwwCT"
                Shell("explorer https://www.vendor.example/", AppWinStyle.MinimizedFocus)
        End Select
    End Sub

    Private Sub Btn_Start_Click(sender As Object, e As EventArgs) Handles Btn_Start.Click
        ' Unchecking stops through CTLogout. Checking is undone right away and only requests
        ' monitoring from the action center.
        Select Case Btn_Start.Checked
            Case False
                CTLogout.SetStart(False, "")
            Case True
                ' BeginInvoke runs the reset after this click handler returns, so the button does
                ' not stay checked even when the licence check passes.
                Me.BeginInvoke(Sub() Btn_Start.Checked = False)
                ' Stops here when the licence count check for adding a group fails, so no
                ' monitoring request is sent.
                If Not GetLicenceCountByAddGroup(True) Then Exit Sub
                CTActionCenter2.SetActionCenter("開始監控", "", "")
        End Select
    End Sub

    ''' <summary>
    ''' Restores the three dashboard panels to fixed heights in pixels.
    ''' </summary>
    Public Sub SetDashboardINI()
        pnDashboard.Height = 84
        pnStrategy.Height = 174
        pnOrders.Height = 98
    End Sub

End Class
