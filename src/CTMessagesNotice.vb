''' <summary> 異常通知清單 (日期, 時間, 訊息, DateCode)：與群組通知清單相同，只換標題 </summary>
Public Class CTMessagesNotice
    Inherits CTMessages

    Public Sub New()
        Lab_Title.Text = "異常通知"
        Name = "CTMessagesNotice"
    End Sub
End Class
