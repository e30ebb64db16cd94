Imports System.IO
Imports SuperSocket.WebSocket

Partial Public Class WelviTix
    Inherits Form

    ''' <summary>
    ''' P/Invoke entry with an empty body; the runtime supplies the implementation from the named
    ''' native DLL. SetCloseOrderForm calls it with the account row's "位置" value as the variable
    ''' name, and its integer result is not read.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", EntryPoint:="GV_SetNamedString")>
    Public Shared Function GV_SetNamedString(ByVal sStringVarName As String, ByVal sVal As String) As Integer
    End Function

    ''' <summary>
    ''' Holds the session of the most recent sender. It is overwritten on every text or binary frame
    ''' received, so it always points at whichever client spoke last.
    ''' </summary>
    Private WsClient As WebSocketSession
    '服務端接收資料
    Sub WaServer_NewMessageReceived(session As WebSocketSession, value As String)
        Try
            ' Socket callbacks arrive off the form's thread. The handler re-enters itself through
            ' Invoke, which blocks the socket thread until the UI thread has run the Else branch,
            ' so all table and log work below happens on the form's thread.
            If Me.InvokeRequired Then
                Dim d As New SuperSocket.SocketBase.SessionHandler(Of SuperSocket.WebSocket.WebSocketSession, String)(AddressOf WaServer_NewMessageReceived)
                Me.Invoke(d, New Object() {session, value})
            Else

                WsClient = session
                ' The remote port is the key this code uses to address replies and to find rows in
                ' dt_OrderMachine and dt_Client.
                Dim myPort As String = session.RemoteEndPoint.Port.ToString
                ' A frame is a command, then "|"-separated arguments. For example, "下單機連線|A1"
                ' gives myArg "下單機連線", and field 1, "A1", goes to SetDeviceStatus. A command that
                ' reads a field the frame lacks throws IndexOutOfRangeException, which the Catch
                ' logs.
                Dim myArg As String = value.Split("|")(0)
                Select Case myArg
                    Case "取群組資料"
                        ReturnGroupSignal(myPort)
                    Case "取GroupView資料"
                        ReturnGroupView(myPort)
                        ' Field 1 is a file name looked up under the Report folder beside the
                        ' executable.
                        ReturnGroupReport(myPort, value.Split("|")(1))
                    Case "取訂閱資料"
                        ' Both replies take field 1 as the license code. The copy-trading table
                        ' goes out before the subscriber's own rows.
                        ReturnOPCoypTradingSignal(myPort, value.Split("|")(1))
                        ReturnSubGroupSignal(myPort, value.Split("|")(1))
                    Case "下單機連線"
                        ' The sender's port is recorded as connected in dt_OrderMachine, and field
                        ' 1 is a dt_Account primary key.
                        SetCreatConnect(myPort, True)
                        SetDeviceStatus(value.Split("|")(1), True)
                    Case "下單機離線"
                        SetCreatConnect(myPort, False)
                        SetDeviceStatus(value.Split("|")(1), False)
                    ' Both commands send the sender the same dt_Group snapshot, named
                    ' "OnceSignal".
                    Case "策略報價"
                        ReturnOnceGroupSignal(myPort)
                    Case "訊號清單CRM"
                        ReturnOnceGroupSignal(myPort)
                    Case "簡訊設定"
                        SetReturnNotifyTable(myPort)
                    ' The Adviser and Broker spellings share one handler. Field 1 is the license
                    ' code and field 2 is client info split on "、".
                    Case "下單機連線Adviser", "下單機連線Broker"
                        SetCreatConnect_Broker(myPort, True, value.Split("|")(1), value.Split("|")(2))
                    Case "下單機離線Adviser", "下單機離線Broker"
                        SetCreatConnect_Broker(myPort, False, value.Split("|")(1), value.Split("|")(2))
                    Case "下單機連線AdviserKeepaLive"
                        ' The keep-alive variant updates the same rows but neither logs nor pushes
                        ' the client table to CRM.
                        SetCreatConnect_Broker_keepaLive(myPort, True, value.Split("|")(1), value.Split("|")(2))
                    Case "下單機註冊Adviser", "下單機註冊Broker"
                        ' Registration is only logged; no table changes.
                        Log_Add("註冊", "註冊申請，" & value.Split("|")(1), True, False)
                    Case "日誌明細CRM"
                        ReturnLogDate()
                    Case "訂閱清單CRM"

                        ReturnClientDate()
                    Case "連線CRM"
                        SetCRMConnect(True, value.Split("|")(1), myPort)
                    Case "離線CRM"
                        SetCRMConnect(False, value.Split("|")(1), myPort)

                End Select
            End If
        Catch ex As Exception
            ' Control.Invoke runs the delegate directly when already on the UI thread, so this
            ' works whichever branch threw.
            Me.Invoke(Sub()
                          Log_Add("系統", ex.ToString(), True, False)
                      End Sub)
        End Try
    End Sub
    Sub CreatOrderMachineTable()
        ' Rows.Find in SetCreatConnect depends on PortID being the primary key set here.
        dt_OrderMachine = New DataTable("UserOrderMachine")
        With dt_OrderMachine
            .Columns.Add("PortID", System.Type.GetType("System.String"))
            .Columns.Add("連線", System.Type.GetType("System.Boolean"))
            .PrimaryKey = New DataColumn() {.Columns("PortID")}
        End With
    End Sub

    ''' <summary>
    ''' Upserts by port. An unknown port adds a row, and a known port has its flag overwritten.
    ''' AcceptChanges runs only when the row is already Unchanged, so an Added or Modified row keeps
    ''' its state.
    ''' </summary>
    Sub SetCreatConnect(ByVal PortID As String, ByVal ConnectStatus As Boolean)
        Dim row As DataRow = dt_OrderMachine.Rows.Find(PortID)
        Select Case row Is Nothing
            Case True
                Dim dr As DataRow = dt_OrderMachine.NewRow
                dr("PortID") = PortID
                dr("連線") = ConnectStatus
                dt_OrderMachine.Rows.Add(dr)
            Case False
                With row
                    .Item("PortID") = PortID
                    .Item("連線") = ConnectStatus
                    .EndEdit()
                    If .RowState = DataRowState.Unchanged Then .AcceptChanges()
                End With
        End Select

    End Sub
    Sub SetCreatConnect_Broker(ByVal PortID As String, ByVal ConnectStatus As Boolean, ByVal LicensCode As String, ByVal ClientInfo As String)
        ' Single quotes are doubled so a license code containing ' still parses as a
        ' DataTable.Select literal. Every row sharing the code is updated.
        Dim rows As DataRow() = dt_Client.Select("授權碼='" & Replace(LicensCode, "'", "''") & "'")
        ' A ClientInfo of "v2、ACC1" gives 版本 "v2" and 帳號 "ACC1". Without "、", 帳號 becomes "" and 版本
        ' takes the whole string.
        Dim arrClientInfo As String() = ClientInfo.Split("、")
        Dim converter As New ImageConverter()
        For i As Integer = 0 To rows.Count - 1
            rows(i).Item("PortID") = PortID
            rows(i).Item("版本") = arrClientInfo(0)
            rows(i).Item("帳號") = If(arrClientInfo.Count > 1, arrClientInfo(1), "")
            rows(i).Item("連線狀態") = ConnectStatus
            ' The Online or Offline resource image is turned into a byte array so the status
            ' picture can be stored in the row.
            rows(i).Item("連線狀態Img") = converter.ConvertTo(If(rows(i).Item("連線狀態"), My.Resources.Online, My.Resources.Offline), GetType(Byte()))

            rows(i).EndEdit()
            If rows(i).RowState = DataRowState.Unchanged Then rows(i).AcceptChanges()
            ' The summary refresh and the log happen once, after the last matching row, and the
            ' log names that last row. With no match, nothing is logged, yet ReturnClientDate
            ' still runs.
            If i = rows.Count - 1 Then
                SetSumClientStatus()
                Log_Add("訂閱", If(ConnectStatus, "訂閱連線", "訂閱離線") & " - 姓名:" & rows(i).Item("姓名") & "，電話:" & rows(i).Item("電話") & "，開通日:" & rows(i).Item("開通日") & "，到期日:" & rows(i).Item("到期日") & "，訂閱方案:" & rows(i).Item("訂閱方案") & "，信箱:" & rows(i).Item("信箱"), True, False)
            End If

        Next
        ReturnClientDate()
    End Sub

    ''' <summary>
    ''' Finds client rows by port rather than by license. Unlike SetCreatConnect_Broker, it
    ''' refreshes the summary and logs once per matching row.
    ''' </summary>
    Sub SetConnectStatus_Broker(ByVal PortID As String, ByVal ConnectStatus As Boolean)
        Dim rows As DataRow() = dt_Client.Select("PortID='" & PortID & "'")
        For i As Integer = 0 To rows.Count - 1
            Dim converter As New ImageConverter()
            If rows(i).Item("PortID") = PortID Then
                ' On disconnect the port is blanked, so later port lookups no longer match this
                ' client.
                If ConnectStatus = False Then rows(i).Item("PortID") = ""
                rows(i).Item("連線狀態") = ConnectStatus
                rows(i).Item("連線狀態Img") = converter.ConvertTo(If(rows(i).Item("連線狀態"), My.Resources.Online, My.Resources.Offline), GetType(Byte()))
                rows(i).EndEdit()
                If rows(i).RowState = DataRowState.Unchanged Then rows(i).AcceptChanges()
                SetSumClientStatus()
                Log_Add("訂閱", "訂閱離線" & " - 姓名:" & rows(i).Item("姓名") & "，電話:" & rows(i).Item("電話") & "，開通日:" & rows(i).Item("開通日") & "，到期日:" & rows(i).Item("到期日") & "，訂閱方案:" & rows(i).Item("訂閱方案") & "，信箱:" & rows(i).Item("信箱"), True, False)

            End If
        Next
        ReturnClientDate()
    End Sub
    ''' <summary>
    ''' Same row update as SetCreatConnect_Broker: PortID, version, account, status and image. It
    ''' only refreshes the summary after the last row.
    ''' </summary>
    Sub SetCreatConnect_Broker_keepaLive(ByVal PortID As String, ByVal ConnectStatus As Boolean, ByVal LicensCode As String, ByVal ClientInfo As String)
        Dim rows As DataRow() = dt_Client.Select("授權碼='" & Replace(LicensCode, "'", "''") & "'")
        Dim arrClientInfo As String() = ClientInfo.Split("、")
        Dim converter As New ImageConverter()
        For i As Integer = 0 To rows.Count - 1
            rows(i).Item("PortID") = PortID
            rows(i).Item("版本") = arrClientInfo(0)
            rows(i).Item("帳號") = If(arrClientInfo.Count > 1, arrClientInfo(1), "")
            rows(i).Item("連線狀態") = ConnectStatus
            rows(i).Item("連線狀態Img") = converter.ConvertTo(If(rows(i).Item("連線狀態"), My.Resources.Online, My.Resources.Offline), GetType(Byte()))

            rows(i).EndEdit()
            If rows(i).RowState = DataRowState.Unchanged Then rows(i).AcceptChanges()
            If i = rows.Count - 1 Then SetSumClientStatus()
        Next
    End Sub
    ''' <summary>
    ''' Only the first account row with this port is closed. It is marked off, disconnected and left
    ''' (離開 True), then handed to SetCloseAccObject. Finally "已登出" is written under the name held in
    ''' its 位置 column.
    ''' </summary>
    Sub SetCloseOrderForm(ByVal PortID As String)
        Dim rows As DataRow() = dt_Account.Select("PortID='" & PortID & "'")
        If rows.Count = 0 Then Exit Sub
        rows(0).Item("開關") = False
        rows(0).Item("連線") = False
        rows(0).Item("離開") = True
        rows(0).EndEdit()
        SetCloseAccObject(rows(0))

        GV_SetNamedString(rows(0).Item("位置"), "已登出")

    End Sub
    Sub SetDeviceStatus(ByVal PathNo As String, ByVal status As Boolean)
        ' PathNo must match dt_Account's primary key; an unknown key changes nothing.
        Dim row As DataRow = dt_Account.Rows.Find(PathNo)
        If row Is Nothing Then Exit Sub
        With row
            .Item("連線") = status
            ' 離開 is reset to False for both connect and disconnect, which sets this apart from the
            ' True that SetCloseOrderForm writes.
            .Item("離開") = False
            .EndEdit()
        End With
    End Sub
    Friend WithEvents Timer_GetDevieOrder As Timer
    Private Sub Timer_GetDevieOrder_Tick(sender As Object, e As EventArgs) Handles Timer_GetDevieOrder.Tick
        ' The timer stops itself first, so each Start yields exactly one "設備部位" message.
        Timer_GetDevieOrder.Stop()
        SendReturnMsg("設備部位")

    End Sub
    ''' <summary>
    ''' Sent whole, as a copy, by ReturnGroupView.
    ''' </summary>
    Private _dataTable As DataTable
    Private dt_Log As DataTable
    Private dt_ListOP As DataTable
    Private dt_Group As DataTable
    Private dt_Account As DataTable
    Private dt_Client As DataTable
    Private dt_OrderMachine As DataTable
    ''' <summary>
    ''' Reused buffer. GetSubSignalTable clears it and returns this same instance, so a later call
    ''' empties what an earlier caller received.
    ''' </summary>
    Private dt_SubSignal As DataTable
    ''' <summary>
    ''' Cleared and refilled from a report XML file on each ReturnGroupReport.
    ''' </summary>
    Private dt_MyReport As DataTable
    Sub WaServer_NewDataReceived(session As WebSocketSession, value As Byte())

        Try
            If Me.InvokeRequired Then
                ' Same UI-thread hop as the text handler, using the byte-array delegate type.
                Dim d As New SuperSocket.SocketBase.SessionHandler(Of SuperSocket.WebSocket.WebSocketSession, Byte())(AddressOf WaServer_NewDataReceived)
                Me.Invoke(d, New Object() {session, value})
            Else
                WsClient = session
                Dim myPort As String = session.RemoteEndPoint.Port.ToString
                ' The binder limits which types the frame may name. A refused type makes
                ' Deserialize throw, and the Catch logs it.
                Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter With {.Binder = New DataTableBinder}

                Dim dt As DataTable = CType(formatter.Deserialize(New MemoryStream(value)), System.Data.DataTable)
                ' The sender's TableName picks the action, and an unlisted name is ignored.
                ' Commands that use dt.Select()(0) throw on an empty table, which the Catch logs.
                Select Case dt.TableName
                    Case "AccINFO" ' 於有一個自有變數DATATABLE   取得下單機帳戶資訊
                        TackAccINFO(dt.Select()(0), myPort)
                    Case "AccList"
                        Update_Acc_Chart(dt, myPort)
                    Case "AddClient"
                        SetAddClient(dt.Select()(0))
                    Case "DelClient"
                        SetDelete_Client(dt.Select)
                    Case "LostLog"
                        GetLostLogToCRM(dt.Select)
                    Case "NotifyList"
                        ' The notify list is passed on together with the subscriber name that
                        ' GetSubName derives from the sender's port.
                        CTNotify.SendLineNotifications(dt, GetSubName(myPort))
                End Select

            End If
        Catch ex As Exception
            Me.Invoke(Sub()
                          Log_Add("系統", ex.ToString(), True, False)
                      End Sub)
        End Try
    End Sub

    ''' <summary>A client's frame may name only a DataTable and the Version it carries; any other type is refused before it is made.</summary>
    Private Class DataTableBinder
        Inherits System.Runtime.Serialization.SerializationBinder
        ''' <summary>
        ''' Only the type name is compared; assemblyName is not checked. "System.Data.DataTable"
        ''' matches its FullName and is returned. Any other name throws.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            For Each t In {GetType(DataTable), GetType(Version)}
                If typeName = t.FullName Then Return t
            Next
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

    Sub ReturnGroupSignal(ByVal PortID As String)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' GetBuffer returns the stream's whole internal array, whose length is its capacity, so
        ' buff can run past the serialized bytes.
        formatter.Serialize(myStream, dt_Group.Copy)            ' a copy: serializing a table (under Mono) replaces its DefaultView, which the grid and its sort use
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub
    Sub ReturnGroupView(ByVal PortID As String)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, _dataTable.Copy)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub
    Sub ReturnGroupReport(ByVal PortID As String, ByVal strategyName As String)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' The table is emptied before the file check, so a missing report leaves it empty and
        ' sends the client nothing.
        dt_MyReport.Clear()
        If Not My.Computer.FileSystem.FileExists(Application.StartupPath & "/Report/" & strategyName) Then Exit Sub
        dt_MyReport.ReadXml(Application.StartupPath & "/Report/" & strategyName)

        ' The shared dt_MyReport is serialized directly rather than as a copy.
        formatter.Serialize(myStream, dt_MyReport)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub
    Sub ReturnSubGroupSignal(ByVal PortID As String, ByVal LicenseCode As String)
        ' The new table is discarded at once. GetSubSignalTable returns dt_SubSignal itself, so
        ' the rename below renames that shared field.
        Dim dtSignal_Temp As DataTable = New DataTable("SubSignal")
        dtSignal_Temp = GetSubSignalTable(LicenseCode)
        dtSignal_Temp.TableName = "SubSignal"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub

    Sub ReturnOPCoypTradingSignal(ByVal PortID As String, ByVal LicenseCode As String)
        Dim dtSignal_Temp As DataTable = New DataTable("OPCopyTrading")
        ' A copy is renamed, so dt_ListOP keeps its own TableName. The receiver tells the payload
        ' apart by the name "OPCopyTrading".
        dtSignal_Temp = dt_ListOP.Copy
        dtSignal_Temp.TableName = "OPCopyTrading"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub
    Function GetSubSignalTable(ByVal LicenseCode As String) As DataTable
        ' Same quote doubling as in SetCreatConnect_Broker. Each client row with this license
        ' contributes one row of its contact and plan columns.
        Dim rows As DataRow() = dt_Client.Select("授權碼='" & Replace(LicenseCode, "'", "''") & "'")
        dt_SubSignal.Clear()
        For i As Integer = 0 To rows.Count - 1
            Dim dr As DataRow = dt_SubSignal.NewRow
            dr("帳號") = rows(i).Item("帳號")
            dr("姓名") = rows(i).Item("姓名")
            dr("電話") = rows(i).Item("電話")
            dr("信箱") = rows(i).Item("信箱")
            dr("授權碼") = rows(i).Item("授權碼")
            dr("訂閱方案") = rows(i).Item("訂閱方案")
            dr("開通日") = rows(i).Item("開通日")
            dr("到期日") = rows(i).Item("到期日")
            dt_SubSignal.Rows.Add(dr)
        Next
        Return dt_SubSignal
    End Function
    ''' <summary>
    ''' The port-less overloads pass no port to SendReturnData. The same dt_Group data travels under
    ''' different TableNames ("NewSignal", "OnceSignal") so the receiver can tell why it was sent.
    ''' </summary>
    Sub ReturnGroupSignal()
        Dim dtSignal_Temp As DataTable = New DataTable("NewSignal")
        dtSignal_Temp = dt_Group.Copy
        dtSignal_Temp.TableName = "NewSignal"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(formatter, buff)
    End Sub
    Sub ReturnGroupSignal_OPCopytrading()
        Dim dtSignal_Temp As DataTable = New DataTable("OPCopyTrading")
        dtSignal_Temp = dt_ListOP.Copy
        dtSignal_Temp.TableName = "OPCopyTrading"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(formatter, buff)
    End Sub
    ''' <summary>
    ''' Same "NewSignal" copy as ReturnGroupSignal, but sent through SendReturnData2.
    ''' </summary>
    Sub ReturnGroupSignal2()
        Dim dtSignal_Temp As DataTable = New DataTable("NewSignal")
        dtSignal_Temp = dt_Group.Copy
        dtSignal_Temp.TableName = "NewSignal"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData2(formatter, buff)
    End Sub
    Sub ReturnOnceGroupSignal()
        Dim dtSignal_Temp As DataTable = New DataTable("OnceSignal")
        dtSignal_Temp = dt_Group.Copy
        dtSignal_Temp.TableName = "OnceSignal"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(formatter, buff)
    End Sub
    ''' <summary>
    ''' This overload passes the port last, unlike the port-first SendReturnData calls in
    ''' ReturnGroupSignal(PortID).
    ''' </summary>
    Sub ReturnOnceGroupSignal(ByVal myPort As String)
        Dim dtSignal_Temp As DataTable = New DataTable("OnceSignal")
        dtSignal_Temp = dt_Group.Copy
        dtSignal_Temp.TableName = "OnceSignal"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtSignal_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(formatter, buff, myPort)
    End Sub
    Sub SetDelGroupToClient(ByVal GroupName As String)
        ' Only ports whose 連線 flag is True are told; the 'True' literal is converted to the
        ' Boolean column type in the comparison.
        Dim rows As DataRow() = dt_OrderMachine.Select("連線='True'")
        For i As Integer = 0 To rows.Count - 1
            SendReturnMsg(rows(i).Item("PortID"), "群組刪除|" & GroupName)
        Next
    End Sub
    Sub SetDelGroupToAMA(ByVal GroupName As String)

        ' A single group-deletion message through the one-argument SendReturnMsg, with no per-port
        ' loop.
        SendReturnMsg("群組刪除|" & GroupName)

    End Sub
    Sub SetReturnNotifyTable(ByVal PortID As String)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' Whatever table CTNotify.GetNotifyTable returns is serialized as is, under its own name.
        formatter.Serialize(myStream, CTNotify.GetNotifyTable)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(PortID, formatter, buff)
    End Sub

    Sub ReturnGroupSignal(ByVal GroupData As DataTable)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' The caller's table is sent unchanged, so its TableName is what the receiver dispatches
        ' on.
        formatter.Serialize(myStream, GroupData)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData(formatter, buff)
    End Sub
    Sub ReturnClientDate()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' Called after every broker connect or disconnect, so CRM gets a fresh snapshot of all
        ' client rows.
        formatter.Serialize(myStream, dt_Client.Copy)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData_CRM(formatter, buff)
    End Sub
    Sub ReturnLogDate()
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        ' dt_Log goes out under its own name. ReturnNewApplyLogDate sends a copy renamed
        ' "NewApplyLog" so the CRM can tell the two apart.
        formatter.Serialize(myStream, dt_Log)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()
        SendReturnData_CRM(formatter, buff)
    End Sub
    Sub ReturnNewApplyLogDate()
        Dim dtLog_Temp As DataTable = New DataTable("NewApplyLog")
        dtLog_Temp = dt_Log.Copy
        dtLog_Temp.TableName = "NewApplyLog"
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim myStream As New MemoryStream
        formatter.Serialize(myStream, dtLog_Temp)
        Dim buff As Byte() = myStream.GetBuffer()
        myStream.Close()

        SendReturnData_CRM(formatter, buff)
    End Sub
End Class
