''' <summary>
''' 群組建立/加入 : 以選取的策略建立新群組，或加入既有群組 (WelviTix.SetAddGroupShow 暫停監控後開啟)，
''' 完成後開啟【群組建立】/【群組加入】詢問是否切換群組清單。
''' </summary>
Public Class CTAddGroup

    ''' <summary>既有群組清單 (加入群組)</summary>
    Public Sub SetGroupTable()
        Cmb_Group.Items.Clear()
        ' An empty filter returns every row, and sorting by 序號 makes the combo follow the card
        ' order.
        For Each DR As DataRow In WelviTix.GetDt_Group().Select("", "序號 ASC")
            Cmb_Group.Items.Add(DR("群組"))
        Next
        If Cmb_Group.Items.Count > 0 Then Cmb_Group.SelectedIndex = 0
        TB_GroupName.Text = ""
        Lab_Msg.Text = ""
    End Sub

    ''' <summary>既有模組清單 (建立群組，可輸入新模組；空白時以群組名稱為模組)</summary>
    Public Sub SetGroupModule()
        Cmb_Module.Items.Clear()
        For Each DR As DataRow In WelviTix.GetDt_Group().Select("", "序號 ASC")
            ' Keeps each module once, e.g. three groups in module A give one entry A.
            If Not Cmb_Module.Items.Contains(DR("模組")) Then Cmb_Module.Items.Add(DR("模組"))
        Next
        ' Cleared so Btn_Creat falls back to the group name unless the user types or picks a
        ' module.
        Cmb_Module.Text = ""
    End Sub

    Public Sub SetLocationINI()
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
    End Sub

    ''' <summary>建立群組 : 名稱不可空白、不可包含 _ 、不可與群組或策略清單欄位重複，並檢查版本群組上限</summary>
    Private Sub Btn_Creat_Click(sender As Object, e As EventArgs) Handles Btn_Creat.Click
        Dim GroupName As String = TB_GroupName.Text.Trim
        With WelviTix
            ' Select Case True runs only the first matching check; each failure shows its message
            ' and leaves before anything is created.
            Select Case True
                Case GroupName = "" : Lab_Msg.Text = "請輸入群組名稱" : Exit Sub
                Case GroupName.Contains("_") : Lab_Msg.Text = "群組名稱不可包含 _" : Exit Sub
                ' Or evaluates all three lookups. The name must not match an existing group or
                ' either column that creation will add to the strategy table, because Columns.Add
                ' cannot take a duplicate column name.
                Case .GetSearchGroup(GroupName) Or .GetColumnsName(GroupName) Or .GetColumnsName(GroupName & "Ranking") : Lab_Msg.Text = "群組名稱已存在" : Exit Sub
            End Select
            ' A False result means the group limit was reached, and creation stops here.
            If Not .GetLicenceCountByAddGroup(False) Then Exit Sub           ' 超過群組上限 (已關閉此視窗)
        End With
        ' A blank module makes the group its own module, e.g. group A with no module text is saved
        ' under module A.
        SetCreatGroup(GroupName, If(Cmb_Module.Text.Trim = "", GroupName, Cmb_Module.Text.Trim))
        ' False keeps the backdrop shown for the confirmation prompt opened next.
        CloseFrom(False)
        CTActionCenter2.SetActionCenter("群組建立", GroupName, "")
    End Sub

    ''' <summary>加入既有群組</summary>
    Private Sub Btn_Add_Click(sender As Object, e As EventArgs) Handles Btn_Add.Click
        Dim GroupName As String = Cmb_Group.Text
        ' Typed text that matches no existing group is rejected with a prompt.
        If Not WelviTix.GetSearchGroup(GroupName) Then Lab_Msg.Text = "請選擇群組" : Exit Sub
        ' The count is logged before SetJoinGroup writes the group column on the selected
        ' strategies.
        WelviTix.Log_Add("群組", "加入了" & WelviTix.GetSelectCount() & "個策略【群組名稱 : " & GroupName & "】", True, False)
        SetJoinGroup(GroupName)
        CloseFrom(False)
        CTActionCenter2.SetActionCenter("群組加入", GroupName, "")
    End Sub

    ''' <summary>
    ''' 新增群組 : dt_Group 列(既有模組沿用模組規則，新模組用預設規則)、策略清單的【群組】與【群組Ranking】欄、群組卡片，
    ''' 選取策略加入群組後重新計算 (UpdateGroupData 一併加入監控商品)
    ''' </summary>
    Public Sub SetCreatGroup(GroupName As String, ModuleName As String)
        Try
            With WelviTix
                Dim dt_Group As DataTable = .GetDt_Group()
                Dim SelectRows As DataRow() = .GetDt().Select("選取='1'")
                ' Rules are copied from an existing module's first row. Replace doubles single
                ' quotes so a name like O'K stays a valid filter literal. For a new module,
                ' ModuleRows stays Nothing and the defaults apply.
                Dim ModuleRows As DataRow() = If(.GetSearchMoudle(ModuleName), dt_Group.Select("模組='" & Replace(ModuleName, "'", "''") & "'"), Nothing)
                Dim IMG As New ImageConverter
                Dim DR As DataRow = dt_Group.NewRow
                ' RuleColumns and RuleDefaults are read with the same index, so both arrays must
                ' keep the same length (31) and order.
                For i = 0 To CTAddGroupRule.RuleColumns.Count - 1
                    DR(CTAddGroupRule.RuleColumns(i)) = If(ModuleRows Is Nothing, CTAddGroupRule.RuleDefaults(i), ModuleRows(0)(CTAddGroupRule.RuleColumns(i)))
                Next
                ' Only a new module takes 名次 from the selection size, e.g. 5 selected strategies
                ' give 名次 5; a copied module keeps the rank from its rules.
                If ModuleRows Is Nothing Then DR("名次") = SelectRows.Count
                ' Images are stored as byte arrays converted by ImageConverter, so they fit in the
                ' table's columns.
                DR("選取Img") = IMG.ConvertTo(My.Resources.checkbox_blank_line, Type.GetType("System.Byte[]"))
                DR("選取") = 0
                DR("群組") = GroupName
                DR("模組") = ModuleName
                ' The product comes from the first selected strategy, which requires at least one
                ' selected row.
                DR("商品") = SelectRows(0)("商品")
                DR("策略") = SelectRows.Count
                DR("上架") = 0
                DR("Max") = 0
                DR("部位exp") = 0
                DR("查看Img") = IMG.ConvertTo(My.Resources.eye_fill_O, Type.GetType("System.Byte[]"))
                DR("設定Img") = IMG.ConvertTo(My.Resources.settings_4_fill, Type.GetType("System.Byte[]"))
                ' The next serial is the current maximum plus 1, e.g. 7 gives 8. The object order
                ' starts equal to that serial.
                DR("序號") = .SetObjetToInt(dt_Group.Compute("Max(序號)", "").ToString) + 1
                DR("物件順序") = DR("序號")
                dt_Group.Rows.Add(DR)

                ' Adds two columns per group: a text column holding the group name on each member
                ' strategy, and an Int32 column for its rank.
                .GetDt().Columns.Add(GroupName, Type.GetType("System.String"))
                .GetDt().Columns.Add(GroupName & "Ranking", Type.GetType("System.Int32"))
                .SetCreatMsgPnael_04(GroupName, DR("商品"), DR("部位exp"), CInt(.GetRatio(DR("Max"), DR("部位exp"))), DR("上架") & "/" & DR("策略"), DR("排序項目"), DR("排序方式"), DR("名次"))
                .SetGroupObjectPanelHeigh(dt_Group.Rows.Count)
                .Log_Add("群組", "新增了一個群組【群組名稱 : " & GroupName & "、模組 : " & ModuleName & "】", True, False)
                ' Joining runs only after the columns exist, because SetJoinGroup writes
                ' DR(GroupName).
                SetJoinGroup(GroupName)
                .SetSubItem()
            End With
        Catch ex As Exception
            ' Any failure is only logged; rows or columns already added before it stay in place.
            WelviTix.Log_Add("異常", "群組建立程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>選取的策略寫入群組欄位，重新計算群組並存檔</summary>
    Public Sub SetJoinGroup(GroupName As String)
        Try
            With WelviTix
                ' EndEdit then AcceptChanges commits each edit, so the rows carry no pending
                ' change state.
                For Each DR As DataRow In .GetDt().Select("選取='1'")
                    DR(GroupName) = GroupName
                    DR.EndEdit()
                    DR.AcceptChanges()
                Next
                ' Runs in this order: sync dt2, recalculate the groups, then back up.
                .Dt2Update()
                .UpdateGroupData(True)
                .SetImBackup()
            End With
        Catch ex As Exception
            WelviTix.Log_Add("異常", "群組加入程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>關閉視窗並恢復開啟前暫停的監控 (GetLicenceCountByAddGroup 超過上限時也會呼叫)</summary>
    Public Sub CloseFrom(OpacitySwitch As Boolean)
        ' False leaves the backdrop up when another prompt follows this window.
        If OpacitySwitch Then CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
        ' Resumes the monitoring that was paused before this window opened.
        WelviTix.SetOpenStartStatus("離開群組建立程序")
        ' The main window is brought forward only once no backdrop remains.
        If Not CTOpacityScreen.Visible Then WelviTix.SetBringToFront()
    End Sub

    Private Sub ImgBtn_Close_Click(sender As Object, e As EventArgs) Handles ImgBtn_Close.Click
        CloseFrom(True)
    End Sub

End Class
