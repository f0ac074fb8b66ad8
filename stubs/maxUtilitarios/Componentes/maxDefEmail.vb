' Stand-in for maxUtilitarios.Componentes.maxDefEmail (the maker's framework): keeps the e-mail
' address of a record (mxArq = the record's alias, mxCod = its code) in table MXEMLCFI.
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxUtilitarios.Componentes
    Public Class maxDefEmail
        Implements IDisposable

        Private ReadOnly _conn As maxConexao
        Public Property mxArq As String = ""
        Public Property mxCod As Object

        Public Sub New(oConn As maxConexao)
            _conn = oConn
        End Sub

        ''' <summary>Writes the address of type cTipo (PRI = the main one): updates the existing row or adds one.</summary>
        Public Sub Grava(cEmail As String, Optional cTipo As String = "PRI")
            Using ds As New maxDataSet(_conn, eConnection.Default, "EML")
                If ds.mxSeek({"CFIARQEML", "CFICODEML", "CFITIPEML"}, {mxArq, CDec(mxCod), cTipo}) Then
                    ds.mxLockReplace("", "CFICONEML", cEmail)
                Else
                    ds.mxAppend()
                    ds.mxReplace("CFIARQEML", mxArq)
                    ds.mxReplace("CFICODEML", mxCod)
                    ds.mxReplace("CFITIPEML", cTipo)
                    ds.mxReplace("CFICONEML", cEmail)
                    ds.mxUnlock()
                End If
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
