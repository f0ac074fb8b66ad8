' Stand-in for CsLoja.exe, the ERP's main program (a host that can't be had here). It appends
' the arguments it was started with, one start per line, to CsLoja.args.txt in the folder named
' by the environment variable CSLOJA_OUTPUT (default: its working directory), and exits.
Imports System.IO

Module CsLoja
    Sub Main(ByVal args As String())
        Dim cFolder As String = Environment.GetEnvironmentVariable("CSLOJA_OUTPUT")
        If String.IsNullOrEmpty(cFolder) Then cFolder = Environment.CurrentDirectory
        File.AppendAllText(Path.Combine(cFolder, "CsLoja.args.txt"), String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
