' A borderless settings form that lets the user choose which columns of WelviTix's list grid are
' shown, which column it sorts by, and what the ten custom fields are called. SetBtnHide copies
' the grid's current column visibility into the thirty show toggles. After that, each show-toggle
' click goes straight to WelviTix.SetShowHide and each sort-button click goes straight to
' WelviTix.SetSort, so both take effect while the form is open. OK also renames the custom fields
' and writes names and visibility into My.Settings. OK and Cancel both hide the overlay and this
' form, then close it.
Partial Public Class CTFiter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Show buttons are toggles tied to grid columns, and Sort buttons pick a sort key. All are
    ''' declared WithEvents so that the Handles clauses below can attach the two shared click
    ''' handlers.
    ''' </summary>
    Friend WithEvents Btn_Show_OrderQty As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_AvgPrice As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_EntryDay As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_Reverse As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva10 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva9 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva8 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva7 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva6 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva5 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva4 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva3 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva2 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Sort_Eva1 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Ev As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Kelly As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Ex As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_RDD As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_MDD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_Weights As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Sort_OrderQty As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Risk As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_OnOff As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_Strategy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_Symb As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva10 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva9 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva8 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva7 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva6 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva5 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva4 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva3 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva2 As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_Eva1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ImgBtn_Arrow1 As Guna.UI2.WinForms.Guna2ImageButton
    Private WithEvents Btn_Show_Profit As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_DD As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_WinLossRatio As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_WinRatio As Guna.UI2.WinForms.Guna2Button
    Private WithEvents Btn_Show_OrderProfit As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' Ten text boxes for new custom-field names, read only by SetFiterOK. Left blank, a box keeps
    ''' the field's current sort-button label.
    ''' </summary>
    Friend WithEvents Tb_Name01 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name10 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name09 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name08 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name07 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name06 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name05 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name04 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name03 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Tb_Name02 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Sort_Max As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Show_Max As Guna.UI2.WinForms.Guna2Button


    Public Sub SetBtnHide()


        ' Each line ties one show toggle to one fixed column index of WelviTix.DataGridView_List,
        ' and the toggle is written only when it disagrees with the column. Indexes 0, 1, 3, 6, 7,
        ' 9, 10 and 13 have no toggle. Setting Checked here does not go through the Click handlers
        ' below, so this only mirrors the grid and never calls SetShowHide back.
        If Btn_Show_Symb.Checked <> WelviTix.DataGridView_List.Columns(2).Visible Then Btn_Show_Symb.Checked = WelviTix.DataGridView_List.Columns(2).Visible
        If Btn_Show_Strategy.Checked <> WelviTix.DataGridView_List.Columns(4).Visible Then Btn_Show_Strategy.Checked = WelviTix.DataGridView_List.Columns(4).Visible
        If Btn_Show_OnOff.Checked <> WelviTix.DataGridView_List.Columns(5).Visible Then Btn_Show_OnOff.Checked = WelviTix.DataGridView_List.Columns(5).Visible
        If Btn_Show_Reverse.Checked <> WelviTix.DataGridView_List.Columns(8).Visible Then Btn_Show_Reverse.Checked = WelviTix.DataGridView_List.Columns(8).Visible
        If Btn_Show_Max.Checked <> WelviTix.DataGridView_List.Columns(11).Visible Then Btn_Show_Max.Checked = WelviTix.DataGridView_List.Columns(11).Visible
        If Btn_Show_Weights.Checked <> WelviTix.DataGridView_List.Columns(12).Visible Then Btn_Show_Weights.Checked = WelviTix.DataGridView_List.Columns(12).Visible
        If Btn_Show_OrderQty.Checked <> WelviTix.DataGridView_List.Columns(14).Visible Then Btn_Show_OrderQty.Checked = WelviTix.DataGridView_List.Columns(14).Visible
        If Btn_Show_EntryDay.Checked <> WelviTix.DataGridView_List.Columns(15).Visible Then Btn_Show_EntryDay.Checked = WelviTix.DataGridView_List.Columns(15).Visible
        If Btn_Show_AvgPrice.Checked <> WelviTix.DataGridView_List.Columns(16).Visible Then Btn_Show_AvgPrice.Checked = WelviTix.DataGridView_List.Columns(16).Visible
        If Btn_Show_OrderProfit.Checked <> WelviTix.DataGridView_List.Columns(17).Visible Then Btn_Show_OrderProfit.Checked = WelviTix.DataGridView_List.Columns(17).Visible
        If Btn_Show_WinRatio.Checked <> WelviTix.DataGridView_List.Columns(18).Visible Then Btn_Show_WinRatio.Checked = WelviTix.DataGridView_List.Columns(18).Visible
        If Btn_Show_WinLossRatio.Checked <> WelviTix.DataGridView_List.Columns(19).Visible Then Btn_Show_WinLossRatio.Checked = WelviTix.DataGridView_List.Columns(19).Visible
        If Btn_Show_Ex.Checked <> WelviTix.DataGridView_List.Columns(20).Visible Then Btn_Show_Ex.Checked = WelviTix.DataGridView_List.Columns(20).Visible
        If Btn_Show_Kelly.Checked <> WelviTix.DataGridView_List.Columns(21).Visible Then Btn_Show_Kelly.Checked = WelviTix.DataGridView_List.Columns(21).Visible
        If Btn_Show_Risk.Checked <> WelviTix.DataGridView_List.Columns(22).Visible Then Btn_Show_Risk.Checked = WelviTix.DataGridView_List.Columns(22).Visible
        If Btn_Show_Ev.Checked <> WelviTix.DataGridView_List.Columns(23).Visible Then Btn_Show_Ev.Checked = WelviTix.DataGridView_List.Columns(23).Visible
        If Btn_Show_Profit.Checked <> WelviTix.DataGridView_List.Columns(24).Visible Then Btn_Show_Profit.Checked = WelviTix.DataGridView_List.Columns(24).Visible
        If Btn_Show_DD.Checked <> WelviTix.DataGridView_List.Columns(25).Visible Then Btn_Show_DD.Checked = WelviTix.DataGridView_List.Columns(25).Visible
        If Btn_Show_MDD.Checked <> WelviTix.DataGridView_List.Columns(26).Visible Then Btn_Show_MDD.Checked = WelviTix.DataGridView_List.Columns(26).Visible
        If Btn_Show_RDD.Checked <> WelviTix.DataGridView_List.Columns(27).Visible Then Btn_Show_RDD.Checked = WelviTix.DataGridView_List.Columns(27).Visible


        ' The ten custom-field toggles map in order onto columns 28 to 37; for example, Eva4 maps
        ' to 31.
        If Btn_Show_Eva1.Checked <> WelviTix.DataGridView_List.Columns(28).Visible Then Btn_Show_Eva1.Checked = WelviTix.DataGridView_List.Columns(28).Visible
        If Btn_Show_Eva2.Checked <> WelviTix.DataGridView_List.Columns(29).Visible Then Btn_Show_Eva2.Checked = WelviTix.DataGridView_List.Columns(29).Visible
        If Btn_Show_Eva3.Checked <> WelviTix.DataGridView_List.Columns(30).Visible Then Btn_Show_Eva3.Checked = WelviTix.DataGridView_List.Columns(30).Visible
        If Btn_Show_Eva4.Checked <> WelviTix.DataGridView_List.Columns(31).Visible Then Btn_Show_Eva4.Checked = WelviTix.DataGridView_List.Columns(31).Visible
        If Btn_Show_Eva5.Checked <> WelviTix.DataGridView_List.Columns(32).Visible Then Btn_Show_Eva5.Checked = WelviTix.DataGridView_List.Columns(32).Visible
        If Btn_Show_Eva6.Checked <> WelviTix.DataGridView_List.Columns(33).Visible Then Btn_Show_Eva6.Checked = WelviTix.DataGridView_List.Columns(33).Visible
        If Btn_Show_Eva7.Checked <> WelviTix.DataGridView_List.Columns(34).Visible Then Btn_Show_Eva7.Checked = WelviTix.DataGridView_List.Columns(34).Visible
        If Btn_Show_Eva8.Checked <> WelviTix.DataGridView_List.Columns(35).Visible Then Btn_Show_Eva8.Checked = WelviTix.DataGridView_List.Columns(35).Visible
        If Btn_Show_Eva9.Checked <> WelviTix.DataGridView_List.Columns(36).Visible Then Btn_Show_Eva9.Checked = WelviTix.DataGridView_List.Columns(36).Visible
        If Btn_Show_Eva10.Checked <> WelviTix.DataGridView_List.Columns(37).Visible Then Btn_Show_Eva10.Checked = WelviTix.DataGridView_List.Columns(37).Visible
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get

            Dim Params As CreateParams

            Params = MyBase.CreateParams

            ' Takes the base form's style and clears only the &H2000000 bit, leaving every other
            ' style bit as the base class set it.
            Params.Style = Params.Style And Not CInt(&H2000000)

            Return Params


        End Get
    End Property


    ''' <summary>
    ''' One handler serves all 26 sort buttons. The sender is treated as a Guna2Button, and its name
    ''' and label are turned into the key that WelviTix.SetSort receives. Sorting is applied at
    ''' once, not on OK.
    ''' </summary>
    Private Sub Btn_Sort_Strategy_Click(sender As Object, e As EventArgs) Handles Btn_Sort_Strategy.Click, Btn_Sort_Reverse.Click, Btn_Sort_Max.Click, Btn_Sort_OrderQty.Click, Btn_Sort_Weights.Click, Btn_Sort_OrderProfit.Click, Btn_Sort_WinRatio.Click, Btn_Sort_WinLossRatio.Click, Btn_Sort_Ex.Click, Btn_Sort_Kelly.Click, Btn_Sort_Risk.Click, Btn_Sort_Ev.Click, Btn_Sort_Profit.Click, Btn_Sort_DD.Click, Btn_Sort_MDD.Click, Btn_Sort_RDD.Click, Btn_Sort_Eva1.Click, Btn_Sort_Eva2.Click, Btn_Sort_Eva3.Click, Btn_Sort_Eva4.Click, Btn_Sort_Eva5.Click, Btn_Sort_Eva6.Click, Btn_Sort_Eva7.Click, Btn_Sort_Eva8.Click, Btn_Sort_Eva9.Click, Btn_Sort_Eva10.Click
        Dim DB As Guna.UI2.WinForms.Guna2Button

        DB = sender

        WelviTix.SetSort(GetBtnName(DB.Name, DB.Text))

    End Sub


    ''' <summary>
    ''' Returns the sort key for a sort button. Max, OrderQty and the ten custom buttons return
    ''' fixed keys that don't depend on their labels, because SetBtnName can relabel the custom
    ''' buttons with user text. For example, Btn_Sort_Eva3 relabelled "Alpha" still returns the
    ''' slot-3 key. Every other button returns its current Text, so changing such a label changes
    ''' the key sent to SetSort.
    ''' </summary>
    Public Function GetBtnName(name As String, text As String) As String

        Select Case name

            Case "Btn_Sort_Max" : Return "Max"
            Case "Btn_Sort_OrderQty" : Return "持倉exp"
            Case "Btn_Sort_Eva1" : Return "自訂1"
            Case "Btn_Sort_Eva2" : Return "自訂2"
            Case "Btn_Sort_Eva3" : Return "自訂3"
            Case "Btn_Sort_Eva4" : Return "自訂4"
            Case "Btn_Sort_Eva5" : Return "自訂5"
            Case "Btn_Sort_Eva6" : Return "自訂6"
            Case "Btn_Sort_Eva7" : Return "自訂7"
            Case "Btn_Sort_Eva8" : Return "自訂8"
            Case "Btn_Sort_Eva9" : Return "自訂9"
            Case "Btn_Sort_Eva10" : Return "自訂10"
            ' Reached by Strategy, Reverse, Weights, OrderProfit and the other sort buttons whose
            ' label doubles as the key.
            Case Else
                Return text
        End Select

    End Function

    ''' <summary>
    ''' One handler serves all thirty show toggles. It passes the toggle's control name, not its
    ''' label, with its current Checked state, so WelviTix.SetShowHide identifies columns by these
    ''' fixed names, even for relabelled custom fields.
    ''' </summary>
    Private Sub Btn_Show_Symb_Click(sender As Object, e As EventArgs) Handles Btn_Show_Symb.Click, Btn_Show_Strategy.Click, Btn_Show_OnOff.Click, Btn_Show_Reverse.Click, Btn_Show_Max.Click, Btn_Show_Weights.Click, Btn_Show_OrderQty.Click, Btn_Show_EntryDay.Click, Btn_Show_AvgPrice.Click, Btn_Show_OrderProfit.Click, Btn_Show_WinRatio.Click, Btn_Show_WinLossRatio.Click, Btn_Show_Ex.Click, Btn_Show_Kelly.Click, Btn_Show_Risk.Click, Btn_Show_Ev.Click, Btn_Show_Profit.Click, Btn_Show_DD.Click, Btn_Show_MDD.Click, Btn_Show_RDD.Click, Btn_Show_Eva1.Click, Btn_Show_Eva2.Click, Btn_Show_Eva3.Click, Btn_Show_Eva4.Click, Btn_Show_Eva5.Click, Btn_Show_Eva6.Click, Btn_Show_Eva7.Click, Btn_Show_Eva8.Click, Btn_Show_Eva9.Click, Btn_Show_Eva10.Click
        Dim DB As Guna.UI2.WinForms.Guna2Button
        DB = sender
        WelviTix.SetShowHide(DB.Name, DB.Checked)
    End Sub



    ''' <summary>
    ''' OK and Cancel both hide the overlay and this form first. Only OK then applies names and
    ''' visibility settings, and each path posts its own status message to WelviTix before the form
    ''' closes. Cancel does not undo sort or visibility changes already sent while the form was
    ''' open.
    ''' </summary>
    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click, Btn_Cancel.Click
        Dim activeBTN As Guna.UI2.WinForms.Guna2Button = sender
        CloseFrom(True)
        Select Case activeBTN.Name
            Case "Btn_OK"
                ' Runs after the form is hidden. Hidden controls keep their text and Checked
                ' values, so the names and states read here are still the user's.
                SetFiterOK()
                WelviTix.SetOpenStartStatus("完成排序顯示程序")
            Case Else
                WelviTix.SetOpenStartStatus("離開排序顯示程序")
        End Select
        Me.Close()


    End Sub

    ''' <summary>
    ''' With True, the overlay screen is hidden as well. WelviTix is brought to the front only when
    ''' the overlay ends up hidden, so a call with False while the overlay is showing leaves the
    ''' main form where it is. Opacity is zeroed before Hide.
    ''' </summary>
    Sub CloseFrom(OpacitySwitch As Boolean)
        If OpacitySwitch = True Then CTOpacityScreen.Hide()
        Me.Opacity = 0
        Me.Hide()
        If CTOpacityScreen.Visible = False Then WelviTix.SetBringToFront()

    End Sub

    ''' <summary>
    ''' Any exception ends this silently. Names already applied to buttons or WelviTix keep their
    ''' new values even if the settings lines are not reached.
    ''' </summary>
    Sub SetFiterOK()
        Try
            Dim N1, N2, N3, N4, N5, N6, N7, N8, N9, N10 As String

            ' A blank box falls back to the current sort-button label. For example, with Tb_Name03
            ' empty and Btn_Sort_Eva3 reading "X", N3 becomes "X", so an unchanged field keeps its
            ' name rather than being cleared.
            N1 = If(Tb_Name01.Text = "", Btn_Sort_Eva1.Text, Tb_Name01.Text)
            N2 = If(Tb_Name02.Text = "", Btn_Sort_Eva2.Text, Tb_Name02.Text)
            N3 = If(Tb_Name03.Text = "", Btn_Sort_Eva3.Text, Tb_Name03.Text)
            N4 = If(Tb_Name04.Text = "", Btn_Sort_Eva4.Text, Tb_Name04.Text)
            N5 = If(Tb_Name05.Text = "", Btn_Sort_Eva5.Text, Tb_Name05.Text)
            N6 = If(Tb_Name06.Text = "", Btn_Sort_Eva6.Text, Tb_Name06.Text)
            N7 = If(Tb_Name07.Text = "", Btn_Sort_Eva7.Text, Tb_Name07.Text)
            N8 = If(Tb_Name08.Text = "", Btn_Sort_Eva8.Text, Tb_Name08.Text)
            N9 = If(Tb_Name09.Text = "", Btn_Sort_Eva9.Text, Tb_Name09.Text)
            N10 = If(Tb_Name10.Text = "", Btn_Sort_Eva10.Text, Tb_Name10.Text)

            ' Buttons are relabelled before WelviTix and the settings get the same ten names, so
            ' all three hold identical text.
            SetBtnName(N1, N2, N3, N4, N5, N6, N7, N8, N9, N10)
            WelviTix.SetFieldName(N1, N2, N3, N4, N5, N6, N7, N8, N9, N10)

            ' The ten names are stored as one comma-joined string in slot order 1 to 10. Anything
            ' that reads it back must split it in that same order.
            My.Settings.List_FieldName = N1 & "," & N2 & "," & N3 & "," & N4 & "," & N5 & "," & N6 & "," & N7 & "," & N8 & "," & N9 & "," & N10
            ' Thirty Boolean states are joined as "True"/"False" text in the same order SetBtnHide
            ' lists its columns: the twenty standard toggles first, then Eva1 to Eva10. A reader
            ' must keep this order to restore the right columns.
            My.Settings.List_FieldHide = Btn_Show_Symb.Checked & "," & Btn_Show_Strategy.Checked & "," & Btn_Show_OnOff.Checked & "," & Btn_Show_Reverse.Checked & "," & Btn_Show_Max.Checked & "," & Btn_Show_Weights.Checked & "," & Btn_Show_OrderQty.Checked & "," & Btn_Show_EntryDay.Checked & "," & Btn_Show_AvgPrice.Checked & "," & Btn_Show_OrderProfit.Checked & "," & Btn_Show_WinRatio.Checked & "," & Btn_Show_WinLossRatio.Checked & "," & Btn_Show_Ex.Checked & "," & Btn_Show_Kelly.Checked & "," & Btn_Show_Risk.Checked & "," & Btn_Show_Ev.Checked & "," &
                                          Btn_Show_Profit.Checked & "," & Btn_Show_DD.Checked & "," & Btn_Show_MDD.Checked & "," & Btn_Show_RDD.Checked & "," & Btn_Show_Eva1.Checked & "," & Btn_Show_Eva2.Checked & "," & Btn_Show_Eva3.Checked & "," & Btn_Show_Eva4.Checked & "," & Btn_Show_Eva5.Checked & "," & Btn_Show_Eva6.Checked & "," & Btn_Show_Eva7.Checked & "," & Btn_Show_Eva8.Checked & "," & Btn_Show_Eva9.Checked & "," & Btn_Show_Eva10.Checked
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Puts each non-empty name on both the sort and the show button of its slot, so the two
    ''' buttons always carry the same label. An empty name leaves both labels unchanged. A label is
    ''' written only when it differs from the name.
    ''' </summary>
    Sub SetBtnName(N1 As String, N2 As String, N3 As String, N4 As String, N5 As String, N6 As String, N7 As String, N8 As String, N9 As String, N10 As String)
        If N1 <> "" And Not Btn_Sort_Eva1.Text = N1 Then Btn_Sort_Eva1.Text = N1
        If N2 <> "" And Not Btn_Sort_Eva2.Text = N2 Then Btn_Sort_Eva2.Text = N2
        If N3 <> "" And Not Btn_Sort_Eva3.Text = N3 Then Btn_Sort_Eva3.Text = N3
        If N4 <> "" And Not Btn_Sort_Eva4.Text = N4 Then Btn_Sort_Eva4.Text = N4
        If N5 <> "" And Not Btn_Sort_Eva5.Text = N5 Then Btn_Sort_Eva5.Text = N5
        If N6 <> "" And Not Btn_Sort_Eva6.Text = N6 Then Btn_Sort_Eva6.Text = N6
        If N7 <> "" And Not Btn_Sort_Eva7.Text = N7 Then Btn_Sort_Eva7.Text = N7
        If N8 <> "" And Not Btn_Sort_Eva8.Text = N8 Then Btn_Sort_Eva8.Text = N8
        If N9 <> "" And Not Btn_Sort_Eva9.Text = N9 Then Btn_Sort_Eva9.Text = N9
        If N10 <> "" And Not Btn_Sort_Eva10.Text = N10 Then Btn_Sort_Eva10.Text = N10

        ' The show buttons get the same names. Their labels are only display text, because
        ' Btn_Show_Symb_Click sends control names, and GetBtnName uses fixed keys for the custom
        ' sort slots.
        If N1 <> "" And Not Btn_Show_Eva1.Text = N1 Then Btn_Show_Eva1.Text = N1
        If N2 <> "" And Not Btn_Show_Eva2.Text = N2 Then Btn_Show_Eva2.Text = N2
        If N3 <> "" And Not Btn_Show_Eva3.Text = N3 Then Btn_Show_Eva3.Text = N3
        If N4 <> "" And Not Btn_Show_Eva4.Text = N4 Then Btn_Show_Eva4.Text = N4
        If N5 <> "" And Not Btn_Show_Eva5.Text = N5 Then Btn_Show_Eva5.Text = N5
        If N6 <> "" And Not Btn_Show_Eva6.Text = N6 Then Btn_Show_Eva6.Text = N6
        If N7 <> "" And Not Btn_Show_Eva7.Text = N7 Then Btn_Show_Eva7.Text = N7
        If N8 <> "" And Not Btn_Show_Eva8.Text = N8 Then Btn_Show_Eva8.Text = N8
        If N9 <> "" And Not Btn_Show_Eva9.Text = N9 Then Btn_Show_Eva9.Text = N9
        If N10 <> "" And Not Btn_Show_Eva10.Text = N10 Then Btn_Show_Eva10.Text = N10

    End Sub


    ''' <summary>
    ''' The image button's checked state is flipped here by hand and drives the form height. Checked
    ''' gives 418 and unchecked 379, so the form grows or shrinks by 39 pixels to show or hide the
    ''' lower area.
    ''' </summary>
    Private Sub ImgBtn_Arrow1_Click(sender As Object, e As EventArgs) Handles ImgBtn_Arrow1.Click

        ImgBtn_Arrow1.Checked = Not ImgBtn_Arrow1.Checked

        Select Case ImgBtn_Arrow1.Checked
            Case False
                Me.Height = 379
            Case True
                Me.Height = 418

        End Select


    End Sub

    ''' <summary>
    ''' Pressing the mouse on this panel raises WelviTix, not this form.
    ''' </summary>
    Private Sub Guna2Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Guna2Panel1.MouseDown
        WelviTix.BringToFront()
    End Sub


End Class
