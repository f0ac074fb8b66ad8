' Stand-in for DevComponents.DotNetBar.BaseItem (not served): an item of a button's drop-down.
Namespace DevComponents.DotNetBar
    Public Class BaseItem
        Inherits ComponentModel.Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property GlobalItem As Boolean
        Public Event Click As EventHandler

        Public Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
