' Keeps the account panels, the broker filter buttons, the badge count and the dt_Account table in
' step with account rows passed in. Rows are added to or refreshed in dt_Account, matched by 序號,
' and each call also makes sure a toggle button exists for the row's broker. Panel controls are
' found by their name prefix joined to 序號, so a panel's controls must be named with the same 序號 as
' its table row. Connection state 連線 is always read from dt_Account, so a row must be in that
' table before its panel is updated.
Imports System.Data
Imports System.Net.Sockets
Imports WebSocket4Net
Imports System.Media
Imports System.Math
Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Badge that shows how many accounts have 開關 switched on; SetUpdateAccCount hides it when that
    ''' count is zero.
    ''' </summary>
    Friend WithEvents NotificationPaint_OrderMachine As Guna.UI2.WinForms.Guna2NotificationPaint
    ''' <summary>
    ''' Holds one panel per account, named "AccPn_" plus that account's 序號.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Account As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' Holds one toggle button per broker, named and labelled with the broker text.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Broker As System.Windows.Forms.FlowLayoutPanel

    '資料表宣告
    Sub SetUpdateAccObject(DR As DataRow)
        ' Looks through the panels for the one named after DR's 序號, then writes DR's values into
        ' its labels and buttons. Each value is assigned only when it differs from what the
        ' control already shows. Any failure, such as no dt_Account row for this 序號, is logged and
        ' not raised.
        Try
            '更新對應的物件內容，以修改數值方式
            For Each Pn In FlowLayoutPanel_Account.Controls
                If Pn.name = "AccPn_" & DR("序號") Then
                    For Each obj In Pn.Controls
                        Select Case obj.Name
                            ' Controls with an empty name fall into this case and are left
                            ' unchanged.
                            Case "", ""
                            Case "AccBroker_" & DR("序號")
                                If obj.Text <> DR("劵商") Then obj.Text = DR("劵商")
                            Case "AccNo_" & DR("序號")
                                If obj.Text <> DR("帳號") Then obj.Text = DR("帳號")
                            Case "AccMoney_" & DR("序號")
                                If obj.Text <> DR("權益") Then obj.Text = DR("權益")
                            Case "AccProfit_" & DR("序號")
                                If obj.Text <> DR("盈虧") Then obj.Text = DR("盈虧")
                            Case "AccMoneyF_" & DR("序號")
                                If obj.Text <> DR("權益外") Then obj.Text = DR("權益外")
                            Case "AccProfitF_" & DR("序號")
                                If obj.Text <> DR("盈虧外") Then obj.Text = DR("盈虧外")
                            Case "AccBrokerStatus_" & DR("序號")
                                With DirectCast(obj, Guna.UI2.WinForms.Guna2HtmlLabel)
                                    ' The label reads 連線中 only when both the table's 連線 flag and
                                    ' DR's API連線 are true. In every other case it reads 未連線.
                                    Dim 連線 As Boolean = dt_Account.Rows.Find(DR("序號"))("連線")
                                    If 連線 Then .Text = If(DR("API連線"), "連線中", "未連線")
                                    If Not 連線 Then .Text = "未連線"
                                End With
                            Case "AccBrokerStatusBtn_" & DR("序號")
                                With DirectCast(obj, Guna.UI2.WinForms.Guna2GradientCircleButton)
                                    Dim 連線 As Boolean = dt_Account.Rows.Find(DR("序號"))("連線")
                                    ' The status dot follows API連線 only while the account is
                                    ' connected. It is forced off when the account is not
                                    ' connected.
                                    If 連線 And .Checked <> DR("API連線") Then .Checked = DR("API連線")
                                    If Not 連線 Then .Checked = False
                                End With
                            Case "AccPnBottomTop_" & DR("序號")
                                For Each Ctrl In obj.controls
                                    Select Case Ctrl.name
                                        Case "AccOpen_" & DR("序號")
                                            With DirectCast(Ctrl, Guna.UI2.WinForms.Guna2GradientButton)
                                                Dim 連線 As Boolean = dt_Account.Rows.Find(DR("序號"))("連線")
                                                If .Checked <> 連線 Then .Checked = 連線
                                            End With
                                    End Select
                                Next
                            Case "AccPnBottom_" & DR("序號")
                                For Each Ctrl In obj.controls
                                    Select Case Ctrl.name
                                        Case ""
                                        Case "AccOpen_" & DR("序號")
                                            With DirectCast(Ctrl, Guna.UI2.WinForms.Guna2GradientButton)
                                                Dim 連線 As Boolean = dt_Account.Rows.Find(DR("序號"))("連線")
                                                If .Checked <> 連線 Then .Checked = 連線
                                            End With
                                        Case "AccStart_" & DR("序號")
                                            With DirectCast(Ctrl, Guna.UI2.WinForms.Guna2GradientButton)
                                                If .Checked <> DR("開關") Then
                                                    '寫入LOG====================================
                                                    .Checked = DR("開關")
                                                    ' The log line is written only when the switch
                                                    ' actually changes, so repeated refreshes with the
                                                    ' same 開關 value add nothing to the log.
                                                    Log_Add("系統", "劵商 : " & DR("劵商") & "，帳號 : " & DR("帳號") & "，【下單機交易狀態 : " & If(DR("開關"), "開啟中", "已關閉") & "】", True, False)
                                                    '===========================================
                                                End If
                                            End With
                                        Case "AccStop_" & DR("序號")
                                            With DirectCast(Ctrl, Guna.UI2.WinForms.Guna2GradientButton)
                                                ' The stop button always shows the inverse of 開關.
                                                ' For example, 開關 True leaves it unchecked.
                                                .Checked = Not CBool(DR("開關"))
                                            End With
                                            ' Handling the stop button ends the whole update, so
                                            ' any control visited after it in any collection is
                                            ' not refreshed.
                                            Exit Sub
                                    End Select
                                Next
                        End Select
                    Next
                End If
            Next
        Catch ex As Exception
            Log_Add("異常", "更新下單帳戶元件，" & ex.Message, True, True)
        End Try
    End Sub
    Sub SetCreateBrokerBtn(broker As String)
        ' An empty broker name never gets a button.
        If broker = "" Then Exit Sub

        Dim Gbutton As New Guna.UI2.WinForms.Guna2GradientButton
        ' A button whose Name already equals the broker makes the call a no-op, so there is at
        ' most one button per broker.
        For Each Btn In FlowLayoutPanel_Broker.Controls
            If Btn.Name.Equals(broker) Then
                Exit Sub
            End If
        Next
        With Gbutton
            .Name = broker
            .Text = broker
            .TextAlign = HorizontalAlignment.Center
            .Font = New Font("微軟正黑體", 9.75!, FontStyle.Bold)
            .ForeColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
            .TextFormatNoPrefix = True
            .FillColor = Color.FromArgb(116, 117, 118)
            .FillColor2 = Color.FromArgb(94, 95, 96)
            .BorderRadius = 6
            .HoverState.FillColor = Color.FromArgb(94, 95, 96)
            .HoverState.FillColor2 = Color.FromArgb(116, 117, 118)
            .CheckedState.FillColor = Color.FromArgb(64, 122, 214)
            .CheckedState.FillColor2 = Color.FromArgb(41, 99, 194)
            .CheckedState.BorderColor = Color.FromArgb(62, 73, 91)
            .CheckedState.ForeColor = Color.FromArgb(255, 255, 255)
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
            .Cursor = Cursors.Hand
            ' The button starts checked while the broker's panels are visible. Each click flips
            ' both Checked and the panel visibility, so the two stay matched only if the panels
            ' start visible.
            .Checked = True
            .Width = 63
            .Height = 27
            With .ShadowDecoration
                .BorderRadius = 11
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(3, 0, 3, 3)
            End With
            AddHandler .Click, AddressOf SetBrokerHideSymb
        End With

        '新增Broker選擇按鈕
        FlowLayoutPanel_Broker.Controls.AddRange({Gbutton})
    End Sub
    Sub SetBrokerHideSymb(sender As Object, e As EventArgs)
        Dim Gbutton As Guna.UI2.WinForms.Guna2GradientButton = sender
        ' Single quotes are doubled so the broker name stays valid inside the filter expression.
        ' For example, A'B becomes 劵商='A''B'.
        Dim AccCol = dt_Account.Select("劵商='" & Gbutton.Name.Replace("'", "''") & "'")

        For i = 0 To AccCol.Count - 1
            For Each Pn In FlowLayoutPanel_Account.Controls
                If Pn.Name = "AccPn_" & AccCol(i)("序號") Then
                    ' Flips visibility of the first panel that matches each of the broker's
                    ' accounts, then moves on to the next account.
                    Pn.visible = Not CBool(Pn.visible)
                    Exit For
                End If
            Next
        Next
    End Sub
    Sub SetClick_BrokerStatus(sender As Object, e As EventArgs)
        Dim Gbutton As Guna.UI2.WinForms.Guna2GradientCircleButton = sender
        ' Flips the circle button's checked state on every click.
        Gbutton.Checked = Not Gbutton.Checked
    End Sub
    Sub SetCreatAccDataTable(DR As DataRow, PortID As String)
        Try
            Dim newRow As DataRow
            ' Builds a new table row from DR and marks it 連線 True. If the table's key rejects the
            ' row, for example a repeated 序號, the error is logged and nothing is saved.
            newRow = dt_Account.NewRow()
            newRow("劵商") = DR("劵商")
            newRow("帳號") = DR("帳號")
            newRow("開關") = DR("開關")
            newRow("權益") = DR("權益")
            newRow("盈虧") = DR("盈虧")
            newRow("權益外") = DR("權益外")
            newRow("盈虧外") = DR("盈虧外")
            newRow("序號") = DR("序號")
            newRow("位置") = DR("位置")
            newRow("PortID") = PortID
            newRow("連線") = True
            dt_Account.Rows.Add(newRow)
            '更新劵商清單
            SetCreateBrokerBtn(DR("劵商"))
            ' Only this create path writes the whole table to the XML file in the DB folder.
            ' Updates change it in memory only.
            dt_Account.WriteXml(Application.StartupPath & "/DB/" & TextXML_Account)
            Exit Sub
        Catch ex As Exception
            Log_Add("異常", "建立下單帳戶資料程序，" & ex.Message, True, True)
        End Try
    End Sub
    Sub SetUpdateAccDataTable(DR As DataRow, PortID As String)
        Try
            Dim newRow As DataRow
            ' Rows.Find looks the row up by 序號 and needs a primary key on dt_Account. If no row
            ' matches, newRow is Nothing, and the error that follows is caught and logged. 連線 is
            ' not copied here, so an update keeps the current connection state.
            newRow = dt_Account.Rows.Find(DR("序號"))

            newRow("劵商") = DR("劵商")
            newRow("帳號") = DR("帳號")
            newRow("開關") = DR("開關")
            newRow("權益") = DR("權益")
            newRow("盈虧") = DR("盈虧")
            newRow("權益外") = DR("權益外")
            newRow("盈虧外") = DR("盈虧外")
            newRow("序號") = DR("序號")
            newRow("位置") = DR("位置")
            newRow("PortID") = PortID
            newRow.EndEdit()
            ' When the table row still reports Unchanged after EndEdit, the pending changes on the
            ' incoming DR are accepted.
            If newRow.RowState = DataRowState.Unchanged Then DR.AcceptChanges()
            '更新劵商清單
            SetCreateBrokerBtn(DR("劵商"))
        Catch ex As Exception
            Log_Add("異常", "更新表單資料，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Counts rows whose 開關 matches 'True'. For example, 3 switched-on accounts out of 5 give Acc =
    ''' 3, so the badge shows 3.
    ''' </summary>
    Sub SetUpdateAccCount()
        '更新啟動數量
        Dim Acc As Short = Convert.ToInt32(dt_Account.Compute("Count(開關)", "開關='True'"))
        If NotificationPaint_OrderMachine.Text <> Acc Then NotificationPaint_OrderMachine.Text = Acc
        ' Any nonzero count shows the badge, and a count of 0 hides it.
        NotificationPaint_OrderMachine.Visible = Acc
    End Sub
    Sub SetDeviceConnect(DR As DataRow)
        ' A missing row leaves every control unchanged.
        If DR Is Nothing Then Exit Sub

        ' Walks down from the account panel through its bottom panel to the top-bottom panel,
        ' skipping every control whose name does not match at each level.
        For Each Pn In FlowLayoutPanel_Account.Controls
            If Pn.Name <> "AccPn_" & DR("序號") Then Continue For
            For Each Pnb In Pn.Controls
                If Pnb.Name <> "AccPnBottom_" & DR("序號") Then Continue For
                For Each Pnbt In Pnb.Controls
                    If Pnbt.Name <> "AccPnBottomTop_" & DR("序號") Then Continue For
                    For Each Btn In Pnbt.Controls
                        Select Case Btn.name
                            Case "AccOpen_" & DR("序號")
                                With DirectCast(Btn, Guna.UI2.WinForms.Guna2GradientButton)
                                    '切換連線與斷線按鈕
                                    If .Checked <> DR("連線") Then .Checked = DR("連線")
                                End With

                            Case "AccExit_" & DR("序號")
                                With DirectCast(Btn, Guna.UI2.WinForms.Guna2GradientButton)
                                    ' The exit button takes the opposite of 連線. For example, 連線
                                    ' True gives isOpen False, so the exit button is unchecked.
                                    Dim isOpen As Boolean = If(DR("連線"), False, True)
                                    If .Checked <> isOpen Then .Checked = isOpen
                                End With
                                ' Once the exit button is set the method returns, so later
                                ' controls are not visited.
                                Exit Sub
                        End Select
                    Next
                Next
            Next
        Next
    End Sub
End Class
