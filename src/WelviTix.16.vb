' Part of the WelviTix form that refreshes named price tiles in FlowLayoutPanel_Price and formats
' change figures with a sign. It also shows or hides option panels from toggle buttons and stores
' monitor-grid column visibility and chart filters in My.Settings. The order-account DataTable is
' built here, keyed on 序號, loaded from and written back to an XML file under the DB folder.
' SetCreatAccTable must run before SetAccObjetINI, SetClearProtID or TackAccINFO, because all
' three use dt_Account.
Imports WebSocket4Net
Imports Telegram.Bot
Imports System.Net.Mail
Imports LiveCharts
Imports LiveCharts.Wpf
Imports Telegram.Bot.Types.Enums
Imports System.Net.Http

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents Guna2Transition2 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Btn_Chart2 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents pnBtnChart2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Chart1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents pnBtnChart1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Monitor1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents pnBtnMonitor1 As Guna.UI2.WinForms.Guna2Panel

    ''' <summary>
    ''' File name joined to Application.StartupPath &amp; "/DB/" both when reading the account table
    ''' and when writing it back.
    ''' </summary>
    Dim TextXML_Account As String

    ''' <summary>
    ''' Finds the tile named "MoPn_" &amp; SymbName, then updates its child controls whose names
    ''' carry the same symbol suffix. Each Text or colour is assigned only when it differs from what
    ''' is already shown.
    ''' </summary>
    Public Sub SetUpdatePrice(ByVal SymbName As String, ByVal sPrice As Decimal, ByVal sRatio As Double, ByVal sValue As String)
        For Each CTl In FlowLayoutPanel_Price.Controls
            If CTl.Name.Equals("MoPn_" & SymbName) Then
                For Each CC In CTl.Controls
                    ' Unnamed children and the child named "TextBox" are skipped before the name
                    ' comparisons.
                    If CC.Name <> "" And CC.Name <> "TextBox" Then
                        '===============================================
                        If CC.Name.Equals("MoPrice_" & SymbName) Then
                            ' A price with a fractional part is rounded to 6 places, so 12.3456789
                            ' gives 12.345679. A whole price is formatted with group separators,
                            ' so 25000 gives "25,000".
                            Dim NewText As String = If((sPrice - Math.Floor(sPrice)) > 0, Math.Round(sPrice, 6, MidpointRounding.AwayFromZero), sPrice.ToString("##,0"))
                            If CC.text <> NewText Then CC.text = NewText
                            '===============================================
                        ElseIf CC.Name.Equals("MoRatio_" & SymbName) Then
                            Dim NewText As String = GetPositveValue(sRatio) & "%"
                            If CC.text <> NewText Then
                                CC.text = NewText
                                ' The colours are re-applied only when the text changed and the
                                ' fore colour does not already match. The first colour set is used
                                ' when sRatio > 0; zero and negative ratios get the second set.
                                If CType(CC.ForeColor, Color) <> If(sRatio > 0, Color.FromArgb(244, 67, 54), Color.FromArgb(76, 175, 80)) Then
                                    CC.ForeColor = If(sRatio > 0, Color.FromArgb(244, 67, 54), Color.FromArgb(76, 175, 80))
                                    CC.BorderColor = If(sRatio > 0, Color.FromArgb(56, 50, 67), Color.FromArgb(39, 61, 69))
                                    CC.FillColor = If(sRatio > 0, Color.FromArgb(56, 50, 67), Color.FromArgb(39, 61, 69))
                                    CC.FocusedState.BorderColor = If(sRatio > 0, Color.FromArgb(244, 67, 54), Color.FromArgb(76, 175, 80))
                                    CC.HoverState.BorderColor = If(sRatio > 0, Color.FromArgb(244, 67, 54), Color.FromArgb(76, 175, 80))
                                End If
                            End If
                            '===============================================
                        ElseIf CC.Name.Equals("MoValue_" & SymbName) Then
                            If CC.text <> sValue Then CC.text = sValue
                        End If
                    End If
                Next
                ' Stops after the first matching tile, so any later tile with the same name is
                ' left untouched.
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Percentage change rounded to 2 places: today 105 against yesterday 100 gives 5.00. When
    ''' yesterdayPrice is 0, the Decimal division throws and the Catch returns 0.
    ''' </summary>
    Public Function GetChangeRatio(ByVal todayPrice As Decimal, ByVal yesterdayPrice As Decimal) As Decimal
        Try
            Return Math.Round((todayPrice - yesterdayPrice) / yesterdayPrice * 100, 2)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function GetChangeValue(ByVal todayPrice As Decimal, ByVal yesterdayPrice As Decimal) As String
        Return GetPositveValue(todayPrice - yesterdayPrice)
    End Function

    ''' <summary>
    ''' Rounds to 3 places and prefixes "+" only for positive values. Negatives keep their own minus
    ''' sign and zero gets no sign, so 0.12345 gives "+0.123" and -2.5 gives "-2.5".
    ''' </summary>
    Public Function GetPositveValue(ByVal value As Double) As String
        value = Math.Round(value, 3)
        Return If(value > 0, "+", "") & value
    End Function

    ''' <summary>
    ''' Shared handler for three toggle buttons, dispatched by button name. A checked button shows
    ''' its panel through the transition, and an unchecked one hides it.
    ''' </summary>
    Private Sub Btn_Chart2_Click(sender As Object, e As EventArgs) Handles Btn_Chart1.Click, Btn_Chart2.Click, Btn_Monitor1.Click
        Dim BT As Guna.UI2.WinForms.Guna2CircleButton = CType(sender, Guna.UI2.WinForms.Guna2CircleButton)
        Select Case BT.Name
            Case "Btn_Chart1"
                If BT.Checked Then
                    Guna2Transition2.ShowSync(pnBtnChart1)
                Else
                    Guna2Transition2.HideSync(pnBtnChart1)
                End If
            Case "Btn_Chart2"
                If BT.Checked Then
                    Guna2Transition2.ShowSync(pnBtnChart2)
                Else
                    Guna2Transition2.HideSync(pnBtnChart2)
                End If
            Case "Btn_Monitor1"
                If BT.Checked Then
                    Guna2Transition2.ShowSync(pnBtnMonitor1)
                Else
                    Guna2Transition2.HideSync(pnBtnMonitor1)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each of the four buttons controls one grid column, from 5 to 8, and its Checked state
    ''' becomes that column's visibility.
    ''' </summary>
    Private Sub Btn_Monitor_On_Click(sender As Object, e As EventArgs) Handles Btn_Monitor_On.Click, Btn_Monitor_Off.Click, Btn_Monitor_Stop.Click, Btn_Monitor_Reverse.Click
        Dim BT As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        With DataGridView_Monitor1
            Select Case BT.Name
                Case "Btn_Monitor_On"
                    .Columns(5).Visible = BT.Checked
                Case "Btn_Monitor_Off"
                    .Columns(6).Visible = BT.Checked
                Case "Btn_Monitor_Stop"
                    .Columns(7).Visible = BT.Checked
                Case "Btn_Monitor_Reverse"
                    .Columns(8).Visible = BT.Checked
            End Select
            ' Saves all four visibilities in column order 5,6,7,8 as comma-separated booleans, for
            ' example "True,False,True,True".
            My.Settings.Monitor_FieldHide = .Columns(5).Visible & "," & .Columns(6).Visible & "," & .Columns(7).Visible & "," & .Columns(8).Visible
        End With
    End Sub

    ''' <summary>
    ''' Stores the filter label of the clicked button in Chart1_Condition, then redraws chart 1
    ''' through SetUpdateChart(1). The method below does the same for chart 2.
    ''' </summary>
    Private Sub Btn_Chart1_On_Click(sender As Object, e As EventArgs) Handles Btn_Chart1_On.Click, Btn_Chart1_Off.Click, Btn_Chart1_Stop.Click, Btn_Chart1_Reverse.Click, Btn_Chart1_Order.Click
        Dim BT As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case BT.Name
            Case "Btn_Chart1_On"
                My.Settings.Chart1_Condition = "上架"
            Case "Btn_Chart1_Off"
                My.Settings.Chart1_Condition = "下架"
            Case "Btn_Chart1_Stop"
                My.Settings.Chart1_Condition = "停用"
            Case "Btn_Chart1_Reverse"
                My.Settings.Chart1_Condition = "反向"
            Case "Btn_Chart1_Order"
                My.Settings.Chart1_Condition = "訊號"
        End Select
        Call SetUpdateChart(1)
    End Sub

    Private Sub Btn_Chart2_On_Click(sender As Object, e As EventArgs) Handles Btn_Chart2_On.Click, Btn_Chart2_Off.Click, Btn_Chart2_Stop.Click, Btn_Chart2_Reverse.Click, Btn_Chart2_Order.Click
        Dim BT As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        Select Case BT.Name
            Case "Btn_Chart2_On"
                My.Settings.Chart2_Condition = "上架"
            Case "Btn_Chart2_Off"
                My.Settings.Chart2_Condition = "下架"
            Case "Btn_Chart2_Stop"
                My.Settings.Chart2_Condition = "停用"
            Case "Btn_Chart2_Reverse"
                My.Settings.Chart2_Condition = "反向"
            Case "Btn_Chart2_Order"
                My.Settings.Chart2_Condition = "訊號"
        End Select
        Call SetUpdateChart(2)
    End Sub

    ''' <summary>
    ''' Builds dt_Account with 序號 as primary key, which lets TackAccINFO use Rows.Find. Rows are
    ''' then loaded from the XML file if it exists; otherwise the table stays empty. Any failure is
    ''' logged and not rethrown.
    ''' </summary>
    Public Sub SetCreatAccTable()   '初始化下單帳號
        Try
            dt_Account = New DataTable("MonitorAcc")
            With dt_Account
                .Columns.Add("劵商", GetType(System.String))
                .Columns.Add("帳號", GetType(System.String))
                .Columns.Add("開關", GetType(System.Boolean))
                .Columns.Add("權益", GetType(System.Double))
                .Columns.Add("盈虧", GetType(System.Double))
                .Columns.Add("權益外", GetType(System.Double))
                .Columns.Add("盈虧外", GetType(System.Double))
                .Columns.Add("API連線", GetType(System.Boolean))
                .Columns.Add("PortID", GetType(System.String))
                .Columns.Add("連線", GetType(System.Boolean))
                .Columns.Add("離開", GetType(System.Boolean))
                .Columns.Add("序號", GetType(System.String))
                .Columns.Add("位置", GetType(System.String))
                .PrimaryKey = New DataColumn() {.Columns("序號")}
            End With
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/DB/" & TextXML_Account) Then
                dt_Account.ReadXml(Application.StartupPath & "/DB/" & TextXML_Account)
            End If
        Catch ex As Exception
            Log_Add("異常", "初始化下單帳戶清單元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Creates an account object for each row in ascending 序號 order. That order is string order, so
    ''' "10" comes before "2". Each 連線 flag is reset to False, then the table is written back to XML
    ''' and the account count is refreshed.
    ''' </summary>
    Public Sub SetAccObjetINI()   '重啟程式回復
        Try
            Dim select_rows() As DataRow = dt_Account.Select("", "序號 ASC")
            For i As Integer = 0 To select_rows.Count - 1
                SetCreateAccObject(select_rows(i))
                select_rows(i).Item("連線") = False
            Next
            dt_Account.WriteXml(Application.StartupPath & "/DB/" & TextXML_Account)
            Call SetUpdateAccCount()
        Catch ex As Exception
            Log_Add("異常", "下單帳戶清單_初始化，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks PortID on every row in memory only; nothing is written to the XML file here.
    ''' </summary>
    Public Sub SetClearProtID()
        Dim select_rows() As DataRow = dt_Account.Select()
        For i As Integer = 0 To select_rows.Count - 1
            select_rows(i).Item("PortID") = ""
        Next
    End Sub

    ''' <summary>
    ''' Looks up the incoming row by 序號. An unknown key creates both the object and the table row,
    ''' while a known key updates both. The row is then looked up again, passed to SetDeviceConnect,
    ''' and the count is refreshed.
    ''' </summary>
    Public Sub TackAccINFO(ByVal DR As DataRow, ByVal PortID As String)
        Try
            Select Case dt_Account.Rows.Find(DR("序號")) Is Nothing
                Case True
                    SetCreateAccObject(DR)
                    SetCreatAccDataTable(DR, PortID)
                Case False
                    SetUpdateAccObject(DR)
                    SetUpdateAccDataTable(DR, PortID)
            End Select
            SetDeviceConnect(dt_Account.Rows.Find(DR("序號")))
            Call SetUpdateAccCount()
        Catch ex As Exception
            Log_Add("異常", "接收下單機帳號資料，" & ex.Message, True, True)
        End Try
    End Sub

End Class
