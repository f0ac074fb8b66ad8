' Stand-in for maxUtilitarios.Extensoes.maxFuncoes (the maker's framework): general helpers.
Imports System.Runtime.CompilerServices

Namespace maxUtilitarios.Extensoes
    Public Module maxFuncoes

        ''' <summary>Gives the variable cDefault when it is empty, and returns it.</summary>
        <Extension>
        Public Function vDef(ByRef cValue As String, cDefault As String) As String
            If maxValid.Empty(cValue) Then cValue = cDefault
            Return cValue
        End Function

        ''' <summary>Shows a message to the user (an error icon with lErro).</summary>
        Public Sub ShowMsg(cMsg As String, Optional lErro As Boolean = False)
            Windows.Forms.MessageBox.Show(cMsg, Componentes.Configuracoes.maxSTD.SISTEMA, Windows.Forms.MessageBoxButtons.OK, If(lErro, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxIcon.Information))
        End Sub

        ''' <summary>Gives the variable dDefault when it is the empty date, and returns it.</summary>
        Public Function vDef(ByRef dValue As Date, dDefault As Date) As Date
            If maxValid.Empty(dValue) Then dValue = dDefault
            Return dValue
        End Function

        ''' <summary>The first day of the date's month.</summary>
        <Extension>
        Public Function BOM(dValue As Date) As Date
            Return New Date(dValue.Year, dValue.Month, 1)
        End Function

        ''' <summary>The last day of the date's month.</summary>
        <Extension>
        Public Function EOM(dValue As Date) As Date
            Return BOM(dValue).AddMonths(1).AddDays(-1)
        End Function

        <Extension>
        Public Function SubtractDays(dValue As Date, nDays As Integer) As Date
            Return dValue.AddDays(-nDays)
        End Function

        ''' <summary>A folder path ending with the separator ("" stays "").</summary>
        Public Function ConfPath(cPath As String) As String
            cPath = If(cPath, "").Trim
            Return If(cPath = "" OrElse cPath.EndsWith("\") OrElse cPath.EndsWith("/"), cPath, cPath & IO.Path.DirectorySeparatorChar)
        End Function
    End Module
End Namespace
