''' <summary>
''' 新增策略 : 列出策略路徑(My.Settings.AddStrategy_Path)中尚未在策略清單的策略文字檔(30個欄位)，
''' 勾選後經由【策略新增】確認，SetSaveList 交給 WelviTix.SetAddList 加入清單。
''' </summary>
Public Class CTAddStrategy

    ''' <summary>開啟時重新讀取策略文字檔 (WelviTix.SetShowCTAddStrategy)</summary>
    Public Sub SetINI()
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
        ' Rows are rebuilt on each open, so the list reflects the current files.
        DataGridView_AddList.Rows.Clear()
        Try
            If IO.Directory.Exists(My.Settings.AddStrategy_Path) Then
                Dim Files As String() = IO.Directory.GetFiles(My.Settings.AddStrategy_Path, "*.txt")
                ' Files are in one folder, so sorting full paths orders them by file name.
                Array.Sort(Files)
                For Each FilePath As String In Files
                    Dim StrategyName As String = IO.Path.GetFileNameWithoutExtension(FilePath)
                    ' 已在策略清單中的策略不列出
                    If WelviTix.GetDt().Rows.Find(StrategyName) IsNot Nothing Then Continue For
                    ' Reads the file as one comma-separated line; Trim first removes surrounding
                    ' whitespace and line breaks.
                    Dim Msg() As String = My.Computer.FileSystem.ReadAllText(FilePath).Trim.Split(",")
                    ' Files without exactly 30 fields are skipped silently, e.g. 28 commas give 29
                    ' fields.
                    If Msg.Count <> 30 Then Continue For
                    ' 第3欄(策略)以檔名為準，監控時依策略名稱讀取 <策略>.txt
                    Msg(3) = StrategyName
                    ' Rows.Add returns the new row's index; the row shows unchecked, the name and
                    ' field 0. The rebuilt line goes in Tag for SetSaveList.
                    With DataGridView_AddList.Rows(DataGridView_AddList.Rows.Add(False, StrategyName, Msg(0)))
                        .Tag = String.Join(",", Msg)
                    End With
                Next
            End If
        Catch ex As Exception
            ' Rows read before an error stay listed.
            WelviTix.Log_Add("異常", "讀取策略檔案程序，" & ex.Message, True, False)
        End Try
        SetSelectField()
    End Sub

    Private Sub DataGridView_AddList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_AddList.CellContentClick
        ' Only the checkbox column of a data row toggles; header clicks arrive with RowIndex -1.
        If e.RowIndex < 0 Or e.ColumnIndex <> 0 Then Exit Sub
        With DataGridView_AddList.Rows(e.RowIndex).Cells(0)
            ' An unset value converts to False, so the first click checks the box.
            .Value = Not CBool(.Value)
        End With
        SetSelectField()
    End Sub

    ''' <summary>已有選取時全部取消，否則全部選取</summary>
    Private Sub Btn_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_SelectAll.Click
        ' With none selected, every row is selected; with one or more selected, every row is
        ' cleared.
        Dim SelectSwitch As Boolean = GetSelectCount() = 0
        For Each Row As DataGridViewRow In DataGridView_AddList.Rows
            Row.Cells(0).Value = SelectSwitch
        Next
        SetSelectField()
    End Sub

    Public Function GetSelectCount() As Short
        Return DataGridView_AddList.Rows.Cast(Of DataGridViewRow).Count(Function(Row) CBool(Row.Cells(0).Value))
    End Function

    ''' <summary>選取數量，文字同 WelviTix.Lab_List_SelectQty (CTActionCenter2【策略新增】讀取)</summary>
    Public Sub SetSelectField()
        Dim SelectCount As Short = GetSelectCount()
        Select Case SelectCount
            Case 0
                Btn_SelectAll.Image = My.Resources.checkbox_blank_line
                Lab_List_SelectQty.Text = "選取"
            ' Compared with the total row count; with zero rows, Case 0 matches first.
            Case DataGridView_AddList.Rows.Count
                Btn_SelectAll.Image = My.Resources.checkbox_fill
                Lab_List_SelectQty.Text = "選取" & SelectCount & "個項目"
            Case Else
                Btn_SelectAll.Image = My.Resources.checkbox_indeterminate_fill
                Lab_List_SelectQty.Text = "選取" & SelectCount & "個項目"
        End Select
    End Sub

    ''' <summary>有選取時隱藏視窗(保留背景黑幕)，開啟【策略新增】確認</summary>
    Private Sub Btn_Add_OK_Click(sender As Object, e As EventArgs) Handles Btn_Add_OK.Click
        ' The label reads exactly "選取" only when SetSelectField found nothing selected.
        If Lab_List_SelectQty.Text = "選取" Then Exit Sub
        CloseFrom(False)
        CTActionCenter2.SetActionCenter("策略新增", "", "")
    End Sub

    Private Sub Btn_Add_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Add_Cancel.Click, ImgBtn_Close.Click
        CloseFrom(True)
    End Sub

    ''' <summary>【策略新增】確定 : 勾選策略的文字檔內容(30欄)加入策略清單，新增的策略為選取狀態</summary>
    Public Sub SetSaveList()
        Dim myList As New ArrayList
        For Each Row As DataGridViewRow In DataGridView_AddList.Rows
            ' Tag holds the 30-field line built in SetINI, collected in grid order.
            If CBool(Row.Cells(0).Value) Then myList.Add(Row.Tag)
        Next
        WelviTix.SetAddList(myList, True)
    End Sub

    Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch Then CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
        ' The main window is brought forward only once no backdrop remains.
        If Not CTOpacityScreen.Visible Then WelviTix.SetBringToFront()
    End Sub

End Class
