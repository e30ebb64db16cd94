' Declares DataGridView column fields for the WelviTix form, both text and image columns, plus a
' nested DropControl class that holds one Control given at construction. Friend WithEvents makes
' the columns reachable within the assembly and lets methods of the class handle their events
' through Handles clauses.
Partial Class WelviTix
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn7 As DataGridViewImageColumn
    Friend WithEvents Column55 As DataGridViewTextBoxColumn
    Friend WithEvents Column56 As DataGridViewImageColumn
    Friend WithEvents Column57 As DataGridViewImageColumn
    Friend WithEvents Column59 As DataGridViewImageColumn
    Friend WithEvents Column58 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' DropControl only carries a Control, and its property is read-write, so the held control can
    ''' be swapped after construction.
    ''' </summary>
    Public Class DropControl
        Sub New(control As Control)
            ' Me is required because VB names are case-insensitive, so the parameter control hides
            ' the property; without Me the value would be assigned back to the parameter and the
            ' property would stay Nothing.
            Me.Control = control
        End Sub
        Property Control As Control
    End Class


End Class
