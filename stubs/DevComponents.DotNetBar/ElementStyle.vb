' Stand-in for DevComponents.DotNetBar.ElementStyle and ColorEx (not served): the style objects the
' designers fill in; the controls keep them.
Namespace DevComponents.DotNetBar
    Public Class ColorEx
        Public Property Color As Drawing.Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>
    ''' Values are only stored here, and changing them redraws nothing; DotNetBar controls repaint
    ''' when their style changes.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property Alignment As Drawing.StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BackColor2 As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderColor As New ColorEx
        Public Property BorderSide As eBorderSide
        Public Property BorderDashStyle As Drawing.Drawing2D.DashStyle
        Public Property Font As Drawing.Font
        Public Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
        Public Property MarginLeft As Integer
    End Class
End Namespace
