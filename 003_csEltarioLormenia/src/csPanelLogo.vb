''' <summary>
''' The header panel the forms place at the top: the window's title on the house colour.
''' </summary>
Public Class csPanelLogo
    Inherits Panel

    Public Sub New()
        BackColor = Color.FromArgb(1, 65, 136)
        DoubleBuffered = True
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using oFont As New Font("Segoe UI Semibold", 14)
            TextRenderer.DrawText(e.Graphics, FindForm()?.Text, oFont, New Point(Height, (Height - oFont.Height) \ 2), Color.White)
        End Using
    End Sub
End Class
