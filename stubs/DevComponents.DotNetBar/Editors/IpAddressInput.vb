' Stand-in for DevComponents.Editors.IpAddressInput (not served): a TextBox holding an IP address.
Namespace DevComponents.Editors
    Public Class IpAddressInput
        Inherits Windows.Forms.TextBox
        Implements ComponentModel.ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public Property AutoOverwrite As Boolean

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Just the raw Text here, with no check that it is an address, unlike DotNetBar's
        ''' four-part IP editor.
        ''' </summary>
        Public Property Value As String
            Get
                Return Text
            End Get
            Set(v As String)
                Text = v
            End Set
        End Property
    End Class
End Namespace
