''' <summary>
''' 群組清單的欄位顯示與排序 (Btn_Group_Filter 未選取時開啟，WelviTix.SetShowCTGroupRanking)：
''' Btn_Hide_* 按下為隱藏，由 WelviTix.SetGroupColumns 讀取並存入 My.Settings.Group_FieldHide；排序交給 WelviTix.SetGroupRanking。
''' </summary>
Public Class CTGroupRanking

    ' 排序項目 Cmb_SortItem 依序對應 dt_Group 的欄位 (預設 = 群組卡片順序 序號)
    ReadOnly SortColumns As String() = {"序號", "群組", "模組", "商品", "策略", "上架", "下架", "停用", "反向", "Max", "名次", "口數", "部位exp", "淨利"}

    ''' <summary>開啟時依 Group_FieldHide (顯示旗標，順序同 WelviTix.SetBtnHide_Group) 設定按鈕</summary>
    Private Sub CTGroupRanking_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim Fields = My.Settings.Group_FieldHide.Split(",")
        ' The setting must hold exactly 14 flags; otherwise the buttons keep their previous state.
        If Fields.Count <> 14 Then Exit Sub
        Dim Btns As Guna.UI2.WinForms.Guna2Button() = {Btn_Hide_Module, Btn_Hide_Symb, Btn_Hide_Strategy, Btn_Hide_On, Btn_Hide_Off, Btn_Hide_StopUsed, Btn_Hide_Reverse, Btn_Hide_Max, Btn_Hide_GetNo, Btn_Hide_TotalOrder, Btn_Hide_TotalProfit, Btn_Hide_Weights, Btn_Hide_PFWeights, Btn_Hide_DDWeights}
        For i = 0 To 13
            ' Stored flags mean visible, while a checked button means hidden, so "True" leaves the
            ' button unchecked.
            Btns(i).Checked = Not CBool(Fields(i))
        Next
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        SetSaveRanking()
    End Sub

    ''' <summary>套用欄位顯示與排序，關閉視窗</summary>
    Public Sub SetSaveRanking()
        ' Column visibility is applied before the ranking.
        WelviTix.SetGroupColumns()
        ' SelectedIndex -1 falls back to 序號; only sort-type index 1 gives DESC, and any other
        ' index gives ASC.
        WelviTix.SetGroupRanking(SortColumns(Math.Max(0, Cmb_SortItem.SelectedIndex)), If(Cmb_SortType.SelectedIndex = 1, "DESC", "ASC"))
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
