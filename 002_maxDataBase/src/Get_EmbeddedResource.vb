' Loads SQL scripts embedded in the executing assembly and arranges them into one ordered list for
' creating or dropping database objects. The lazy GetAll property walks four fixed name lists in a
' set sequence: custom types, base functions, application functions, then procedures and views.
' For each name it calls [Get] and tags the script text with an order number and a group number.
' ToCreate hands out that cached list as it stands, while ToDrop returns a reversed copy so the
' last-created items come first. Dispose releases the cached assembly and list.
Imports System.Text

Public Class Get_EmbeddedResource
    Implements IDisposable
    Private _myAssembly As System.Reflection.Assembly = Nothing
    ''' <summary>
    ''' Resolved once on first read and reused. Dispose resets the field, so a later read would
    ''' resolve the assembly again.
    ''' </summary>
    Private ReadOnly Property currentAssembly() As System.Reflection.Assembly
        Get
            If _myAssembly Is Nothing Then
                _myAssembly = System.Reflection.Assembly.GetExecutingAssembly()
            End If
            Return _myAssembly
        End Get
    End Property

    ''' <summary>
    ''' GetAll tags each of these with order 1 and group 1, and they lead the creation list.
    ''' </summary>
    Private Shared ReadOnly DBCustonTypes As New List(Of String) From {
        "Date_Time",
        "cs_str_ProdutosEncalhados_EST",
        "cs_str_Contas", "cs_str_PagPagamentos", "cs_str_Pedidos", "cs_str_Comissao"
    }
    ''' <summary>
    ''' GetAll tags these with order 2 and group 1.
    ''' </summary>
    Private Shared ReadOnly FuncoesPrimarias As New List(Of String) From {
        "Make_PLPGSQL", "csrel_AddWhere",
        "dtos", "iif", "IsNumeric", "IsDate", "IsDigit", "left", "first_agg", "last_agg",
        "mxDescend", "MXDIV", "NumVal", "str", "TiraMascara", "DateAdd", "DateVal", "FormatCasasDecimais", "DefWhere", "StrNumOnly",
        "dblink", "pg_file_length", "pg_file_read"
    }
    ''' <summary>
    ''' GetAll tags these with order 2 and group 2, after every item of the lists above.
    ''' </summary>
    Private Shared ReadOnly FuncoesControlShop As New List(Of String) From {
        "cfg_retorna_campo_int", "cfg_retorna_campo_text", "MULT_LOJAS", "CNX_MASTER", "CNX_OFFLINE", "CNX_ONLINE", "USA_MARKUP",
        "Percent", "CliDigConsumidor", "DataCpg", "DefineTelefone", "FormataEnderecoCompleto", "FormatNomeCliente", "nData", "Next_Date", "fNatTabAnt", "cpgParcelas", "cpgDatas", "cpgVencimentos",
        "LocPcl", "PclGetFpg", "PclValRec",
        "Lucro_Item", "Preco_Item", "Preco_TotalItem_ComDesconto", "Preco_descontos", "Preco_acrescimos", "relItePreco", "Venda_TotItens",
        "mmmDefSituacao", "iteDefineComissao", "PetDataEntregar", "PetHorario", "PetPrioridade", "PedImpValPar", "mdpCalcRec", "ffiItemInfo",
        "CalcCheques", "CalcDuplicatas", "CalcOrcamentos", "CalcPrazos", "CliDebitos", "ImpCol", "PedColImp", "CliCS", "PedImpDebitos",
        "cysaniaFazerPedido", "cysaniaGetSeqCodigo", "csafv_FazerPedido", "CalcPreco", "desExibCla", "PagGetFpg", "GetPagJur", "ValorPCL_Dinheiro", "PedCodRep", "CastDupFpg", "PedInfoVeiculo", "GetDtpMdp",
        "Clear_CPF", "csCPF_Ajusta", "InvalidCod", "valFrete", "descFrete", "ltrUnidades", "RFS_Update", "cceSequencia", "fpgDescricao"
    }

    ''' <summary>
    ''' GetAll tags these with group 2. Their order is 3 or 4, read from each script's text by
    ''' [Get]. A name with no matching resource still gets an entry, with empty text and order 3.
    ''' </summary>
    Private Shared ReadOnly ProcedureViewsControlShop As New List(Of String) From {
        "MX_GCCFI", "MX_NACFI", "MX_NUCFI",
        "MX_IBCFI", "MX_ITEPED",
        "MXFPGCFI",
        "MX_PRCFI",
        "cs_fun_mqFormula",
        "cs_rel_cfe", "cs_rel_LivrosFiscais", "cs_rel_LivrosFiscaisCupons", "cs_rel_LivrosFiscaisNotas",
        "cs_rel_ProAuditoriaPrecos", "cs_rel_ProdutosEncalhados_EST",
        "cs_fun_ListaVendas_Itens", "cs_fun_ListaVendas_Operacoes",
        "cs_imp_Reserva", "cs_imp_Romaneio",
        "cs_imp_NegativoCompras", "cs_imp_NegativoCompras_Sintetico",
        "cs_rel_VenDevolucao_Analitico", "cs_rel_VenDevolucao_Sintetico",
        "cs_bi_FormasRecebimento",
        "cs_bi_MetaVendas", "cs_bi_MetaVendas_PED", "cs_bi_MetaVendas_LOJ",
        "cs_bi_Analise_ABCFMR", "cs_bi_Analise_Vendas", "cs_rel_ProdutosFaltantes",
        "PagPagamento", "cs_rel_Contas", "cs_rel_ContasGeral", "cs_rel_ContasPagar",
        "cs_rel_ContasPagas", "cs_rel_ContasPagasParcial", "cs_rel_ContasPagasJurosAcresc",
        "cs_rel_Pedidos", "cs_rel_Pedidos_DataOperacao", "cs_rel_Pedidos_Data",
        "cs_rel_Pedidos_Loja", "cs_rel_Pedidos_OperacaoSimplificada",
        "cs_rel_Caixinhas", "cs_rel_CysaniaDescontoMatriculas",
        "cs_rel_CysaniaDescontoMatriculas_Sintetico",
        "cs_rel_DocumentosGerados", "cs_rel_MovimentoFinanceiro",
        "cs_rel_DescontosConcedidos", "cs_rel_ReceberPagar",
        "cs_rel_ApuracaoComissaoRecebida",
        "cs_rel_ApuracaoComissaoRecebidaCliente",
        "cs_rel_ApuracaoComissaoRecebidaProduto",
        "cs_rel_NotasCuponsFaturados",
        "cs_rel_VeiculosAtendidos",
        "cs_rel_ParceirosIndicantes",
        "cs_rel_ComprasPorLitragem",
        "cs_rel_Litragem",
        "cs_rel_VenAnaliseVendasReposicaoEstoque"
    }

    Private ReadOnly Property resourceName(cName As String, cExtension As String) As String
        Get
            ' Strips a trailing extension case-insensitively. For example, cName
            ' "cs_rel_Contas.SQL" with cExtension "sql" becomes "cs_rel_Contas".
            If cName.ToLower.EndsWith("." & cExtension.ToLower) Then
                Dim iRemove As Integer = cName.ToLower.LastIndexOf("." & cExtension.ToLower)
                ' The suffix is removed by position and length from the original-case string, so
                ' the rest of the name keeps its casing.
                cName = cName.Remove(iRemove, ("." & cExtension.ToLower).Count)
            End If
            ' Builds "<assembly name>.<name>.<extension>". Only a manifest resource with exactly
            ' this name is found.
            Return String.Join(".", currentAssembly.GetName.Name, cName, cExtension)
        End Get
    End Property

    ''' <summary>
    ''' Text of the embedded script &lt;name&gt;.sql (empty when there is none). For a procedure or view
    ''' (nOrder given) the order is raised: 3 for a procedure or function, 4 for a view.
    ''' </summary>
    Public Function [Get](cName As String, ByRef nOrder As Integer?) As StringBuilder
        Dim sb As New StringBuilder
        Using st = currentAssembly.GetManifestResourceStream(resourceName(cName, "sql"))
            ' A missing resource yields an empty builder, and nOrder is left unchanged.
            If st Is Nothing Then Return sb
            Using rd As New System.IO.StreamReader(st, Encoding.UTF8)
                sb.Append(rd.ReadToEnd)
            End Using
        End Using
        If nOrder.HasValue Then
            ' Adds to the caller's value rather than replacing it. Starting from 0, text
            ' containing "CREATE OR REPLACE VIEW" gives 4, while any other text (a function, a
            ' procedure or empty) gives 3.
            nOrder += If(System.Text.RegularExpressions.Regex.IsMatch(sb.ToString, "create\s+(or\s+replace\s+)?view", System.Text.RegularExpressions.RegexOptions.IgnoreCase), 4, 3)
        End If
        Return sb
    End Function

    Private _GetAll As List(Of Tuple(Of String, StringBuilder, Integer, Integer))
    Private ReadOnly Property GetAll As List(Of Tuple(Of String, StringBuilder, Integer, Integer))
        Get
            ' Built only once, and every listed script is read from the assembly on this first
            ' access.
            If _GetAll Is Nothing Then
                _GetAll = New List(Of Tuple(Of String, StringBuilder, Integer, Integer))
                For Each item In DBCustonTypes
                    ' Passing Nothing leaves the ByRef order without a value, so [Get] skips the
                    ' view test and the order stays fixed.
                    _GetAll.Add(New Tuple(Of String, StringBuilder, Integer, Integer)(item, [Get](item, Nothing), 1, 1))
                Next
                For Each item In FuncoesPrimarias
                    _GetAll.Add(New Tuple(Of String, StringBuilder, Integer, Integer)(item, [Get](item, Nothing), 2, 1))
                Next
                For Each item In FuncoesControlShop
                    _GetAll.Add(New Tuple(Of String, StringBuilder, Integer, Integer)(item, [Get](item, Nothing), 2, 2))
                Next
                Dim nOrder As Integer? = 0
                For Each item In ProcedureViewsControlShop
                    ' Must be reset each pass because [Get] adds to the ByRef value. Without the
                    ' reset, consecutive functions would get orders 3, 6, 9 and so on.
                    nOrder = 0
                    _GetAll.Add(New Tuple(Of String, StringBuilder, Integer, Integer)(item, [Get](item, nOrder), nOrder.Value, 2))
                Next

            End If
            Return _GetAll
        End Get
    End Property
    Public Function ToDrop() As List(Of Tuple(Of String, StringBuilder, Integer, Integer))
        ' A new list in reverse order, but its tuples and StringBuilders are the same objects held
        ' in the cache.
        Return GetAll.AsEnumerable.Reverse.ToList
    End Function
    Public Function ToCreate() As List(Of Tuple(Of String, StringBuilder, Integer, Integer))
        ' Returns the cached list itself, so any change a caller makes to it also shows up in
        ' later ToDrop and ToCreate results.
        Return GetAll
    End Function

    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The disposedValue flag makes repeated Dispose calls do nothing.
        If Not disposedValue Then
            If disposing Then
                _myAssembly = Nothing
                _GetAll = Nothing
            End If

            disposedValue = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Não altere este código. Coloque o código de limpeza em "Dispose(disposing As Boolean)".
        Dispose(disposing:=True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
