' When the form loads, it starts the program named by APP_TO_OPEN from the startup folder, passing
' the current workspace path as an argument, shows any start error in a message box, then closes
' itself.
Imports System.IO
Imports System.Security.Permissions

Public Class csOpen
    <SecurityPermission(SecurityAction.Assert, Flags:=SecurityPermissionFlag.AllFlags)>
    Friend Sub csOpen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim oProcessStartInfo As New System.Diagnostics.ProcessStartInfo(Path.Combine(Application.StartupPath, csFuncoes.APP_TO_OPEN))
        ' The path is wrapped in quotes so that a path with spaces stays one argument, for example
        ' /WorkSpace="C:\My Work".
        oProcessStartInfo.Arguments = csFuncoes.ARG_WORKSPACE & "=""" & csFuncoes.GetPathWorkSpace() & """"
        oProcessStartInfo.WindowStyle = ProcessWindowStyle.Maximized
        oProcessStartInfo.WorkingDirectory = Application.StartupPath
        oProcessStartInfo.UseShellExecute = True

        Try
            Call Process.Start(oProcessStartInfo)
        Catch ex As Exception
            Call MessageBox.Show(Nothing, ex.ToString(), csFuncoes.SISTEMA)
        End Try

        ' This runs after the Try, so the form closes whether or not the start succeeded.
        Me.Close()
    End Sub
End Class
