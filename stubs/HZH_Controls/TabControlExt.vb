' Stand-in for HZH_Controls' TabControlExt (not served by NuGet here): a WinForms TabControl that
' holds the header colours the designer sets.
Namespace HZH_Controls.Controls
    Public Class TabControlExt
        Inherits TabControl

        Public Property BorderColor As Color
        Public Property CloseBtnColor As Color
        Public Property HeadSelectedBackColor As Color
        Public Property HeadSelectedBorderColor As Color
        Public Property HeaderBackColor As Color
        Public Property IsShowCloseBtn As Boolean
        Public Property UncloseTabIndexs As Integer()
    End Class
End Namespace
