' Stand-in for maxUtilitarios.Extensoes.maxArquivos (the maker's framework): file helpers. As on
' Windows, a file that another program holds open (mxFCreate keeps a lock on it) is not deleted.
Imports System.IO

Namespace maxUtilitarios.Extensoes
    Public Module maxArquivos

        ''' <summary>Deletes the file; False when another program holds it.</summary>
        Public Function mxFDel(cFile As String, Optional oX As Object = Nothing, Optional nX As Integer = 0) As Boolean
            If Not File.Exists(cFile) Then Return True
            Try
                Using fs As New FileStream(cFile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite Or FileShare.Delete)
                    fs.Lock(0, 1)
                    fs.Unlock(0, 1)
                End Using
                File.Delete(cFile)
                Return True
            Catch ex As IOException
                Return False
            End Try
        End Function

        ''' <summary>Creates (empties) the file and keeps it open and locked until the stream is closed.</summary>
        Public Function mxFCreate(cFile As String) As FileStream
            Dim fs As New FileStream(cFile, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite Or FileShare.Delete)
            fs.Lock(0, 1)
            Return fs
        End Function

        Public Sub mxFAddLine(cFile As String, cLine As String)
            File.AppendAllText(cFile, cLine & Environment.NewLine)
        End Sub
    End Module
End Namespace
