' Stand-in for the Windows Script Host shell object (COM ProgId "WScript.Shell", wshom.ocx).
' There is no COM here: Microsoft.VisualBasic's CreateObject finds this class by its ProgId
' among the assemblies in the program's folder.
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell
    ''' <summary>Returns the shortcut object for the given .lnk path; Save writes it.</summary>
    Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
        Return New WshShortcut With {.FullName = PathLink}
    End Function
End Class
