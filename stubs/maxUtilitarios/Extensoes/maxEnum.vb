' Stand-in for maxUtilitarios.Extensoes.maxEnum (the maker's framework): enum helpers.
Namespace maxUtilitarios.Extensoes
    Public Module maxEnum

        ''' <summary>An enum value's name, e.g. ViaSeparacao.</summary>
        Public Function EnumToStr(eValue As [Enum]) As String
            Return eValue.ToString()
        End Function
    End Module
End Namespace
