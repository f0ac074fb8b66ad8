' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxLojAux (the maker's framework): the INI
' file MXCFGCFI.INI, looked for beside the program, then in the working folder.
Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxLojAux

        ''' <summary>A value the ERP's web control gives the store: here INI section [WebControl].</summary>
        Public Shared Function mxWebControlInfo(cKey As String) As String
            Return maxCFGINI.HB_IniGetVar("WebControl", cKey, "")
        End Function

        Public Class maxCFGINI
            Private Shared _ini As Dictionary(Of String, String)

            Public Shared Function IniPath() As String
                For Each cDir In {AppDomain.CurrentDomain.BaseDirectory, IO.Directory.GetCurrentDirectory()}
                    For Each cName In {"MXCFGCFI.INI", "mxcfgcfi.ini"}
                        If IO.File.Exists(IO.Path.Combine(cDir, cName)) Then Return IO.Path.Combine(cDir, cName)
                    Next
                Next
                Return Nothing
            End Function

            ''' <summary>The INI entries, keyed "section|key" (case ignored); empty when there is no file.</summary>
            Public Shared ReadOnly Property hIniFile As Dictionary(Of String, String)
                Get
                    If _ini Is Nothing Then StartReadINI()
                    Return _ini
                End Get
            End Property

            Public Shared Sub StartReadINI(Optional oX As Object = Nothing, Optional oY As Object = Nothing)
                Dim ini As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Dim cPath = IniPath()
                Dim cSection = ""
                If cPath IsNot Nothing Then
                    For Each cLine In IO.File.ReadAllLines(cPath, Text.Encoding.UTF8)
                        Dim c = cLine.Trim
                        If c.StartsWith("[") AndAlso c.EndsWith("]") Then
                            cSection = c.Substring(1, c.Length - 2).Trim
                        ElseIf c.Contains("=") AndAlso Not c.StartsWith(";") Then
                            ini(cSection & "|" & c.Substring(0, c.IndexOf("=")).Trim) = c.Substring(c.IndexOf("=") + 1).Trim
                        End If
                    Next
                End If
                _ini = ini
            End Sub

            ''' <summary>Writes [cSection] cKey = cValue into the INI file (made beside the program when there is none).</summary>
            Public Shared Sub HB_IniSetVar(cSection As String, cKey As String, cValue As String)
                Dim cPath = If(IniPath(), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MXCFGCFI.INI"))
                Dim aLines = If(IO.File.Exists(cPath), IO.File.ReadAllLines(cPath, Text.Encoding.UTF8).ToList, New List(Of String))
                Dim nSec = aLines.FindIndex(Function(l) l.Trim.Equals("[" & cSection & "]", StringComparison.OrdinalIgnoreCase))
                If nSec < 0 Then
                    aLines.Add("[" & cSection & "]")
                    nSec = aLines.Count - 1
                End If
                Dim nEnd = aLines.FindIndex(nSec + 1, Function(l) l.Trim.StartsWith("["))
                If nEnd < 0 Then nEnd = aLines.Count
                Dim nKey = aLines.FindIndex(nSec + 1, nEnd - nSec - 1, Function(l) l.Contains("=") AndAlso l.Substring(0, l.IndexOf("=")).Trim.Equals(cKey, StringComparison.OrdinalIgnoreCase))
                If nKey >= 0 Then aLines(nKey) = cKey & "=" & cValue Else aLines.Insert(nEnd, cKey & "=" & cValue)
                IO.File.WriteAllLines(cPath, aLines, Text.Encoding.UTF8)
                StartReadINI()
            End Sub

            Public Shared Function HB_IniGetVar(cSection As String, cKey As String, Optional cDefault As String = "") As String
                Dim cValue As String = Nothing
                Return If(hIniFile.TryGetValue(cSection & "|" & cKey, cValue), cValue, cDefault)
            End Function
        End Class
    End Class
End Namespace
