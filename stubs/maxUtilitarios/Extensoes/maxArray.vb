' Stand-in for maxUtilitarios.Extensoes.maxArray (the maker's framework): array helpers.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxArray

        ''' <summary>Adds xValue at the end of the array when lAdd is set.</summary>
        <Extension>
        Public Sub aAdd(ByRef aArray As Object(), xValue As Object, Optional lAdd As Boolean = True)
            If Not lAdd Then Return
            If aArray Is Nothing Then aArray = {}
            ReDim Preserve aArray(aArray.Length)
            aArray(aArray.Length - 1) = xValue
        End Sub
    End Module
End Namespace
