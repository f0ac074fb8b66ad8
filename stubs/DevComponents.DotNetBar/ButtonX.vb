' Stand-in for DevComponents.DotNetBar.ButtonX (not served): a Button; its visible sub-items drop
' down as a menu when it is clicked.
Namespace DevComponents.DotNetBar
    Public Class ButtonX
        Inherits Windows.Forms.Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String = ""
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If SubItems.Count = 0 Then Return
            Dim menu As New Windows.Forms.ContextMenuStrip
            For Each item In SubItems.Where(Function(i) i.Visible)
                Dim it = item
                menu.Items.Add(it.Text, Nothing, Sub() it.RaiseClick())
            Next
            menu.Show(Me, New Drawing.Point(0, Height))
        End Sub
    End Class
End Namespace
