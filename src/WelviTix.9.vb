' Part of the WelviTix form that builds, fills and displays the group table and colors the
' strategy list grid. SetCreatGroupTable defines the schema of dt_Group, loads saved rows from an
' XML file under the DB folder when one exists, binds the table through BindingSource_Group, then
' applies column visibility and field selection. SetDataGroup adds eleven rows of random sample
' data to that same table, so SetCreatGroupTable must run first. It uses Paneltobitmap to render
' the progress bar into row images. The list grid's CellFormatting handler reads a comma-separated
' flag string for each product and turns flagged metric cells red through GetFontColor.
Imports Guna.UI2.WinForms
Imports System.Drawing.Drawing2D

Partial Public Class WelviTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its DataSource is pointed at dt_Group each time SetCreatGroupTable rebuilds the table.
    ''' </summary>
    Friend WithEvents BindingSource_Group As BindingSource
    Friend WithEvents pnGroup_Top As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' SetDataGroup uses this bar as a drawing template: it sets a random value on it, then
    ''' snapshots the bar into row images.
    ''' </summary>
    Friend WithEvents Guna2ProgressBar1 As Guna.UI2.WinForms.Guna2ProgressBar
    ''' <summary>
    ''' SetGroupObjectPanelHeigh sets its checked state so that it matches whether pnGroup_Top is
    ''' expanded.
    ''' </summary>
    Friend WithEvents ImgBtn_GroupArrow As Guna.UI2.WinForms.Guna2ImageButton

    ''' <summary>
    ''' File name under Application.StartupPath + "/DB/". When the combined path names no existing
    ''' file, SetCreatGroupTable leaves the table with no rows.
    ''' </summary>
    Dim TextXML_Group As String

    ''' <summary>
    ''' Runs for every cell the list grid formats. The product in column 4 of the row selects a flag
    ''' string, and the column's DataPropertyName picks which of its first 17 entries colors the
    ''' cell. Any failure is ignored by the empty Catch and leaves the cell's color unchanged. This
    ''' includes a header row index of -1, a bad product value, or an entry that cannot convert to
    ''' Boolean.
    ''' </summary>
    Private Sub DataGridView_List_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView_List.CellFormatting
        Try
            Dim 交易商品 As String = DataGridView_List.Rows(e.RowIndex).Cells(4).Value
            ' GV_GetNamedString is called with a default of "", so a product with no stored flags
            ' yields a single entry and stops at the next check.
            Dim strs() = GV_GetNamedString(交易商品 + "_SetOnOff", "").Split(",")
            ' Needs one entry per colored column, 17 in all. For example, "True,False" gives only
            ' 2 entries, so the handler exits and no colors change.
            If strs.Count < 17 Then Exit Sub
            Dim Font_color As Color
            ' Entries map in order: 勝率 to 0, 盈虧比 to 1, and so on through MDD to 6. Then 自訂1
            ' through 自訂10 map to 7 through 16. If strs(1) is "True", a 盈虧比 cell becomes red; if
            ' it is "False", the cell becomes white.
            Select Case DataGridView_List.Columns(e.ColumnIndex).DataPropertyName
                Case "勝率"
                    ' strs entries are strings passed to a Boolean parameter, so each relies on
                    ' implicit conversion. Text that does not convert throws, and the Catch below
                    ' absorbs the exception.
                    Font_color = GetFontColor(strs(0))
                    ' The color is written only when it differs, which avoids a style write on
                    ' every repaint of an unchanged cell.
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "盈虧比"
                    Font_color = GetFontColor(strs(1))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "期望值"
                    Font_color = GetFontColor(strs(2))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "Kelly值"
                    Font_color = GetFontColor(strs(3))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "Risk值"
                    Font_color = GetFontColor(strs(4))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "評價值"
                    Font_color = GetFontColor(strs(5))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "MDD"
                    Font_color = GetFontColor(strs(6))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂1"
                    Font_color = GetFontColor(strs(7))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂2"
                    Font_color = GetFontColor(strs(8))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂3"
                    Font_color = GetFontColor(strs(9))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂4"
                    Font_color = GetFontColor(strs(10))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂5"
                    Font_color = GetFontColor(strs(11))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂6"
                    Font_color = GetFontColor(strs(12))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂7"
                    Font_color = GetFontColor(strs(13))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂8"
                    Font_color = GetFontColor(strs(14))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂9"
                    Font_color = GetFontColor(strs(15))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
                Case "自訂10"
                    Font_color = GetFontColor(strs(16))
                    If DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor <> Font_color Then DataGridView_List.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.ForeColor = Font_color
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns a flag into a text color: False gives white and True gives red. Both Boolean cases are
    ''' covered, so the Select always returns a color.
    ''' </summary>
    Public Function GetFontColor(ByVal value As Boolean) As Color
        Select Case value
            Case False
                Return Color.FromArgb(255, 255, 255) '白色
            Case True
                Return Color.FromArgb(246, 70, 93) '紅色
        End Select

    End Function

    ''' <summary>
    ''' MouseDown on the group box fires only for clicks on the box itself, not on the grid inside
    ''' it. Clicking the frame around the list is what clears the grid's selection.
    ''' </summary>
    Private Sub Guna2GroupBox_StratetyList_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Guna2GroupBox_StratetyList.MouseDown '取消前一筆選單紀錄
        DataGridView_List.ClearSelection()
    End Sub

    ''' <summary>
    ''' Rebuilds dt_Group from scratch, so any earlier instance and its rows are dropped. Column
    ''' names here are the keys used by SetDataGroup and by the expression columns. If an exception
    ''' occurs anywhere before binding, it is logged, and the binding and column setup steps are
    ''' skipped.
    ''' </summary>
    Public Sub SetCreatGroupTable()
        Try
            dt_Group = New DataTable("Group")
            With dt_Group
                ' Image columns hold encoded image bytes, such as those produced by ImageConverter
                ' in SetDataGroup.
                .Columns.Add("選取Img", System.Type.GetType("System.Byte[]"))
                .Columns.Add("選取", System.Type.GetType("System.Int32"))
                .Columns.Add("群組", System.Type.GetType("System.String"))
                .Columns.Add("模組", System.Type.GetType("System.String"))
                .Columns.Add("商品", System.Type.GetType("System.String"))
                .Columns.Add("報價", System.Type.GetType("System.Decimal"))
                .Columns.Add("均價", System.Type.GetType("System.Decimal"))
                .Columns.Add("策略", System.Type.GetType("System.Int32"))
                .Columns.Add("上架", System.Type.GetType("System.Int32"))
                .Columns.Add("下架", System.Type.GetType("System.Int32"))
                .Columns.Add("停用", System.Type.GetType("System.Int32"))
                .Columns.Add("反向", System.Type.GetType("System.Int32"))
                .Columns.Add("Max", System.Type.GetType("System.Decimal"))
                .Columns.Add("口數", System.Type.GetType("System.Decimal"))
                .Columns.Add("損益", System.Type.GetType("System.Double"))
                .Columns.Add("淨利", System.Type.GetType("System.Double"))
                .Columns.Add("回檔", System.Type.GetType("System.Double"))
                .Columns.Add("績效開關", System.Type.GetType("System.Boolean"))
                .Columns.Add("績效權重", System.Type.GetType("System.Double"))
                .Columns.Add("損益開關", System.Type.GetType("System.Boolean"))
                .Columns.Add("損益目標", System.Type.GetType("System.Double"))
                .Columns.Add("損益增減", System.Type.GetType("System.Boolean"))
                .Columns.Add("損益倍數", System.Type.GetType("System.Double"))
                .Columns.Add("損益上限", System.Type.GetType("System.Double"))
                .Columns.Add("損益下限", System.Type.GetType("System.Double"))
                .Columns.Add("損益權重", System.Type.GetType("System.Double"))
                .Columns.Add("海龜開關", System.Type.GetType("System.Boolean"))
                .Columns.Add("海龜目標", System.Type.GetType("System.Double"))
                .Columns.Add("海龜增減", System.Type.GetType("System.Boolean"))
                .Columns.Add("海龜倍數", System.Type.GetType("System.Double"))
                .Columns.Add("海龜上限", System.Type.GetType("System.Double"))
                .Columns.Add("海龜下限", System.Type.GetType("System.Double"))
                .Columns.Add("海龜權重", System.Type.GetType("System.Double"))
                .Columns.Add("排序開關", System.Type.GetType("System.Boolean"))
                .Columns.Add("排序項目", System.Type.GetType("System.String"))
                .Columns.Add("排序方式", System.Type.GetType("System.String"))
                .Columns.Add("名次", System.Type.GetType("System.String"))
                .Columns.Add("物件順序", System.Type.GetType("System.Int32"))
                .Columns.Add("名次更新間隔", System.Type.GetType("System.Int32"))
                .Columns.Add("名次時間戳記", System.Type.GetType("System.String"))
                .Columns.Add("損益管理更新間隔", System.Type.GetType("System.Int32"))
                .Columns.Add("損益管理時間戳記", System.Type.GetType("System.String"))
                .Columns.Add("時段開關1", System.Type.GetType("System.Boolean"))
                .Columns.Add("時段開關2", System.Type.GetType("System.Boolean"))
                .Columns.Add("時段開關3", System.Type.GetType("System.Boolean"))
                .Columns.Add("交易時段1", System.Type.GetType("System.String"))
                .Columns.Add("交易時段2", System.Type.GetType("System.String"))
                .Columns.Add("交易時段3", System.Type.GetType("System.String"))
                .Columns.Add("冬令時段", System.Type.GetType("System.Boolean"))
                .Columns.Add("獲利Img", System.Type.GetType("System.Byte[]"))
                .Columns.Add("回檔Img", System.Type.GetType("System.Byte[]"))
                .Columns.Add("交易時段Img", System.Type.GetType("System.Byte[]"))
                .Columns.Add("查看Img", System.Type.GetType("System.Byte[]"))
                .Columns.Add("設定Img", System.Type.GetType("System.Byte[]"))
                ' Computed, read-only ratio columns. For example, 淨利 45000 with 回檔 30000 gives
                ' 回檔exp 1.5. A null operand gives a null result.
                Dim newColumn3 As New DataColumn("回檔exp", GetType(Double)) : newColumn3.Expression = "淨利 / 回檔" : dt_Group.Columns.Add(newColumn3)
                Dim newColumn4 As New DataColumn("損益exp", GetType(Double)) : newColumn4.Expression = "淨利 / 損益" : dt_Group.Columns.Add(newColumn4)
                .Columns.Add("部位exp", System.Type.GetType("System.Decimal"))
                .Columns.Add("開盤價", System.Type.GetType("System.Double"))
                .Columns.Add("監控報價", System.Type.GetType("System.Boolean"))
                .Columns.Add("監控分鐘", System.Type.GetType("System.String"))
                .Columns.Add("交易時段狀態", System.Type.GetType("System.Boolean"))
                .Columns.Add("獲利值", System.Type.GetType("System.String"))
                .Columns.Add("回檔值", System.Type.GetType("System.Double"))
                .Columns.Add("績效值", System.Type.GetType("System.Double"))
                .Columns.Add("序號", System.Type.GetType("System.Int64"))
                .Columns.Add("群組代碼", System.Type.GetType("System.String"))
                .Columns.Add("交易市場", System.Type.GetType("System.String"))
                .Columns.Add("交易商品", System.Type.GetType("System.String"))
                .Columns.Add("交易週期", System.Type.GetType("System.String"))
                .Columns.Add("交易類型", System.Type.GetType("System.String"))
                .Columns.Add("建議資金", System.Type.GetType("System.String"))
                .Columns.Add("限制口數", System.Type.GetType("System.String"))
                .Columns.Add("團隊介紹", System.Type.GetType("System.String"))
                .Columns.Add("策略簡介", System.Type.GetType("System.String"))
                .Columns.Add("ShortPF", System.Type.GetType("System.String"))
                .Columns.Add("勝率", System.Type.GetType("System.String"))
                .Columns.Add("盈虧比", System.Type.GetType("System.String"))
                .Columns.Add("下單指令", System.Type.GetType("System.String"))
                ' 群組 is the primary key. Adding a row whose group name already exists throws a
                ' ConstraintException instead of creating a duplicate.
                .PrimaryKey = New DataColumn() {.Columns("群組")}
            End With

            ' Saved rows are read into the schema built above. A malformed file throws here, which
            ' jumps to the Catch and leaves BindingSource_Group unbound.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "/DB/" + TextXML_Group) Then dt_Group.ReadXml(Application.StartupPath + "/DB/" + TextXML_Group)
            ' Binding happens after the load, so the bound source sees the loaded rows at once.
            BindingSource_Group.DataSource = dt_Group
            SetBtnHide_Group()
            SetSelectField_Group()
        Catch ex As Exception
            ' Records the failure with the exception message, so a failed initialisation shows up
            ' in the log instead of stopping the form.
            Log_Add("異常", "初始化群組元件，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the Group_FieldHide setting as grid column visibility. The values go straight into
    ''' Visible, so an entry of True shows its column and False hides it. For example, an 11th entry
    ''' of False hides grid column 15.
    ''' </summary>
    Public Sub SetBtnHide_Group()
        Dim Fields = My.Settings.Group_FieldHide.Split(",")
        ' Anything other than exactly 14 entries leaves every column as it is. This includes an
        ' empty setting, which splits into one entry.
        If Fields.Count <> 14 Then Exit Sub
        With DataGridView_Group
            ' Entries map to grid columns 3-12, 15, 21, 22 and 23 in that order. These are grid
            ' column indexes, not DataTable columns. Each entry must convert to Boolean, such as
            ' True or False.
            If .Columns(3).Visible <> Fields(0) Then .Columns(3).Visible = Fields(0) '0
            If .Columns(4).Visible <> Fields(1) Then .Columns(4).Visible = Fields(1)
            If .Columns(5).Visible <> Fields(2) Then .Columns(5).Visible = Fields(2)
            If .Columns(6).Visible <> Fields(3) Then .Columns(6).Visible = Fields(3)
            If .Columns(7).Visible <> Fields(4) Then .Columns(7).Visible = Fields(4)
            If .Columns(8).Visible <> Fields(5) Then .Columns(8).Visible = Fields(5)
            If .Columns(9).Visible <> Fields(6) Then .Columns(9).Visible = Fields(6)
            If .Columns(10).Visible <> Fields(7) Then .Columns(10).Visible = Fields(7)
            If .Columns(11).Visible <> Fields(8) Then .Columns(11).Visible = Fields(8)
            If .Columns(12).Visible <> Fields(9) Then .Columns(12).Visible = Fields(9) '9
            If .Columns(15).Visible <> Fields(10) Then .Columns(15).Visible = Fields(10)
            If .Columns(21).Visible <> Fields(11) Then .Columns(21).Visible = Fields(11)
            If .Columns(22).Visible <> Fields(12) Then .Columns(22).Visible = Fields(12)
            If .Columns(23).Visible <> Fields(13) Then .Columns(23).Visible = Fields(13)
        End With
    End Sub

    ''' <summary>
    ''' Adds sample rows with random values to dt_Group, which must already exist. Rows are named
    ''' TXF0 through TXF10. Because 群組 is the key, a second call throws at the first Rows.Add when
    ''' TXF0 is already present.
    ''' </summary>
    Public Sub SetDataGroup()
        Dim rd As New Random
        Dim ii As Integer = 0
        Do
            Dim newRow = dt_Group.NewRow
            ' ImageConverter.ConvertTo with a Byte[] target encodes the image into a new byte
            ' array, which is the form the image columns store.
            Dim MyIMG As New ImageConverter
            newRow("選取Img") = MyIMG.ConvertTo(My.Resources.checkbox_blank_line, System.Type.GetType("System.Byte[]")) '勾選圖片
            newRow("選取") = 0
            ' The group name doubles as the primary key value.
            newRow("群組") = "TXF" & ii
            newRow("模組") = "TXF" & ii
            newRow("商品") = "TXF"
            ' Random.Next excludes its upper bound, so 報價 falls within 10000 to 19999. The same
            ' rule applies to every rd.Next range below.
            newRow("報價") = rd.Next(10000, 20000)
            newRow("策略") = rd.Next(100, 500)
            newRow("上架") = rd.Next(100, 200)
            newRow("下架") = rd.Next(100, 500)
            newRow("停用") = rd.Next(100, 500)
            newRow("反向") = rd.Next(100, 300)
            newRow("Max") = rd.Next(300, 700)
            newRow("口數") = rd.Next(100, 700)
            newRow("損益") = rd.Next(10000, 20000)
            newRow("淨利") = rd.Next(30000, 60000)
            newRow("回檔") = rd.Next(30000, 60000)
            newRow("績效開關") = False  '績效開關
            ' NextDouble returns a value in [0, 1), and rounding keeps two decimals. For example,
            ' 0.4371 becomes 0.44, and 0.996 rounds up to 1.
            newRow("績效權重") = Math.Round(rd.NextDouble, 2)  '績效權重
            newRow("損益開關") = True  '損益開關
            newRow("損益目標") = 0.1 '損益目標
            newRow("損益增減") = False '損益增減
            newRow("損益倍數") = rd.Next(1, 100) '損益倍數
            newRow("損益上限") = 2 '損益上限
            newRow("損益下限") = 0  '損益下限
            newRow("損益權重") = Math.Round(rd.NextDouble, 2)
            newRow("海龜開關") = True  '海龜開關
            newRow("海龜目標") = 0.1  '海龜目標
            newRow("海龜增減") = False '海龜增減
            newRow("海龜倍數") = rd.Next(1, 100) '海龜倍數
            newRow("海龜上限") = 2 '海龜上限
            newRow("海龜下限") = 0  '海龜下限
            newRow("海龜權重") = Math.Round(rd.NextDouble, 2) '海龜權重
            newRow("排序開關") = True   '排序開關
            newRow("排序項目") = "損益" '排序項目
            newRow("排序方式") = "DESC" '排序方式
            newRow("名次") = rd.Next(100, 500)  '名次
            ' Order is 1-based, so the rows get 1 through 11.
            newRow("物件順序") = ii + 1  '物件順序
            newRow("名次更新間隔") = rd.Next(100, 500)   '名次更新間隔
            newRow("損益管理更新間隔") = rd.Next(100, 500)   '損益管理更新間隔
            newRow("時段開關1") = True  '時段開關1
            newRow("時段開關2") = False  '時段開關2
            newRow("時段開關3") = True '時段開關3
            newRow("交易時段1") = "08:45~13:45"  '交易時段
            newRow("交易時段2") = "08:45~13:45"  '交易時段
            newRow("交易時段3") = "08:45~13:45"  '交易時段
            ' The bar is set once per row, so the 獲利Img and 回檔Img snapshots below show the same
            ' value.
            Guna2ProgressBar1.Value = rd.Next(1, 100)
            ' The bitmap is disposed as soon as its bytes are stored in the row; only the byte
            ' array outlives the Using block.
            Using bmpProfit As Image = Paneltobitmap(Guna2ProgressBar1)
                newRow("獲利Img") = MyIMG.ConvertTo(bmpProfit, System.Type.GetType("System.Byte[]"))  '獲利Img
            End Using
            Using bmpDrawdown As Image = Paneltobitmap(Guna2ProgressBar1)
                newRow("回檔Img") = MyIMG.ConvertTo(bmpDrawdown, System.Type.GetType("System.Byte[]"))  '回檔Img
            End Using
            newRow("交易時段Img") = MyIMG.ConvertTo(My.Resources.tradON, System.Type.GetType("System.Byte[]")) '交易時段
            newRow("查看Img") = MyIMG.ConvertTo(My.Resources.eye_fill_O, System.Type.GetType("System.Byte[]")) '查看Img
            newRow("設定Img") = MyIMG.ConvertTo(My.Resources.settings_4_fill, System.Type.GetType("System.Byte[]")) '設定Img
            newRow("開盤價") = rd.Next(10000, 20000) '開盤價

            ' Rows.Add enforces the primary key on 群組. It also fills the expression columns from
            ' 淨利, 回檔 and 損益.
            dt_Group.Rows.Add(newRow) '- 這裡開始把資料塞入表內
            ' The loop stops once ii passes 10, giving eleven rows, ii 0 through 10.
            ii += 1
        Loop Until ii > 10
    End Sub

    ''' <summary>
    ''' Returns a new bitmap the size of the control, and the caller must dispose it. The control is
    ''' drawn 10 pixels to the right, so its rightmost 10 pixels are clipped and the left strip
    ''' stays blank.
    ''' </summary>
    Public Function Paneltobitmap(ByVal pnl As Control) As Image
        Dim bmpImage As New Bitmap(pnl.Width, pnl.Height)
        pnl.DrawToBitmap(bmpImage, New Rectangle(10, 0, bmpImage.Width, bmpImage.Height))
        Return bmpImage
    End Function

    ''' <summary>設定Group物件數量來展開面板高度</summary>
    ''' <param name="sCount">透過此參數來控制面板展開高度，以此控制顯示功能列數量</param>
    Public Sub SetGroupObjectPanelHeigh(ByVal sCount As Short)
        Tab_Group.SelectTab(1) '切換到群組選擇頁面
        Btn_Group_Update.Show() '顯示更新Button
        ' Fewer than 5 objects use the short height. For example, sCount 3 gives 206 and sCount 7
        ' gives 333.
        pnGroup_Top.Height = If(sCount < 5, 206, 333)
        ' 0 and 1 convert to False and True, so the arrow is checked exactly when the panel uses
        ' the taller height.
        ImgBtn_GroupArrow.Checked = If(sCount < 5, 0, 1)
    End Sub

    ''' <summary>
    ''' Returns the live table, not a copy. Changes made by a caller reach the bound grid directly.
    ''' </summary>
    Public Function GetDt_Group() As DataTable
        Return dt_Group
    End Function

    ''' <summary>
    ''' Select with no filter returns an array of the table's current rows. Deleted rows are left
    ''' out. The array is new on each call, but the rows in it are the table's own rows.
    ''' </summary>
    Public Function GetDt_GroupRows() As DataRow()
        Return dt_Group.Select()
    End Function

End Class
