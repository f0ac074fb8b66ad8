' Stand-in for maxLib.maxECommerce.maxMagento, the Magento shop's web-service wrapper. Answers come
' from the folder of INI setting [Servicos] MAGENTO: login.json ({"version": "1.8"}, the session),
' vendas.json (sales: {"PED": [...], "ITE": [...]} in the ERP's column names, CFICODPED = the
' shop's sale id), produtos.json (Id, Codigo), categorias.json (Id, Codigo, Level, Parent,
' Name1..Name5, Ativa), grupos.json (Id, Name); erros/<operation>.txt makes that operation fail.
' What the code sends (products, stock, categories, statuses, scripts, SQL for the shop's
' database) is written to its "enviados" subfolder.
Imports System.IO
Imports maxUtilitarios
Imports Newtonsoft.Json.Linq

Namespace maxLib.maxECommerce
    Public Class maxMagento
        Private Const SERVICO As String = "MAGENTO"

        Public Property mxDadosProduto As New xDadosProduto
        Public Property mxDadosCategoria As New xDadosCategoria
        Public Property mxErro As Exception
        Public Property mxErroMsg As String = ""

        Public Function mxOpenMagento(Optional ByRef cVersao As String = Nothing, Optional ByRef oErro As Exception = Nothing) As Boolean
            Dim oLogin As JObject = maxServicoWeb.Ler(Of JObject)(SERVICO, "login.json")
            If oLogin Is Nothing Then
                oErro = New Exception("Magento: sem sessão (login.json ausente em " & maxServicoWeb.Pasta(SERVICO) & ").")
                cVersao = oErro.Message
                Return False
            End If
            cVersao = CStr(oLogin("version"))
            Return True
        End Function

        Public Sub mxCloseMagento()
        End Sub

        ''' <summary>The shop's sales not yet given a status back.</summary>
        Public Function mxMagentoListaVendas() As DataSet
            Return maxECommerce.ListaVendas(SERVICO, "E")
        End Function

        Public Sub mxMagentoUpdStatus(xVendas As DataSet)
            If xVendas.Tables("PED").Rows.Count > 0 Then Enviar("status", xVendas.Tables("PED").Rows.Cast(Of DataRow).Select(Function(r) New With {.id = r("CFICODPED").ToString, .status = "processing"}).ToList)
        End Sub

        Public Function ProdutoCarregar(Optional cCodigo As String = Nothing) As DataTable
            Dim dt As DataTable = maxServicoWeb.Ler(Of DataTable)(SERVICO, "produtos.json")
            If dt Is Nothing OrElse cCodigo Is Nothing Then Return dt
            Dim dtRet As DataTable = dt.Clone
            For Each r In dt.Select(String.Format("Codigo='{0}'", cCodigo.Replace("'", "''")))
                dtRet.ImportRow(r)
            Next
            Return dtRet
        End Function

        Public Function GruposCarregar() As DataTable
            Return maxServicoWeb.Ler(Of DataTable)(SERVICO, "grupos.json")
        End Function

        Public Function CategoriaCarregar(lWebService As Boolean) As DataTable
            Return maxServicoWeb.Ler(Of DataTable)(SERVICO, "categorias.json")
        End Function

        Public Function ProdutoAtualizar(lInsert As Boolean) As Boolean
            Return Enviar(If(lInsert, "produto_inclusao", "produto_alteracao"), mxDadosProduto)
        End Function

        Public Function ProdutoAtualizarEstoque() As Boolean
            Return Enviar("estoque", New With {.codigo = mxDadosProduto.cCodigo, .estoque = mxDadosProduto.nEstoque})
        End Function

        Public Function ProdutoExcluir(lDesabilitar As Boolean) As Boolean
            Return Enviar("produto_desabilitar", New With {.id = mxDadosProduto.cId, .codigo = mxDadosProduto.cCodigo})
        End Function

        ''' <summary>An inserted category gets the next id after those of the shop and those inserted before.</summary>
        Public Function CategoriaAtualizar(lInsert As Boolean) As Boolean
            If lInsert Then
                Dim dt As DataTable = CategoriaCarregar(True)
                Dim nMax As Integer = If(dt Is Nothing OrElse dt.Rows.Count = 0, 0, dt.Rows.Cast(Of DataRow).Max(Function(r) CInt(r("Id"))))
                mxDadosCategoria.nId = nMax + maxServicoWeb.Enviados(SERVICO, "categoria_inclusao").Length + 1
            End If
            Return Enviar(If(lInsert, "categoria_inclusao", "categoria_alteracao"), mxDadosCategoria)
        End Function

        Public Function CategoriaExcluir(lDesabilitar As Boolean) As Boolean
            Return Enviar("categoria_desabilitar", mxDadosCategoria)
        End Function

        Public Sub CategoriaExcluirSemUso(nNivel As Integer)
            Enviar("categoria_excluir_sem_uso", New With {.nivel = nNivel})
        End Sub

        Public Sub mxExecuteScriptMagento2(cScript As String)
            Enviar("script", New With {.script = cScript})
        End Sub

        Private Function Enviar(cOperacao As String, oDado As Object) As Boolean
            mxErroMsg = maxServicoWeb.Enviar(SERVICO, cOperacao, oDado)
            Return mxErroMsg = ""
        End Function

        ''' <summary>SQL meant for the shop's database is written to the folder; no rows come back.</summary>
        Public Shared Sub MagentoExecuteSql(cSql As String, ByRef dt As DataTable)
            maxServicoWeb.Gravar(SERVICO, "sql", cSql, "sql")
        End Sub

        ''' <summary>Sends the ERP's price tables (MXTPRCFI) as the shop's customer groups.</summary>
        Public Shared Sub Update_Customer_Group()
            Dim dt As DataTable = Nothing
            Using oConn As New maxUtilitarios.Componentes.BancoDados.maxConexao(, "Update_Customer_Group")
                oConn.ExecuteSQL("SELECT CFICODTPR, CFIDESTPR FROM MXTPRCFI WHERE CFICODTPR > 0 ORDER BY CFICODTPR", dt)
            End Using
            maxServicoWeb.Gravar(SERVICO, "grupos_clientes", dt)
        End Sub

        ''' <summary>
        ''' The index of the product's level path (the codes of the levels in aNiveis) among those
        ''' already met in aCatId, or -1 after adding it there, so that aCatId stays parallel to
        ''' the caller's list of id paths.
        ''' </summary>
        Public Shared Function CategoriaDefInclusao(dtUpd As DataTable, aCatId As List(Of String), aNiveis As String(), nRow As Integer) As Integer
            Dim cChave As String = String.Join("|", aNiveis.Select(Function(c) c & "=" & dtUpd.Rows(nRow)(c).ToString.Trim))
            Dim nPos As Integer = aCatId.IndexOf(cChave)
            If nPos < 0 Then aCatId.Add(cChave)
            Return nPos
        End Function

        ''' <summary>The local table, key, description and status fields of a level ("DEPARTAMENTO" or "DEP", ...).</summary>
        Public Shared Sub CategoriaDefCampos(oDS As maxPrincipal.maxDataSetRepository, cNivel As String, ByRef xTable As maxUtilitarios.Componentes.BancoDados.maxDataSet, ByRef cID As String, ByRef cDES As String, Optional ByRef cSTA As String = Nothing)
            Select Case cNivel.Trim.ToUpper
                Case "DEPARTAMENTO", "DEP"
                    xTable = oDS.MXDEPCFI : cID = "CFICODDEP" : cDES = "CFIDESDEP" : cSTA = "CFINIVDEP"
                Case "CATEGORIA", "SUBCATEGORIA", "CTG"
                    xTable = oDS.MXCTGCFI : cID = "CFICODCTG" : cDES = "CFIDESCTG" : cSTA = "CFINIVCTG"
                Case "FABRICANTE", "FAB"
                    xTable = oDS.MXFABCFI : cID = "CFICODFAB" : cDES = "CFINOMFAB" : cSTA = "CFINIVFAB"
                Case Else
                    xTable = Nothing
            End Select
        End Sub
    End Class
End Namespace
