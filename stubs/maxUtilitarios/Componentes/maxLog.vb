' Stand-in for maxUtilitarios.Componentes.maxLog (the maker's framework): appends errors to
' maxLog.txt in the folder named by INI setting [Sistema] PastaLog (default: log/ beside the program).
Namespace maxUtilitarios.Componentes
    Public Module maxLog

        Public Sub mxErrorLog(ex As Exception, Optional oX As Object = Nothing, Optional lX As Boolean = False, Optional lY As Boolean = False, Optional lZ As Boolean = False)
            mxErrorLog(ex.Source, ex.ToString(), lX, lY, lZ)
        End Sub

        Public Sub mxErrorLog(cTitulo As String, cMsg As String, Optional lX As Boolean = False, Optional lY As Boolean = False, Optional lZ As Boolean = False)
            Dim cFolder = Configuracoes.maxLojAux.maxCFGINI.HB_IniGetVar("Sistema", "PastaLog", "")
            If cFolder.Trim = "" Then cFolder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "log")
            IO.Directory.CreateDirectory(cFolder)
            SyncLock GetType(maxLog)
                IO.File.AppendAllText(IO.Path.Combine(cFolder, "maxLog.txt"), $"{Now:yyyy-MM-dd HH:mm:ss} {cTitulo}{vbCrLf}{cMsg}{vbCrLf}{vbCrLf}")
            End SyncLock
        End Sub
    End Module
End Namespace
