' Stand-in for the Windows Script Host shortcut object (WshShortcut). Save writes the shortcut's
' properties as "Name=Value" text lines to its .lnk path, creating the folder when missing.
Imports System.IO

Public Class WshShortcut
    Public Property FullName As String
    Public Property TargetPath As String
    Public Property Arguments As String
    Public Property Description As String
    Public Property IconLocation As String
    Public Property WorkingDirectory As String
    Public Property WindowStyle As Integer

    Public Sub Save()
        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(FullName)))
        File.WriteAllLines(FullName, {"TargetPath=" & TargetPath, "Arguments=" & Arguments, "Description=" & Description,
                                      "IconLocation=" & IconLocation, "WorkingDirectory=" & WorkingDirectory, "WindowStyle=" & WindowStyle})
    End Sub
End Class
