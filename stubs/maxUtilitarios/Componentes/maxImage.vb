' Stand-in for maxUtilitarios.Componentes.maxImage: the images of the ERP's products, table MXIMACFI
' (product CFIPROIMA, sequence CFISEQIMA, content CFIBINIMA, folder CFIDIRIMA, extension CFIEXTIMA).
Imports maxUtilitarios.Componentes.BancoDados

Namespace maxUtilitarios.Componentes
    Public Class maxImage
        Private ReadOnly cAlias As String
        Private oConn As maxConexao

        Public Sub New(cAlias As String)
            Me.cAlias = cAlias
        End Sub

        Public Sub SetConn(oConn As maxConexao)
            Me.oConn = oConn
        End Sub

        ''' <summary>The product's images by sequence, at most nMax of them when nMax &gt; 0.</summary>
        Public Function GetImagensProduto(cProduto As Object, Optional nMax As Integer = 0, Optional cX As String = "") As DataTable
            Dim dt As New DataTable
            Using cmd = oConn.NewCommand("SELECT * FROM " & maxConexao.TableName(cAlias) & " WHERE CFIPROIMA = @p ORDER BY CFISEQIMA" & If(nMax > 0, " LIMIT " & nMax, "")), da As New Npgsql.NpgsqlDataAdapter(cmd)
                cmd.Parameters.AddWithValue("p", cProduto.ToString)
                da.Fill(dt)
            End Using
            Return dt
        End Function
    End Class
End Namespace
