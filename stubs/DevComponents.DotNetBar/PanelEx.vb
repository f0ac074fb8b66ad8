' Stand-in for DevComponents.DotNetBar.PanelEx (not served): a Panel with its style objects; it draws
' its style's background (BackColor1), border (Border, BorderColor, BorderDashStyle) and its Text in the
' style's ForeColor, MarginLeft from the left edge, vertically centred.
Namespace DevComponents.DotNetBar
    Public Class PanelEx
        Inherits Windows.Forms.Panel

        Public Property CanvasColor As Drawing.Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The style's background colour, when set, is the panel's (and its children's) background.</summary>
        Public Overrides Property BackColor As Drawing.Color
            Get
                If Style Is Nothing OrElse Style.BackColor1.Color.IsEmpty Then Return MyBase.BackColor
                Return Style.BackColor1.Color
            End Get
            Set(value As Drawing.Color)
                MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border <> eBorderType.None Then
                Using oPen As New Drawing.Pen(Style.BorderColor.Color) With {.DashStyle = Style.BorderDashStyle}
                    e.Graphics.DrawRectangle(oPen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            Dim oCor = If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color)
            Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, Font, New Drawing.Rectangle(Style.MarginLeft, 0, Width - Style.MarginLeft, Height), oCor,
                                               Windows.Forms.TextFormatFlags.VerticalCenter Or Windows.Forms.TextFormatFlags.EndEllipsis)
        End Sub
    End Class
End Namespace
