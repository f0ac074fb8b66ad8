' Stand-in for DevComponents.DotNetBar.PanelEx (not served): a Panel with its style objects.
Namespace DevComponents.DotNetBar
    Public Class PanelEx
        Inherits Windows.Forms.Panel

        Public Property CanvasColor As Drawing.Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public Overrides Property Text As String
    End Class
End Namespace
