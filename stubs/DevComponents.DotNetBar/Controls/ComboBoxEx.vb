' Stand-in for DevComponents.DotNetBar.Controls.ComboBoxEx (not served): a ComboBox.
Namespace DevComponents.DotNetBar.Controls
    Public Class ComboBoxEx
        Inherits Windows.Forms.ComboBox

        Public Property Style As eDotNetBarStyle
        Public Property PreventEnterBeep As Boolean
    End Class
End Namespace
