' Stand-in for maxUtilitarios.Componentes.Configuracoes.maxCFG (the maker's framework): the store's
' settings CFI<xxx>CTR, one row of table MXCTRCFI (one column per setting), loaded by StartCFG into
' the fields of the same name and written by WriteCfg. A setting without a column stays "".
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxUtilitarios.Componentes.Configuracoes
    Public Class maxCFG

        Public Sub New(Optional oX As Object = Nothing, Optional lX As Boolean = False)
        End Sub

        ''' <summary>Reads the settings row from MXCTRCFI.</summary>
        Public Sub StartCFG(Optional lX As Boolean = True)
            Load()
        End Sub

        Private Shared Sub Load()
            Dim dr As DataRow = Nothing
            Using oConn As New maxConexao(eConnection.Default, NameOf(maxCFG))
                oConn.ExecuteSQL("SELECT * FROM MXCTRCFI ORDER BY SR_RECNO LIMIT 1", dr)
            End Using
            If dr Is Nothing Then Return
            For Each fld In GetType(maxCFG).GetFields()
                If dr.Table.Columns.Contains(fld.Name) Then fld.SetValue(Nothing, If(IsDBNull(dr(fld.Name)), "", dr(fld.Name)))
            Next
        End Sub

        ''' <summary>Writes setting CFI&lt;cKey&gt;CTR and reloads the settings.</summary>
        Public Shared Sub WriteCfg(cKey As String, xValue As Object, Optional oConn As maxConexao = Nothing)
            Dim oOwn = If(oConn, New maxConexao(eConnection.Default, NameOf(WriteCfg)))
            Try
                Using cmd = oOwn.NewCommand($"UPDATE MXCTRCFI SET CFI{cKey}CTR = @v")
                    cmd.Parameters.Add(New Npgsql.NpgsqlParameter("v", NpgsqlTypes.NpgsqlDbType.Unknown) With {.Value = If(xValue, "").ToString})
                    cmd.ExecuteNonQuery()
                End Using
            Finally
                If oConn Is Nothing Then oOwn.Dispose()
            End Try
            Load()
        End Sub

        ''' <summary>Starts a group of WriteCfg calls (each writes at once here).</summary>
        Public Sub BeginWrite_CFG(cX As String)
        End Sub

        ''' <summary>Ends a group of WriteCfg calls and reloads the settings.</summary>
        Public Sub EndWrite_CFG(lX As Boolean)
            Load()
        End Sub

        Public Shared CFICEECTR As Object = ""
        Public Shared CFIDC2CTR As Object = ""
        Public Shared CFIDCPCTR As Object = ""
        Public Shared CFIDIPCTR As Object = ""
        Public Shared CFIEIRCTR As Object = ""
        Public Shared CFIICFCTR As Object = ""
        Public Shared CFIICICTR As Object = ""
        Public Shared CFIIDGCTR As Object = ""
        Public Shared CFIIDSCTR As Object = ""
        Public Shared CFIIFSCTR As Object = ""
        Public Shared CFIIFUCTR As Object = ""
        Public Shared CFIIICCTR As Object = ""
        Public Shared CFIIVECTR As Object = ""
        Public Shared CFIIVRCTR As Object = ""
        Public Shared CFIMIDCTR As Object = ""
        Public Shared CFINCGCTR As Object = ""
        Public Shared CFINLJCTR As Object = ""
        Public Shared CFINOMCTR As Object = ""
        Public Shared CFIPA4CTR As Object = ""
        Public Shared CFIPLSCTR As Object = ""
        Public Shared CFIPLUCTR As Object = ""
        Public Shared CFIRBDCTR As Object = ""
        Public Shared CFIRENCTR As Object = ""
        Public Shared CFIRPOCTR As Object = ""
        Public Shared CFIUCTCTR As Object = ""
    End Class
End Namespace
