' Stand-in for DevComponents.DotNetBar.ExpandableSplitter (not served): a Splitter with its colours.
Namespace DevComponents.DotNetBar
    Public Class ExpandableSplitter
        Inherits Windows.Forms.Splitter

        ''' <summary>
        ''' Every colour and scheme part below is only stored; the stub paints as a plain Splitter,
        ''' unlike DotNetBar's, which draws these colours and an expand button.
        ''' </summary>
        Public Property BackColor2 As Drawing.Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property ExpandFillColor As Drawing.Color
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Drawing.Color
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Drawing.Color
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Drawing.Color
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Drawing.Color
        Public Property HotBackColor2 As Drawing.Color
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Drawing.Color
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Drawing.Color
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Drawing.Color
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Drawing.Color
        Public Property HotGripLightColorSchemePart As eColorSchemePart
        Public Property Style As eSplitterStyle
    End Class
End Namespace
