''' <summary>
''' Splash form whose label mxMessage exposes, so that csMain can report startup progress; on load
''' it brings itself to the front.
''' </summary>
Public Class csSplash

    Public Property mxMessage As String
        Get

            Return Me.lbAtuMessage.Text

        End Get
        Set(value As String)

            Me.lbAtuMessage.Text = value

        End Set

    End Property

    Private Sub csSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.BringToFront()
        Application.DoEvents()

    End Sub

End Class
