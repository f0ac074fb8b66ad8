' Stand-in for DevComponents.DotNetBar.Office2007Form (not served): a Form.
Namespace DevComponents.DotNetBar
    Public Class Office2007Form
        Inherits Windows.Forms.Form
    End Class
End Namespace
