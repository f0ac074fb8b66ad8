' Holds the settings of one print request: record number, direct printer name, optional copy count
' and a Type. The parameterless constructor keeps the defaults of 0, an empty name and Nothing.
Namespace Model
    Public Class csParamPrinter
        Public Property nRecno As Long = 0
        Public Property cNameDirectPrinter As String = ""
        Public Property nQtdCopiesDirectPrinter As Integer? = Nothing
        Public Property assemblyType As Type = Nothing

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Copies each argument as given, with no checks.
        ''' </summary>
        Public Sub New(ByVal _Recno As Long, ByVal _NameDirectPrinter As String, _QtdCopiesDirectPrinter As Integer?, _AssemblyType As Type)
            nRecno = _Recno
            cNameDirectPrinter = _NameDirectPrinter
            nQtdCopiesDirectPrinter = _QtdCopiesDirectPrinter
            assemblyType = _AssemblyType
        End Sub
    End Class
End Namespace
