''' <summary>背景黑幕 : 對話視窗開啟時蓋住主畫面 (WelviTix.SetOpacityScreen 顯示，對話視窗關閉時 Hide)</summary>
Public Class CTOpacityScreen
End Class
