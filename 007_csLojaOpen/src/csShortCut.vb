Imports System.IO

''' <summary>
''' Atalho (.lnk) gravado pelo objeto de atalho do shell do Windows (WScript.Shell)
''' </summary>
Public Class csShortCut
    Implements IDisposable

    Private _Shell As Object = CreateObject("WScript.Shell")

    Public Property FileName As String
    Public Property DestinationFolder As String
    Public Property Arguments As String
    Public Property Description As String
    Public Property IconLocation As String
    Public Property TargetPath As String
    Public Property WorkingDirectory As String
    Public Property WindowStyle As WindowStyle

    ''' <summary>
    ''' Grava o atalho FileName.lnk na pasta destino
    ''' </summary>
    Public Sub Execute()
        Dim oLink As Object = Me._Shell.CreateShortcut(Path.Combine(Me.DestinationFolder, Me.FileName & ".lnk"))
        oLink.TargetPath = Me.TargetPath
        oLink.Arguments = Me.Arguments
        oLink.Description = Me.Description
        oLink.IconLocation = Me.IconLocation
        oLink.WorkingDirectory = Me.WorkingDirectory
        oLink.WindowStyle = CInt(Me.WindowStyle)
        oLink.Save()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me._Shell = Nothing
    End Sub
End Class

''' <summary>
''' Estilo da janela aberta pelo atalho (valores do WScript.Shell)
''' </summary>
Public Enum WindowStyle
    Normal = 1
End Enum
