' Builds and maintains the form's dashboard widgets: a column chart and a pie chart fed from
' parallel name and value arrays, and a flow panel of per-symbol quote cards padded out with "No
' Signal" placeholder cards. Quote cards are named "MoPn_" plus the symbol, and placeholders
' "MoEmpty_" plus a suffix. The routines here that count, remove or renumber cards find them by
' splitting those names at the underscore. PriceObject_INI builds the cards in the 序號 order of
' dt_Monitor. The pin button on each card moves it to the front, and SetGroupCardSortNO_Price
' writes the new on-screen order back into 序號 so the next rebuild keeps it.
Imports System.Data.OleDb
Imports System.Management


Imports System.Runtime.InteropServices
Imports LiveCharts
Imports LiveCharts.Defaults
Imports LiveCharts.Wpf
Imports LiveCharts.Configurations
Imports SuperSocket

Imports SuperSocket.SocketBase
Imports WebSocket4Net
Imports Telegram
Imports SuperSocket.WebSocket
Imports System.Data.SqlClient
Imports System.Math
Imports System.Net.NetworkInformation

Imports System.Net.Mail
Imports Guna.UI2.WinForms
Imports System.Runtime.Serialization.Formatters.Binary
Imports HZH_Controls
Imports HZH_Controls.Forms
Imports System.IO.Ports
Imports System.Net.Http

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents CartesianChart1 As LiveCharts.WinForms.CartesianChart
    Friend WithEvents PieChart1 As LiveCharts.WinForms.PieChart

    ''' <summary>
    ''' Builds a single column series whose bars pair symbValue(i) with the label symbName(i), so
    ''' both arrays must be the same length and in the same order.
    ''' </summary>
    Public Sub SetSymbOrderChart(ByVal symbName() As String, ByVal symbValue() As Decimal)
        ' Clearing first is needed because the axes below are added with Add; without the reset,
        ' each call would append another X and Y axis to the ones left from the previous call.
        SymbOrderChart_Reset(True)
        With CartesianChart1
            .Series = New SeriesCollection From {
                New ColumnSeries With {.Title = My.Settings.Chart1_Condition, .DataLabels = True, .Opacity = 0.2, .Foreground = New System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromRgb(255, 255, 255)), .Fill = New System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromRgb(50, 108, 202)), .Values = New ChartValues(Of Decimal)(symbValue)}}
            ' The axis title is the configured condition text followed by 總數, and Step = 1 on the
            ' separator puts one label under every column.
            .AxisX.Add(New Axis With {.Title = If(My.Settings.Chart1_Condition = "訊號", "訊號總數", My.Settings.Chart1_Condition & "總數"), .FontSize = 13, .HorizontalAlignment = System.Windows.HorizontalAlignment.Stretch, .Labels = New List(Of String)(symbName), .Foreground = New System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromRgb(135, 141, 150)),
                .Separator = New Separator With {.Step = 1, .IsEnabled = False, .StrokeThickness = 1, .StrokeDashArray = New System.Windows.Media.DoubleCollection(2), .Stroke = New System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromRgb(35, 48, 68))}})
            .AxisY.Add(New Axis With {.IsMerged = True, .IsEnabled = False, .ShowLabels = False,
                .Separator = New Separator With {.Step = 1, .StrokeThickness = 1, .StrokeDashArray = New System.Windows.Media.DoubleCollection(2), .Stroke = New System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromRgb(35, 48, 68))}})
        End With
        ' The chart stays hidden while its series and axes are rebuilt and is shown again only
        ' once everything is in place.
        SymbOrderChart_Reset(False)
    End Sub
    ''' <summary>
    ''' True clears the series and both axis collections and hides the chart; False only makes it
    ''' visible again, keeping whatever was built in between.
    ''' </summary>
    Public Sub SymbOrderChart_Reset(ByVal [switch] As Boolean)
        Select Case [switch]
            Case False
                CartesianChart1.Visible = True
            Case True
                With CartesianChart1
                    .Series.Clear()
                    .AxisX.Clear()
                    .AxisY.Clear()
                    .Visible = False
                End With
        End Select
    End Sub


    Public Property PointLabel As Func(Of ChartPoint, String)
    Public Sub SetSymbOrderPieChart(ByVal symbName() As String, ByVal value() As String)
        Dim myPieChartSeries As New SeriesCollection
        For i As Integer = 0 To value.Count - 1
            myPieChartSeries.Add(New Wpf.PieSeries() With {.Title = symbName(i), .FontSize = 12, .Values = New ChartValues(Of [Double])() From {
                    Convert.ToDouble(value(i))}, .DataLabels = True})
        Next
        ' Assigning a new collection replaces all slices from the previous call.
        PieChart1.Series = myPieChartSeries
    End Sub

    Public Sub PriceObject_INI()
        Try
            ' An empty filter returns every row, sorted by 序號 ascending, so cards appear in the
            ' flow panel in the saved order.
            Dim dt_Market As DataRow() = dt_Monitor.Select("", "序號 ASC")
            For i As Integer = 0 To dt_Market.Count - 1
                ' AddMode False skips the per-card placeholder removal and recount, which is done
                ' once after the loop instead. Both the change ratio and the change value are
                ' computed from 報價 against 開盤價.
                SetCreateObject_Price(False, CStr(dt_Market(i)("商品")), CDec(dt_Market(i)("報價")), GetChangeRatio(CDec(dt_Market(i)("報價")), CDec(dt_Market(i)("開盤價"))), GetChangeValue(CDec(dt_Market(i)("報價")), CDec(dt_Market(i)("開盤價"))))
            Next
            ' Tops the panel up with placeholders only after all quote cards exist.
            SetCheckPriceObjectCount()  '檢查報價框小工具狀態
        Catch ex As Exception
            ' Any failure, such as a 報價 or 開盤價 that CDec rejects, stops the loop at that row and
            ' is passed to Log_Add with its message.
            Log_Add("異常", "初始化價格元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one quote card and its child controls in code. In add mode every placeholder is
    ''' removed first and the count is redone afterwards, so placeholders are rebuilt around the new
    ''' card. For example, with a minimum of 10, four cards and six placeholders, adding a fifth
    ''' card removes all six and creates five new ones.
    ''' </summary>
    Public Sub SetCreateObject_Price(ByVal AddMode As Boolean, ByVal sSymb As String, ByVal sPrice As Decimal, ByVal sRatio As Double, ByVal sValue As String)
        If AddMode Then SetDelObject_Empty(True)    '新增元件時，取消No Signal標題

        Dim MoPn_New As Guna2Panel = New Guna2Panel 'Market Panel
        Dim MoLocaPrice As Guna2HtmlLabel = New Guna2HtmlLabel 'Market Locaton Price
        Dim MoLocaChange As Guna2HtmlLabel = New Guna2HtmlLabel 'Market Locaton 當日帳跌幅
        Dim MoLocaDay As Guna2HtmlLabel = New Guna2HtmlLabel 'Market Locaton 當日帳
        Dim MoLocaValue As Guna2HtmlLabel = New Guna2HtmlLabel 'Market Locaton 當日帳value
        Dim MoTxtPrice As Guna2TextBox = New Guna2TextBox 'Market Locaton TextBox Price
        Dim MoTxtValor As Guna2TextBox = New Guna2TextBox 'Market Locaton TextBox Ratio
        Dim MoTxtSymb As Guna2TextBox = New Guna2TextBox 'Market Locaton 商品
        Dim MoPin As Guna2CircleButton = New Guna2CircleButton  '制定置頂

        With MoPn_New
            ' This name is how the counting, removal and renumbering routines recognise a quote
            ' card and recover its symbol, so the "MoPn_" prefix must stay as it is.
            .Name = "MoPn_" & sSymb
            .Width = 208
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.Transparent
            .BackgroundImage = My.Resources.Resources.Backgroundimage_Price
            .BackgroundImageLayout = ImageLayout.Zoom

            With .ShadowDecoration
                .BorderRadius = 12
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = False
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(2, 0, 2, 3)
            End With
        End With
        ' The card is placed at the end of the flow panel before its children are configured; they
        ' are attached near the end of the method.
        FlowLayoutPanel_Price.Controls.AddRange(New Control() {MoPn_New})

        '//報價框佈局

        With MoPin
            .BackColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.FillColor = Color.FromArgb(35, 48, 68)
            .Image = My.Resources.pushpin_line
            .ImageAlign = HorizontalAlignment.Center
            .ImageSize = New System.Drawing.Size(16, 16)
            .Width = 23
            .Height = 23
            .Location = New System.Drawing.Point(8, 7)
            .Cursor = Cursors.Hand
            ' The pin button's parent is this card, which SetPushTop_Price relies on to find the
            ' card to move.
            AddHandler .Click, AddressOf SetPushTop_Price
        End With
        Guna2HtmlToolTip1.SetToolTip(MoPin, "置頂")

        With MoLocaPrice
            .Text = "報價"
            .AutoSize = False
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("微軟正黑體", 9, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 38
            .Height = 15
            .Location = New Point(30, 11)
        End With

        With MoTxtPrice
            .Name = "MoPrice_" & sSymb
            .Text = sPrice
            .AutoSize = True
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 20, FontStyle.Bold)
            .BorderColor = Color.FromArgb(35, 48, 68)
            .FillColor = Color.FromArgb(35, 48, 68)
            .HoverState.BorderColor = Color.FromArgb(35, 48, 68)
            .FocusedState.BorderColor = Color.FromArgb(35, 48, 68)
            .BorderRadius = 3
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Left
            .Width = 146
            .Height = 34
            .Location = New Point(3, 32)
        End With

        With MoTxtValor
            .Name = "MoRatio_" & sSymb
            .Text = "" & GetPositveValue(sRatio) & "%"
            .AutoSize = False
            ' A strictly positive ratio selects the first colour set for text, fill and borders;
            ' zero and negative ratios share the second set.
            .ForeColor = If(sRatio > 0, Color.FromArgb(&HF4, &H43, &H36), Color.FromArgb(&H4C, &HAF, &H50))
            .Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .BorderColor = If(sRatio > 0, Color.FromArgb(&H38, &H32, &H43), Color.FromArgb(&H27, &H3D, &H45))
            .FillColor = If(sRatio > 0, Color.FromArgb(&H38, &H32, &H43), Color.FromArgb(&H27, &H3D, &H45))
            .HoverState.BorderColor = If(sRatio > 0, Color.FromArgb(&HF4, &H43, &H36), Color.FromArgb(&H4C, &HAF, &H50))
            .FocusedState.BorderColor = If(sRatio > 0, Color.FromArgb(&HF4, &H43, &H36), Color.FromArgb(&H4C, &HAF, &H50))
            .BorderRadius = 3
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            .Width = 61
            .Height = 20
            .Location = New Point(13, 90)
        End With

        With MoLocaValue
            .Name = "MoValue_" & sSymb
            .Text = sValue
            .AutoSize = False
            .ForeColor = Color.FromArgb(&H87, &H8D, &H96)
            .Font = New Font("Segoe UI", 8, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 41
            .Height = 15
            .Location = New Point(76, 93)
        End With

        With MoLocaChange
            .Text = "當日帳跌幅"
            .AutoSize = False
            .ForeColor = Color.FromArgb(&H87, &H8D, &H96)
            .Font = New Font("Segoe UI", 8, FontStyle.Regular)
            .TextAlignment = ContentAlignment.TopLeft
            .IsSelectionEnabled = False
            .Width = 72
            .Height = 15
            .Location = New Point(121, 93)
        End With

        With MoTxtSymb
            .Text = sSymb
            .AutoSize = False
            .ForeColor = Color.FromArgb(255, 255, 255)
            .Font = New Font("Segoe UI", 8, FontStyle.Bold)
            .BorderColor = Color.FromArgb(50, 108, 202)
            .FillColor = Color.FromArgb(50, 108, 202)
            .BackColor = Color.Transparent
            .HoverState.BorderColor = Color.FromArgb(50, 108, 202)
            .FocusedState.BorderColor = Color.FromArgb(50, 108, 202)
            .BorderRadius = 8
            .ReadOnly = True
            .TextAlign = HorizontalAlignment.Center
            ' The symbol badge is 42 wide for up to four characters and grows by 10 per extra
            ' character, capped at 125 on the next line. For example, a six-character symbol gives
            ' 42 + 2*10 = 62, and thirteen characters would give 132, capped to 125.
            .Width = CInt(IIf(Len(sSymb) <= 4, 42, 42 + (Len(sSymb) - 4) * 10))
            .Width = CInt(IIf(.Width > 125, 125, .Width))
            .Height = 18
            ' Shifting the left edge by the extra width keeps the badge's right edge at 151 + 42 =
            ' 193; the 62-wide badge above starts at x = 131.
            .Location = New Point(151 - (.Width - 42), 9)
            With .ShadowDecoration
                .BorderRadius = 11
                .Color = Color.FromArgb(0, 0, 0)
                .Depth = 30
                .Enabled = True
                .Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
                .Shadow = New Padding(2, 0, 3, 3)
            End With
        End With

        MoPn_New.Controls.AddRange(New Control() {MoPin, MoLocaPrice, MoTxtPrice, MoTxtValor, MoLocaValue, MoLocaChange, MoTxtSymb})
        ' Only add mode recounts here; PriceObject_INI recounts once after its loop.
        If AddMode Then SetCheckPriceObjectCount()  '設定要補足空白的物件數量

    End Sub
    ''' <summary>
    ''' Keeps quote cards plus placeholders at a minimum count: 16 when the primary screen's working
    ''' area is wider than 1920 pixels, otherwise 10. Once quote cards alone reach that minimum,
    ''' nothing is added or removed.
    ''' </summary>
    Public Sub SetCheckPriceObjectCount()
        '制定顯示數量，小於5則要新增畫面物件
        Dim loc_PriceObjectCount As Integer = 0
        Dim loc_EmptyObjectCount As Integer = 0
        For Each loc_FLP1 In (FlowLayoutPanel_Price.Controls)
            ' Only direct children of the flow panel are counted, by the text before the first
            ' underscore.
            If loc_FLP1.Name.split("_")(0) = "MoPn" Then loc_PriceObjectCount += 1
            If loc_FLP1.Name.split("_")(0) = "MoEmpty" Then loc_EmptyObjectCount += 1
        Next
        Dim loc_strategyMondefaultCount As Integer = If(Screen.PrimaryScreen.WorkingArea.Width > 1920, 16, 10)  '設定初始數量
        If loc_PriceObjectCount < loc_strategyMondefaultCount Then
            ' Example with a minimum of 10: three cards and four placeholders give 3, so three
            ' placeholders are added; three cards and nine placeholders give -2, so two are
            ' removed. A result of 0 takes the False branch, whose loop then runs zero times.
            Dim loc_Block As Integer = (loc_strategyMondefaultCount - (loc_PriceObjectCount + loc_EmptyObjectCount))
            Select Case If(loc_Block > 0, True, False)
                Case True
                    '正數 要添加
                    Dim loc_NewName As String = Now.ToString("yyyyMMddHHmmss")
                    For i As Integer = 1 To loc_Block
                        SetCreateObject_Empty(CDbl(loc_NewName) + i)
                    Next
                Case False
                    '負數 要移除
                    For i As Integer = 1 To Abs(loc_Block)
                        ' With False, each call removes only the first placeholder it finds, so
                        ' the loop count equals the surplus.
                        SetDelObject_Empty(False)
                    Next
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Builds a placeholder card from three parts: an outer panel the same 208 by 121 size as a
    ''' quote card, a dashed-border inner panel, and a centred "No Signal" label.
    ''' </summary>
    Public Sub SetCreateObject_Empty(ByVal sName As String)
        Dim Empty_Pn As Guna2Panel = New Guna2Panel     '空白容器
        Dim Empty_Pn2 As Guna2Panel = New Guna2Panel    '空白虛線容器
        Dim lblEmpty As Guna2HtmlLabel = New Guna2HtmlLabel

        With Empty_Pn
            ' The "MoEmpty_" prefix is what SetCheckPriceObjectCount counts and SetDelObject_Empty
            ' removes.
            .Name = "MoEmpty_" & sName
            .Width = 208
            .Height = 121
            .BorderRadius = 9
            .FillColor = Color.Transparent
            .BackgroundImage = My.Resources.Resources.Backgroundimage_Price
            .BackgroundImageLayout = ImageLayout.Zoom
        End With
        FlowLayoutPanel_Price.Controls.AddRange(New Control() {Empty_Pn})

        With Empty_Pn2
            .Name = "MoEmpty2_" & sName
            .Width = 202
            .Height = 118
            .BorderRadius = 9
            .BorderThickness = 2
            .BorderStyle = Drawing2D.DashStyle.Dash
            .BorderColor = Color.FromArgb(135, 141, 150)
            .FillColor = Color.Transparent
            .Location = New Point(1, 1)
        End With

        Empty_Pn.Controls.AddRange(New Control() {Empty_Pn2})

        With lblEmpty
            .Text = "No Signal"
            .AutoSize = False
            .ForeColor = Color.FromArgb(135, 141, 150)
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .TextAlignment = ContentAlignment.TopCenter
            .IsSelectionEnabled = False
            .Width = 202
            .Height = 15
            .Location = New Point(0, 53)
        End With

        Empty_Pn2.Controls.AddRange(New Control() {lblEmpty})
    End Sub
    ''' <summary>
    ''' Removes placeholder cards from the flow panel: all of them when DelALL is True, otherwise
    ''' only the first in control order. With no placeholders, it does nothing.
    ''' </summary>
    Public Sub SetDelObject_Empty(ByVal DelALL As Boolean)
        '移除No Signal物件
        Dim Findlist As ArrayList = New ArrayList

        ' Names are collected first and removed in a second loop, because removing controls while
        ' enumerating the same Controls collection would change it mid-loop.
        For Each loc_FLP1 In FlowLayoutPanel_Price.Controls
            If loc_FLP1.Name.split("_")(0) = "MoEmpty" Then Findlist.Add(loc_FLP1.name)
        Next
        For i As Integer = 0 To Findlist.Count - 1
            Dim loc_DelCtrl As Control = FlowLayoutPanel_Price.Controls(CStr(Findlist(i)))
            FlowLayoutPanel_Price.Controls.RemoveByKey(Findlist(i))
            ' RemoveByKey only detaches the control, so it is disposed here to release the panel
            ' and its children.
            If loc_DelCtrl IsNot Nothing Then loc_DelCtrl.Dispose()
            If DelALL = False Then Exit For
        Next
    End Sub
    ''' <summary>
    ''' Click handler attached to each card's pin button; it moves that card to the front of the
    ''' flow panel and saves the new order.
    ''' </summary>
    Public Sub SetPushTop_Price(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim senderBtn As Guna.UI2.WinForms.Guna2CircleButton = CType(sender, Guna.UI2.WinForms.Guna2CircleButton)
            ' The button's parent is the quote card panel it was added to in
            ' SetCreateObject_Price.
            Dim PnParent = senderBtn.Parent
            FlowLayoutPanel_Price.Controls.SetChildIndex(PnParent, 0)
            ' Without renumbering, the next PriceObject_INI would rebuild the cards in the old 序號
            ' order.
            Call SetGroupCardSortNO_Price()
        Catch ex As Exception
            Log_Add("異常", "委派置頂商品程序，" & ex.Message, True, True)
        End Try
    End Sub
    ''' <summary>
    ''' Writes 1, 2, 3 and so on into 序號, following the current control order of the quote cards;
    ''' placeholders are skipped.
    ''' </summary>
    Public Sub SetGroupCardSortNO_Price()
        Dim loc_netxtIndex As Int16 = 1
        For Each loc_FLP In FlowLayoutPanel_Price.Controls
            If loc_FLP.Name.split("_")(0) = "MoPn" Then
                ' The symbol is the text between the first and second underscore of the card name.
                Dim getSymb As String = loc_FLP.Name.split("_")(1)
                ' Rows.Find looks the symbol up by the table's primary key.
                Dim loc_drSel As DataRow = dt_Monitor.Rows.Find(getSymb)
                ' A card with no matching row is skipped without using up a number, so the numbers
                ' stay consecutive.
                If loc_drSel Is Nothing Then Continue For
                loc_drSel.Item("序號") = loc_netxtIndex
                loc_netxtIndex += 1
            End If
        Next
    End Sub
End Class
