' Loads the data for printing one reservation order and sets up the shared report printer with its
' layout and data sources. The order comes from the record number in mxParametros, which
' DefPrimaryKey turns into the code and store values CFICODPED and CFINLJPED the first time either
' is read. GetDados picks a path from the CFIPA4CTR setting: when FoundStr matches it against
' "2|3", it fetches a DataSet from a web service and adds its tables as sources directly.
' Otherwise it runs a stored procedure, and AddBind turns each row into an item in lstReservas.
' GenerateRDLC must run afterwards and take the same branch to set the title, the layout file and
' the remaining sources.
Option Compare Text

Imports csPrintServer.Model
Imports maxUtilitarios.Extensoes
Imports System.Data
Imports Devart.Data.PostgreSql
Imports maxLib
Imports maxLib.maxComercial
Imports maxLib.maxGerencial.maxRelPropriedades
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Modelos
Imports System.Linq

Namespace DAO
    Public Class csRelImpPedDAO
        Inherits csRelImpDAO

#Region "Vars"
        ''' <summary>
        ''' Starts at Decimal.MinValue and stays there until DefPrimaryKey stores the order code
        ''' read from MXPEDCFI.
        ''' </summary>
        Private _CFICODPED As Decimal = Decimal.MinValue
        Private _CFINLJPED As Decimal = Decimal.MinValue
        ''' <summary>
        ''' AddBind appends the rows read from the procedure here. The list is created once per
        ''' instance and never cleared, so a second GetDados call adds its rows after the first
        ''' ones.
        ''' </summary>
        Protected Friend lstReservas As New List(Of Object)
        ''' <summary>
        ''' Only the default branch of GenerateRDLC assigns this, as a one-element list from
        ''' GenerateBaseParameters.
        ''' </summary>
        Protected Friend lstParams As List(Of Object)
        ''' <summary>
        ''' Set only by GetDadosClienteLorrevan and empty until then. GenerateRDLC uses it as the
        ''' layout file in the Lorrevan branch.
        ''' </summary>
        Private _relatorioLorrevan As String = String.Empty
#End Region

#Region "Props"
        Protected ReadOnly Property CFICODPED As Decimal
            Get
                ' DefPrimaryKey sets both key fields in one query, so the first read of either
                ' property loads both. With mxParametros set to Nothing, the initial value is
                ' returned unchanged.
                If _CFICODPED.mxIsNull AndAlso mxParametros IsNot Nothing Then
                    DefPrimaryKey()
                End If
                Return _CFICODPED
            End Get
        End Property
        Protected ReadOnly Property CFINLJPED As Decimal
            Get
                If _CFINLJPED.mxIsNull AndAlso mxParametros IsNot Nothing Then
                    DefPrimaryKey()
                End If
                Return _CFINLJPED
            End Get
        End Property
        ''' <summary>
        ''' Overridable so a subclass can name another procedure. ExecuteSQL calls it with the
        ''' P_CODPED and P_NLJPED parameters from SetParameters.
        ''' </summary>
        Protected Overridable ReadOnly Property cProcedure As String
            Get
                Return "cs_imp_Reserva"
            End Get
        End Property
        Protected Overrides ReadOnly Property URL As String
            Get
                ' Builds the URL from the runtime type name, the record number and both key
                ' values. Reading it can therefore trigger the key lookup.
                Return maxConv.DefineURL(Me.GetType.Name,
                                         {New sValues("SR_RECNO", maxConv.NumToStr(mxParametros.nRecno)),
                                          New sValues("CFICODPED", CFICODPED),
                                          New sValues("CFINLJPED", CFINLJPED)}.ToList,
                                         True)
            End Get
        End Property
#End Region

        Public Sub New(ByRef localReport As Microsoft.Reporting.WinForms.ReportViewer)
            MyBase.new(localReport)
        End Sub

        ''' <summary>
        ''' Copies each named column of the reader's current row onto the given item and returns
        ''' that same instance. Every column listed must exist in the procedure's result, or
        ''' reader.Item fails for the missing name. It is Overridable and typed on the interface, so
        ''' a subclass can pass another item type and read more columns.
        ''' </summary>
        Protected Overridable Function ConvertItem(reader As PgSqlDataReader, ByVal item As Model.IcsRelImpPed) As Model.IcsRelImpPed
            item.RazaoSocialEmpresa = reader.Item("RazaoSocialEmpresa")
            item.LogradouroEmpresa = reader.Item("LogradouroEmpresa")
            item.EnderecoEmpresa = reader.Item("EnderecoEmpresa")
            item.TelefoneEmpresa = reader.Item("TelefoneEmpresa")
            item.HomePageEmailEmpresa = reader.Item("HomePageEmailEmpresa")
            item.CNPJEmpresa = reader.Item("CNPJEmpresa")
            item.InscricaoEmpresa = reader.Item("InscricaoEmpresa")
            item.Titulo = reader.Item("Titulo")
            item.Status = reader.Item("Status")
            item.Reserva = reader.Item("Reserva")
            item.Data = reader.Item("Data")
            item.Hora = reader.Item("Hora")
            item.Validade = reader.Item("Validade")
            item.Observacao = reader.Item("Observacao")
            item.CondicaoPagamento = reader.Item("CondicaoPagamento")
            item.RepresentanteComercial = reader.Item("RepresentanteComercial")
            item.Vencimentos = reader.Item("Vencimentos")
            item.ChequeDias = reader.Item("ChequeDias")
            item.ChequeDatas = reader.Item("ChequeDatas")
            item.DescricaoParcelas = reader.Item("DescricaoParcelas")
            item.ClienteCodigo = reader.Item("ClienteCodigo")
            item.ClienteNome = reader.Item("ClienteNome")
            item.ClienteEndereco = reader.Item("ClienteEndereco")
            item.ClienteTelefone = reader.Item("ClienteTelefone")
            item.ClienteFax = reader.Item("ClienteFax")
            item.ClienteEmail = reader.Item("ClienteEmail")
            item.ClienteContato = reader.Item("ClienteContato")
            item.ClienteCNPJCPF = reader.Item("ClienteCNPJCPF")
            item.ClienteInscricaoRG = reader.Item("ClienteInscricaoRG")
            item.ClientePessoa = reader.Item("ClientePessoa")
            item.CFICODPED = reader.Item("CFICODPED")
            item.CFINLJPED = reader.Item("CFINLJPED")
            item.SR_RECNO = reader.Item("SR_RECNO")

            item.ItemEstoque = reader.Item("ItemEstoque")
            item.ItemLocalizacao = reader.Item("ItemLocalizacao")
            item.ItemDescricaoComposta = reader.Item("ItemDescricaoComposta")
            item.ItemQuantidadeEntregar = reader.Item("ItemQuantidadeEntregar")
            item.ItemQuantidadeSaida = reader.Item("ItemQuantidadeSaida")
            item.ItemPrecoBruto = reader.Item("ItemPrecoBruto")
            item.ItemPrecoLiquido = reader.Item("ItemPrecoLiquido")
            item.ItemEmbalagem = reader.Item("ItemEmbalagem")
            item.ItemValorDesconto = reader.Item("ItemValorDesconto")
            item.ItemCasasDecimais = reader.Item("ItemCasasDecimais")
            item.ItemTipoSaida = reader.Item("ItemTipoSaida")
            item.ItemTotal = reader.Item("ItemTotal")
            item.ItemTotalBruto = reader.Item("ItemTotalBruto")
            item.ItemDesconto = reader.Item("ItemDesconto")
            item.ValFrete = reader.Item("ValFrete")
            item.ValDespesas = reader.Item("ValDespesas")
            item.ValDescontos = reader.Item("ValDescontos")
            item.ValTotal = reader.Item("ValTotal")
            item.ValSubTotal = reader.Item("ValSubTotal")
            item.ValDescItens = reader.Item("ValDescItens")

            item.ItemPrecoUnitarioFormat = reader.Item("ItemPrecoUnitarioFormat")
            item.ItemPrecoUnitarioTitulo = reader.Item("ItemPrecoUnitarioTitulo")
            item.ItemDescontoUnitarioFormat = reader.Item("ItemDescontoUnitarioFormat")
            item.ItemDescontoUnitarioTitulo = reader.Item("ItemDescontoUnitarioTitulo")
            item.ItemPrecoLiquidoFormat = reader.Item("ItemPrecoLiquidoFormat")
            item.ItemPrecoLiquidoTitulo = reader.Item("ItemPrecoLiquidoTitulo")
            item.ItemPrecoTotal = reader.Item("ItemPrecoTotal")

            item.ItemEstoqueTitulo = reader.Item("ItemEstoqueTitulo")
            item.DataTitulo = CType(reader.Item("DataTitulo"), String)

            Return item
        End Function
        ''' <summary>
        ''' Passed to ExecuteSQL as the row handler. It creates one new csRelImpPed per row, so
        ''' items never share state, and it closes the reader only after the last row.
        ''' </summary>
        Public Overrides Sub AddBind(reader As PgSqlDataReader)
            Dim itemPedido As Model.csRelImpPed

            While reader.Read
                itemPedido = New Model.csRelImpPed
                lstReservas.Add(ConvertItem(reader, itemPedido))
            End While

            FinalizeReader(reader)
        End Sub
        ''' <summary>
        ''' Reads both key columns from the MXPEDCFI row whose SR_RECNO equals nRecno, joined into
        ''' one text value. For example, code 1520 and store 3 come back as "1520-3", and splitting
        ''' on the dash gives 1520 and 3.
        ''' </summary>
        Private Sub DefPrimaryKey()
            Dim pk As String = dbGetField("MXPEDCFI",
                                          "(CFICODPED::VARCHAR||'-'||CFINLJPED::VARCHAR)",
                                          $"SR_RECNO={mxParametros.nRecno}",
                                          "",
                                          eConnection.Default,
                                          Nothing,
                                          "")
            _CFICODPED = Decimal.Parse(pk.Split("-"c).GetValue(0))
            _CFINLJPED = Decimal.Parse(pk.Split("-"c).GetValue(1))
        End Sub
        ''' <summary>
        ''' Both values come through the properties, so building these parameters may run
        ''' DefPrimaryKey first.
        ''' </summary>
        Protected Function SetParameters() As PgSqlParameter()
            Dim codPedParam As New PgSqlParameter() With {
                .ParameterName = "P_CODPED",
                .PgSqlType = PgSqlType.Numeric,
                .Value = Me.CFICODPED
            }
            Dim nrLojPedParam As New PgSqlParameter() With {
                .ParameterName = "P_NLJPED",
                .PgSqlType = PgSqlType.Numeric,
                .Value = Me.CFINLJPED
            }

            Return {codPedParam, nrLojPedParam}
        End Function

        ''' <summary>
        ''' The Lorrevan branch returns its own result and leaves lstReservas untouched. Only the
        ''' default branch fills that list through AddBind.
        ''' </summary>
        Public Overrides Function GetDados() As Boolean
            'CLIENTE LORREVAN
            If FoundStr(maxCFG.CFIPA4CTR, "2|3", False) Then Return GetDadosClienteLorrevan()

            'DEMAIS CLIENTES
            ExecuteSQL(eConnection.Default, cProcedure, SetParameters.ToList, AddressOf AddBind)

            ' True only when at least one row is in lstReservas, which GenerateBaseParameters
            ' later relies on through lstReservas(0).
            Return (lstReservas.Count > 0)
        End Function
#Region "CLIENTE LORREVAN"
        ''' <summary>
        ''' Returns False when no PED row matches the store and code. It builds a query string for
        ''' the wsRelVendas service, adds every returned table as a printer source, adds the
        ''' parameter table and picks the layout from the page count.
        ''' </summary>
        Private Function GetDadosClienteLorrevan() As Boolean
            Dim dsRel As DataSet
            Dim sRangeForPrinter As String = Nothing

            Using pedido As New maxDataSet(Nothing, eConnection.Default, "PED", 0, False)
                If Not pedido.mxSeek({"CFINLJPED", "CFICODPED"}, {CFINLJPED, CFICODPED}, False, Nothing, False, Nothing) Then Return False

                Dim sObservacoes As String = String.Empty

                ' Joins the non-empty trimmed observation fields CFIOB1PED to CFIOB5PED, each
                ' followed by CRLF. Fields "A", "" and "B" give "A" CRLF "B" CRLF.
                For i As Integer = 1 To 5
                    Dim sLinhaTexto As String = pedido.mxFieldValue($"CFIOB{i.ToString}PED").ToString.Trim
                    If sLinhaTexto.Length > 0 Then sObservacoes &= $"{sLinhaTexto}{vbCrLf}"
                Next

                ' Each ampersand in the observations becomes %26 so the text cannot split into
                ' extra key=value pairs. LJTERM is always 1, and the contact, email and delivery
                ' fields are left empty.
                sRangeForPrinter = $"Modulo=ImpressaoReservas?cNameRel=ImpressaoReservas&CFICODPED={CFICODPED}&CFINLJPED={CFINLJPED}&LJTERM={1}&CFICLIPED={pedido.mxFieldValue("CFICLIPED")}&mxContato=&mxEmail=&mxPrazoEntrega=&mxDataValidade=&mxObservacao={sObservacoes.Replace("&", "%26")}&mxTituloRelacao=&IMPIMG=False&IMPSRV=False"
            End Using

            dsRel = New maxGerencial.wsRelVendas().csRel_ImpressaoReserva(sRangeForPrinter)

            ' Stops before any source is added, so the printer is left untouched when ContemDados
            ' reports the DataSet as empty.
            If Not dsRel.ContemDados Then Return False

            ' Each table is registered under its own TableName, so the dataset names in the
            ' Lorrevan layout must match the table names the service returns.
            For Each item As DataTable In dsRel.Tables
                oPrinter.mxImpresso.Source.Add(New objSource With {
                                              .SourceDados = item,
                                              .TableNome = item.TableName})
            Next

            'PARAMETROS DO RELATORIO
            SetPedParamLorrevan()

            ' Picks the single-page layout when the highest numeroPagina in relImpPed is 1, giving
            ' "csRelVenImpressaoPedidoLorreVan1Pagina.rdlc". A maximum of 2 or more gives
            ' "csRelVenImpressaoPedidoLorreVan.rdlc". The dataset must contain a relImpPed table
            ' with a numeroPagina column.
            _relatorioLorrevan = $"csRelVenImpressaoPedidoLorreVan{If(dsRel.Tables("relImpPed").AsEnumerable.Max(Function(row) row.Item("numeroPagina")) = 1, "1Pagina", String.Empty)}.rdlc"

            Return True
        End Function

        ''' <summary>
        ''' Builds the one-row parameter table for the Lorrevan layout. Signature, Pantanal and
        ''' due-date printing are always off, and the other flags come from configuration. The
        ''' address flag is true for any CFIEIRCTR value except "N", while both CNPJ flags need
        ''' exactly "S". So an empty CFIEIRCTR prints the address, but an empty CFIICICTR hides the
        ''' store CNPJ.
        ''' </summary>
        Private Sub SetPedParamLorrevan()
            Dim dt As New DataSource.relImpPedParametersDataTable
            Dim item = dt.NewrelImpPedParametersRow
            Dim lImpEndereco As Boolean = (maxCFG.CFIEIRCTR <> "N")
            Dim lImpTelefone As Boolean = (maxOperacoesComerciaisFuncoesImpressao.PED_IMPCLI_FON OrElse maxOperacoesComerciaisFuncoesImpressao.PED_IMPCLI_CEL)
            Dim lImpFax As Boolean = maxOperacoesComerciaisFuncoesImpressao.PED_IMPCLI_FAX

            item.lImpAssinatura = False
            item.impAssinatura = String.Empty
            item.lClicsPantanal = False
            item.lImpVencimento = False
            item.lImpRecebimento = "N"
            item.DCP = maxCFG.CFIDCPCTR
            item.IDS = maxCFG.CFIIDSCTR
            item.CEE = maxCFG.CFICEECTR
            item.IDG = maxCFG.CFIIDGCTR
            item.lImpEndereco = lImpEndereco
            item.lImpTelefone = lImpTelefone
            item.lImpFax = lImpFax

            item.ImpCnpjInscricaoEstadualLoja = (maxCFG.CFIICICTR = "S")
            item.ImpCnpjInscricaoEstadual = (maxCFG.CFIIICCTR = "S")
            item.lVeiculo = maxStd.lAutoPecas

            dt.Rows.Add(item)

            ' Registered under the typed table's own name, relImpPedParameters, which the Lorrevan
            ' layout reads.
            oPrinter.mxImpresso.Source.Add(New objSource With {
                                              .SourceDados = dt,
                                              .TableNome = dt.TableName
                                              })
        End Sub
#End Region

        ''' <summary>
        ''' Must run after GetDados. The Lorrevan layout name is only set by GetDadosClienteLorrevan,
        ''' and both methods must take the same CFIPA4CTR branch so the layout matches the data
        ''' loaded. In the other branch, lstParams is built here from the rows already read.
        ''' </summary>
        Public Overrides Sub GenerateRDLC()
            ' The base setup runs before either branch sets printer properties, so the values set
            ' here override it.
            MyBase.GenerateRDLC()

            'CLIENTE LORREVAN
            If FoundStr(maxCFG.CFIPA4CTR, "2|3", False) Then
                ' Uses the same FoundStr test as GetDados. The layout file comes from
                ' _relatorioLorrevan, so the page-count choice made while loading decides between
                ' the one-page and multi-page layouts.
                With oPrinter.mxImpresso
                    .Titulo = "Impressão da reserva"
                    .AliasRelatorio = "ImpressaoReservas"
                    .Relatorio = _relatorioLorrevan
                    .TipoEmail = maxEmailsFiltrosPadrao.eMod.maxOrcamento
                    .NomeArquivoExportacao = $"PropostaComercial{CFICODPED}"
                    .mxValidated_Confirmacao = AddressOf maxOperacoesComerciaisFuncoesImpressao.pedAtuStatusImpressao
                End With

                oPrinter.mxImpresso.Source.Add(New objSource With {
                                            .SourceDados = lstReservas,
                                            .TableNome = "csRelImpPed"})

                oPrinter.mxImpresso.Source.Add(New objSource With {
                                            .SourceDados = lstParams,
                                            .TableNome = "csRelImpPedParam"})
                ' Leaving here keeps the default layout and the default parameter list from
                ' overwriting the Lorrevan setup.
                Exit Sub
            End If

            'DEMAIS CLIENTES
            With oPrinter.mxImpresso
                .Titulo = "Impressão da reserva"
                .AliasRelatorio = "ImpressaoReservas"
                ' Fixed layout for every configuration outside the "2|3" match. It reads the
                ' procedure rows and the base parameters.
                .Relatorio = "csRelVenImpressaoPedidoProc.rdlc"
                .TipoEmail = maxEmailsFiltrosPadrao.eMod.maxOrcamento
                .NomeArquivoExportacao = $"PropostaComercial{CFICODPED}"
                .mxValidated_Confirmacao = AddressOf maxOperacoesComerciaisFuncoesImpressao.pedAtuStatusImpressao
            End With

            'PARAMETROS DO RELATORIO
            lstParams = New List(Of Object) From {GenerateBaseParameters(New csRelImpPedParam)}

            ' The source names csRelImpPed and csRelImpPedParam must match the dataset names
            ' inside csRelVenImpressaoPedidoProc.rdlc.
            oPrinter.mxImpresso.Source.Add(New objSource With {
                                          .SourceDados = lstReservas,
                                          .TableNome = "csRelImpPed"})

            oPrinter.mxImpresso.Source.Add(New objSource With {
                                          .SourceDados = lstParams,
                                          .TableNome = "csRelImpPedParam"})

        End Sub

        ''' <summary>
        ''' Called by AddBind once the loop has read all rows. Assigning Nothing only clears the
        ''' local parameter, because it is passed ByVal.
        ''' </summary>
        Protected Sub FinalizeReader(reader As PgSqlDataReader)
            reader.Close()
            reader = Nothing
        End Sub

        ''' <summary>
        ''' Fills only the fields shared by every layout and returns the same object it was given.
        ''' The signature flag is "S" or "N" from the first reservation's Status, so lstReservas
        ''' must hold at least one row.
        ''' </summary>
        Public Function GenerateBaseParameters(ByVal oParamImp As Model.IcsRelImpPedParam) As Model.IcsRelImpPedParam
            oParamImp.lClicsPantanal = PANTANAL
            oParamImp.lImpAssinatura = If(maxOperacoesComerciaisFuncoesImpressao.lImpAssinatura(lstReservas(0).Status), "S", "N")

            oParamImp.LogoEmpresa = DefImageEmpresa()

            Return oParamImp
        End Function
    End Class
End Namespace
