' Stand-in for DevComponents.DotNetBar.Controls.TextBoxX (not served): a TextBox.
Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits Windows.Forms.TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean
    End Class
End Namespace
