' Stand-in for maxUtilitarios.Extensoes.maxArray (the maker's framework): array helpers.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxArray

        ''' <summary>Adds xValue at the end of the array (of any type, e.g. Object() or String()) when lAdd is set.</summary>
        <Extension>
        Public Sub aAdd(Of T)(ByRef aArray As T(), xValue As Object, Optional lAdd As Boolean = True)
            If Not lAdd Then Return
            If aArray Is Nothing Then aArray = {}
            ReDim Preserve aArray(aArray.Length)
            aArray(aArray.Length - 1) = CType(xValue, T)
        End Sub

        ''' <summary>Adds every value of aValues when lAdd is set.</summary>
        <Extension>
        Public Sub aAppend(Of T)(ByRef aArray As T(), aValues As Object(), Optional lAdd As Boolean = True)
            For Each xValue In aValues
                aAdd(aArray, xValue, lAdd)
            Next
        End Sub
    End Module
End Namespace
