''' <summary>
''' 新增訂閱 (Btn_Add_Client，或雙擊【註冊】日誌預填姓名、信箱、電話)：輸入 dt_Client 的訂閱資料，
''' 確定後以 dt_Client 的新列交給 WelviTix.SetAddClient 加入訂閱清單。
''' </summary>
Public Class CTAddClient

    ''' <summary>清空輸入；訂閱方案取自訂閱清單的方案 (群組，WelviTix.SetSubItem)</summary>
    Public Sub SetObjectINI()
        ' Clears the five free-text inputs. The quantity is reset separately to "1", so an
        ' untouched form still saves one unit.
        For Each TB As Guna.UI2.WinForms.Guna2TextBox In {TB_Name, TB_Phone, TB_Mail, TB_Account, TB_LicensCode}
            TB.Text = ""
        Next
        TB_Qty.Text = "1"
        Cmb_SubItem.Items.Clear()
        ' 第一項「訂閱方案」是清單的標題
        For i = 1 To WelviTix.Cmb_Client_SubItem.Items.Count - 1
            Cmb_SubItem.Items.Add(WelviTix.Cmb_Client_SubItem.Items(i))
        Next
        ' The first real plan is preselected only when the main list had more than its title
        ' entry; otherwise the combo stays empty and the saved plan is blank text.
        If Cmb_SubItem.Items.Count > 0 Then Cmb_SubItem.SelectedIndex = 0
    End Sub

    ''' <summary>開通日今天，到期日一個月後</summary>
    Public Sub SetDateObjectINI()
        DateTimePicker_Start.Value = Today
        ' AddMonths clamps to the last valid day, so a start on the 31st of a 30-day month's
        ' predecessor ends on the 30th.
        DateTimePicker_End.Value = Today.AddMonths(1)
    End Sub

    ''' <summary>背景黑幕，置中於主畫面</summary>
    Public Sub SetLocation()
        WelviTix.SetOpacityScreen()
        ' Centres over the main window; e.g. main Left 100, Width 1000 and this form Width 400
        ' give 100 + (1000 - 400) / 2 = 400.
        Left = WelviTix.Left + (WelviTix.Width - Width) / 2
        Top = WelviTix.Top + (WelviTix.Height - Height) / 2
        Opacity = 1
        TopMost = True
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        SetSaveClient()
    End Sub

    ''' <summary>以 dt_Client 的欄位建立訂閱 (DateCode 由 SetAddClient 產生)，加入後關閉</summary>
    Public Sub SetSaveClient()
        ' NewRow only gives a row with the client table's schema; it is not in the table until
        ' SetAddClient receives it.
        Dim DR As DataRow = WelviTix.GetClientTable().NewRow
        DR("姓名") = TB_Name.Text
        DR("電話") = TB_Phone.Text
        DR("信箱") = TB_Mail.Text
        DR("帳號") = TB_Account.Text
        DR("授權碼") = TB_LicensCode.Text
        DR("訂閱方案") = Cmb_SubItem.Text
        ' Val reads leading digits and gives 0 for non-numeric text, e.g. "3口" becomes 3 and ""
        ' becomes 0.
        DR("口數") = Val(TB_Qty.Text)
        ' Both dates are stored as yyyy/MM/dd text, not as Date values.
        DR("開通日") = Format(DateTimePicker_Start.Value, "yyyy/MM/dd")
        DR("到期日") = Format(DateTimePicker_End.Value, "yyyy/MM/dd")
        WelviTix.SetAddClient(DR)
        CloseFrom()
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        CloseFrom()
    End Sub

    Sub CloseFrom()
        CTOpacityScreen.Hide()                  ' 隱藏背景黑幕
        Opacity = 0
        Hide()
    End Sub

End Class
