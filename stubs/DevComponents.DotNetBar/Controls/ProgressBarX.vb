' Stand-in for DevComponents.DotNetBar.Controls.ProgressBarX (not served): a ProgressBar.
Namespace DevComponents.DotNetBar.Controls
    Public Class ProgressBarX
        Inherits Windows.Forms.ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextVisible As Boolean
    End Class
End Namespace
