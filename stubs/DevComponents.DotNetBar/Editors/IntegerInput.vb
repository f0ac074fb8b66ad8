' Stand-in for DevComponents.Editors.IntegerInput (not served): a NumericUpDown of whole numbers.
Namespace DevComponents.Editors
    ''' <summary>
    ''' Setting Value below 0 throws here, because NumericUpDown's Minimum stays 0.
    ''' </summary>
    Public Class IntegerInput
        Inherits Windows.Forms.NumericUpDown

        Public Class InputButton
            Public Property Shortcut As DotNetBar.eShortcut
        End Class

        Public Sub New()
            Maximum = Integer.MaxValue
        End Sub

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButton

        ''' <summary>
        ''' Ignored here: the spin buttons always show, while in DotNetBar false hides them.
        ''' </summary>
        Public Property ShowUpDown As Boolean = True

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(v As Integer)
                MyBase.Value = v
            End Set
        End Property
    End Class
End Namespace
