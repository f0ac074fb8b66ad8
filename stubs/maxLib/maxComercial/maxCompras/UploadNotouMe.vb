' Stand-in for maxLib.maxComercial.maxCompras.UploadNotouMe, the maker's upload to Notou.Me that
' csIntegraNotasEntrada calls after each download. The caller hands it nothing and nothing in the
' code tells what it would send, so the stand-in sends nothing.
Namespace maxLib.maxComercial.maxCompras
    Public Module UploadNotouMe
        Public Sub Execute_UploadNotouMe()
        End Sub
    End Module
End Namespace
