' Stand-in for DevComponents.DotNetBar.LabelX (not served): a Label.
Namespace DevComponents.DotNetBar
    Public Class LabelX
        Inherits Windows.Forms.Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property WordWrap As Boolean

        Public Property TextAlignment As Drawing.StringAlignment
            Get
                ' Read back from TextAlign, so a TextAlign outside the middle row gives -1, a
                ' value DotNetBar's stored alignment never has.
                Return CType(Array.IndexOf({Drawing.ContentAlignment.MiddleLeft, Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.MiddleRight}, TextAlign), Drawing.StringAlignment)
            End Get
            Set(value As Drawing.StringAlignment)
                TextAlign = {Drawing.ContentAlignment.MiddleLeft, Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class
End Namespace
