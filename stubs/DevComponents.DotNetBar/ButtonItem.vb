' Stand-in for DevComponents.DotNetBar.ButtonItem (not served).
Namespace DevComponents.DotNetBar
    Public Class ButtonItem
        Inherits BaseItem
    End Class
End Namespace
