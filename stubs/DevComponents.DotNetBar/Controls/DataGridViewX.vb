' Stand-in for DevComponents.DotNetBar.Controls.DataGridViewX (not served): a DataGridView.
Namespace DevComponents.DotNetBar.Controls
    Public Class DataGridViewX
        Inherits Windows.Forms.DataGridView
    End Class
End Namespace
