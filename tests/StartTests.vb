''' <summary>
''' Checks the main window after start, through AppFixture.Run: the main window must be visible
''' while the CTLogin form is hidden. Each navigation button name passed to SetSelectPage must then
''' leave the matching page selected in Tab_Home.
''' </summary>
<Collection("App")>
Public Class StartTests
    <Fact>
    Public Sub GrantedLoginShowsMainWindowWithEveryPage()
        AppFixture.Run(Sub()
                           Dim Main = AppFixture.Main
                           Assert.True(Main.Visible)
                           Assert.False(My.MyProject.Forms.CTLogin.Visible)
                           ' Each entry pairs a button name with its page name, separated by a
                           ' colon that the loop below splits on.
                           Dim Pages = {"Btn_Monitor:Page_Monitor", "Btn_Client:Page_Client", "Btn_ST_List:Page_ListST", "Btn_ST_Group:Page_GroupST", "Btn_Od_System:Page_Orders_System",
                                        "Btn_Od_Signal:Page_Orders_Signal", "Btn_Logs:Page_Logs", "Btn_Setup:Page_Setup", "Btn_Version:Page_Version", "Btn_Account:Page_Account"}
                           For Each p In Pages
                               Main.SetSelectPage(p.Split(":"c)(0))
                               Application.DoEvents()
                               Assert.Equal(p.Split(":"c)(1), Main.Tab_Home.SelectedTab.Name)
                           Next
                       End Sub)
    End Sub
End Class
