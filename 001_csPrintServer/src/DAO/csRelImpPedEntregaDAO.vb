' Builds the separation-slip report for one delivery order, identified by the record number in the
' parameters. GetDados positions the order record and queries its item rows. It then fills three
' models: a header, an item list and the store's details. GenerateRDLC hands those models to the
' report as named data sources, so GetDados must run first. GenerateRDLC also binds the
' print-confirmation callback to the order object that GetDados created. Option Compare Text makes
' the = operator and Select Case on strings case-insensitive here, while Contains and Equals calls
' still compare exactly.
Option Compare Text

Imports csPrintServer.Model
Imports maxLib
Imports maxLib.maxGerencial
Imports maxUtilitarios
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Extensoes
Imports maxUtilitarios.Modelos

Namespace DAO
    Public Class csRelImpPedEntregaDAO : Inherits csRelImpDAO

#Region "Propriedades"

        ''' <summary>
        ''' Order object created by GetDados; GenerateRDLC later binds its petGravaImp as the
        ''' confirmation callback.
        ''' </summary>
        Protected Friend _oPet As maxComercial.maxPedidosEntrega
        Protected Friend _oConn As maxConexao

#End Region

        ''' <summary>
        ''' Passes DefineURL the class name plus three key/value pairs: the record number, a fixed
        ''' USU value and the ViaSeparacao flag converted with EnumToStr.
        ''' </summary>
        Protected Overrides ReadOnly Property URL As String
            Get
                URL = Extensoes.maxConv.DefineURL(Me.GetType.Name,
                ({New sValues("RECNO", Extensoes.maxConv.NumToStr(mxParametros.nRecno)),
                New sValues("USU", "SENHA TEMPORÁRIA"),
                New sValues("PETFLAG", Extensoes.maxEnum.EnumToStr(maxComercial.maxPedidosEntrega.ePetFlag.ViaSeparacao))}).ToList, True)
            End Get
        End Property

        ''' <summary>
        ''' Creates the connection lazily and replaces it whenever the cached one is missing or
        ''' disposed, so the order object and the store lookup share one live connection.
        ''' </summary>
        Private ReadOnly Property mxConexao As maxConexao
            Get
                If _oConn Is Nothing OrElse _oConn.IsDisposed Then
                    _oConn = New maxConexao(eConnection.Principal, Me.GetType.FullName, Nothing, True)
                End If
                Return _oConn
            End Get
        End Property

        Sub New(ByRef localReporter As Microsoft.Reporting.WinForms.ReportViewer)
            MyBase.New(localReporter)
        End Sub

        ''' <summary>
        ''' These three models are filled only by GetDados and read by GenerateRDLC as report
        ''' sources; the item list is appended to and never cleared.
        ''' </summary>
        Protected Friend _informacoesLoja As New Model.csRelCadInfoLoja
        Protected Friend _informacoesSeparacao As New Model.csRelExpSepItensInfo
        Protected Friend _itensSeparacao As New List(Of Model.csRelExpSepItens)

        ''' <summary>
        ''' Returns True only when the item list holds at least one row. If the order record cannot
        ''' be positioned or the query fails, nothing is added and the result is False, unless an
        ''' earlier call already filled the list.
        ''' </summary>
        Public Overrides Function GetDados() As Boolean
            Dim mxFAJ As New maxLib.maxProdutos.maxProduto
            Dim mVlrItens As Decimal

            _oPet = New maxComercial.maxPedidosEntrega(mxConexao)

            ' mxGoTo must succeed for any data to load, because every mxFieldValue read below
            ' takes its value from this positioned record.
            If _oPet.oDS.MXPETCFI.mxGoTo(mxParametros.nRecno) Then

                Using mxSQL As New maxSql
                    With mxSQL
                        .From = "MXIPECFI IPE"
                        ' LIS is always matched on product code. For codes outside the two listed
                        ' values and not starting with ZZ.DV, the code alone is enough. For the
                        ' listed codes and the ZZ.DV prefix, description and packaging must match
                        ' as well.
                        .AddJoin("MXLISCFI LIS",
                                 String.Format("(LIS.CFICODLIS=IPE.CFIPROIPE AND ((IPE.CFIPROIPE NOT IN ('{0}','{1}') AND (SUBSTR(IPE.CFIPROIPE,1,5)<>'ZZ.DV')) OR (LIS.CFIDESLIS=IPE.CFIDESIPE AND LIS.CFIEMBLIS=IPE.CFIEMBIPE)))", "99.99.998", "99.99.999"))
                        ' A TES code of 0 is treated as 1. The same CASE expression is used for
                        ' the TES join, the EST join and the selected column, so all three agree;
                        ' for example, an item stored with 0 joins TES code 1, joins EST code 1
                        ' and is reported as 1.
                        .AddJoin("MXTESCFI TES",
                                 String.Format("TES.CFICODTES={0} AND TES.CFINLJTES=IPE.CFINLJIPE", "(CASE WHEN IPE.CFITESIPE = 0 THEN 1 ELSE IPE.CFITESIPE END)"))
                        .AddJoin("MXESTCFI EST", String.Format("EST.CFIPROEST=IPE.CFIPROIPE AND EST.CFINLJEST=IPE.CFINLJIPE AND EST.CFITESEST={0}", "(CASE WHEN IPE.CFITESIPE = 0 THEN 1 ELSE IPE.CFITESIPE END)"))
                        .AddFields("(CASE WHEN IPE.CFITESIPE = 0 THEN 1 ELSE IPE.CFITESIPE END)", "CFITESIPE")
                        ' When the TES description is null, the text NAO DEFINIDO is shown
                        ' instead.
                        .AddFields(String.Format("COALESCE(TES.CFIDESTES, '{0}')", "NAO DEFINIDO"), "CFIDESTES")
                        ' Stock location is taken from EST first, then from LIS, and is an empty
                        ' string when both are null.
                        .AddFields("COALESCE( EST.CFILOCEST, COALESCE( LIS.CFILOCLIS, '' ) )", "CFILOCLIS")
                        .AddFields("IPE.CFIEMBIPE")
                        .AddFields("IPE.CFIPRCIPE")
                        .AddFields("IPE.CFIDESIPE")
                        .AddFields("IPE.CFIPROIPE")
                        .AddFields("IPE.CFIFABIPE")
                        .AddFields("IPE.CFIQTPIPE")
                        .AddFields("IPE.CFIQTDIPE")
                        .AddFields("IPE.CFIQENIPE")
                        .AddFields("IPE.CFIOBSIPE")
                        .AddFields("IPE.CFICORIPE")
                        ' Limits the items to the positioned order, matched by both order code and
                        ' store number.
                        .AddWhere("IPE.CFIPETIPE", _oPet.oDS.MXPETCFI.mxFieldValue("CFICODPET"))
                        .AddWhere("IPE.CFINLJIPE", _oPet.oDS.MXPETCFI.mxFieldValue("CFINLJPET"))
                        ' The Branco type adds these conditions as raw text with no bound value.
                        .AddWhere("IPE.CFIQTRIPE = 0", Nothing, maxSql.eTipo.Branco)
                        .AddWhere("IPE.CFIQTPIPE > 0", Nothing, maxSql.eTipo.Branco)

                        Dim dt As DataTable = Nothing
                        ' ExecuteSQL fills dt; the header, items and store details are built only
                        ' when it returns True.
                        If _oPet.mxConexao.ExecuteSQL(.Result(), dt) Then
                            With _informacoesSeparacao
                                .NOMCLI = _oPet.oDS.MXPETCFI.mxFieldValue("CFINCLPET")
                                .CFINLJPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFINLJPET")
                                .CFICODPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFICODPET")
                                .CFIPEDPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFIPEDPET")
                                .CFICLIPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFICLIPET")

                                Using oEndereco As New maxCadastros.maxCep.Endereco
                                    With oEndereco
                                        .Logradouro = _oPet.oDS.MXPETCFI.mxFieldValue("CFIENDPET")
                                        .Numero = _oPet.oDS.MXPETCFI.mxFieldValue("CFINENPET")
                                        .Complemento = _oPet.oDS.MXPETCFI.mxFieldValue("CFICPLPET")
                                        .Bairro = _oPet.oDS.MXPETCFI.mxFieldValue("CFIBAIPET")
                                        .Cidade = _oPet.oDS.MXPETCFI.mxFieldValue("CFICIDPET")
                                        .CEP = _oPet.oDS.MXPETCFI.mxFieldValue("CFICEPPET")
                                        .UF = _oPet.oDS.MXPETCFI.mxFieldValue("CFIESTPET")
                                    End With
                                    .ENDERECO = oEndereco.toFormat()
                                End Using

                                .CFIDTPPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFIDEPPET")
                                ' Looks up the trade name of the store whose code is CFIDTPPET and
                                ' appends that code in parentheses, e.g. a store named CENTRO with
                                ' code 3 gives CENTRO(3).
                                .DEPOSITO = String.Format("{0}({1})", _oPet.mxConexao.mxGetField("LOJ", "CFIFANLOJ", $"CFICODLOJ={ .CFIDTPPET}").ToString.Trim, .CFIDTPPET)
                                .CFIREPPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFIREPPET")
                                .DESREP = _oPet.mxConexao.mxGetField("REP", "CFINOMREP", $"CFICODREP={ _oPet.oDS.MXPETCFI.mxFieldValue("CFIREPPET")}").ToString.Trim

                                ' Because of Option Compare Text, a type of ped or Ped also
                                ' selects the Reserva label.
                                .DESPED = If(_oPet.oDS.MXPETCFI.mxFieldValue("CFITIPPET") = "PED", "Reserva nº ", "Transf. nº ")
                                .CFISTAPET = _oPet.oDS.MXPETCFI.mxFieldValue("CFISTAPET")
                                .DATA_ENTREGA = _oPet.petDataEntregar()
                                .HORARIO_ENTREGA = _oPet.petHorario()
                                .PRIORIDADE = _oPet.petPrioridade()
                                .EMISSAO = String.Format("Emitido em {0}", maxConv.fDate(_oPet.oDS.MXPETCFI.mxFieldValue("CFIDTEPET")))

                                Using _oTRF As New maxComercial.maxTransferencias(_oPet.mxConexao)
                                    ' A conference code is produced only when the status is
                                    ' neither Digit nor Cance (an exact-case match), the order
                                    ' type is TRF and a transfer whose code equals CFIPEDPET is
                                    ' found.
                                    If Not {"Digit", "Cance"}.Contains(.CFISTAPET) Then
                                        If _oPet.oDS.MXPETCFI.mxFieldValue("CFITIPPET") = "TRF" AndAlso _oTRF.MXTRFCFI.mxSeek({"CFICODTRF"}, {_oPet.oDS.MXPETCFI.mxFieldValue("CFIPEDPET")}) Then .CodConferencia = _oTRF.trfGeraCod(_oPet.oDS.MXPETCFI.mxFieldValue("CFICODPET"))
                                    End If
                                End Using

                                If Not maxValid.Empty(_oPet.oDS.MXPETCFI.mxFieldValue("CFIOB1PET")) Then
                                    .OBSERVACAO = _oPet.oDS.MXPETCFI.mxFieldValue("CFIOB1PET").ToString & Environment.NewLine
                                    If Not maxValid.Empty(_oPet.oDS.MXPETCFI.mxFieldValue("CFIOB2PET")) Then .OBSERVACAO &= _oPet.oDS.MXPETCFI.mxFieldValue("CFIOB2PET").ToString & Environment.NewLine
                                    If Not maxValid.Empty(_oPet.oDS.MXPETCFI.mxFieldValue("CFIOB3PET")) Then .OBSERVACAO &= _oPet.oDS.MXPETCFI.mxFieldValue("CFIOB3PET").ToString & Environment.NewLine
                                    If Not maxValid.Empty(_oPet.oDS.MXPETCFI.mxFieldValue("CFIOB4PET")) Then .OBSERVACAO &= _oPet.oDS.MXPETCFI.mxFieldValue("CFIOB4PET").ToString & Environment.NewLine
                                    If Not maxValid.Empty(_oPet.oDS.MXPETCFI.mxFieldValue("CFIOB5PET")) Then .OBSERVACAO += _oPet.oDS.MXPETCFI.mxFieldValue("CFIOB5PET") + Environment.NewLine
                                Else
                                    .OBSERVACAO = "N"
                                End If
                            End With

                            For Each oRow As DataRow In dt.AsEnumerable
                                Dim oItem As New Model.csRelExpSepItens
                                With oItem
                                    .CFITESIPE = oRow.Item("CFITESIPE")
                                    ' PadLeft(1) turns an empty description into one space, and
                                    ' Trim then removes it again.
                                    .CFIDESTES = oRow.Item("CFIDESTES").ToString.PadLeft(1).Trim
                                    .CFIDESIPE = If(maxValid.Empty(oRow.Item("CFIDESIPE")), "", oRow.Item("CFIDESIPE").ToString.Trim)
                                    .CFIQTPIPE = oRow.Item("CFIQTPIPE")
                                    .CFIPRCIPE = oRow.Item("CFIPRCIPE")
                                    .CFIEMBIPE = CStr(oRow.Item("CFIEMBIPE")).NoEmpty("", "", False).Trim
                                    .PET_COD = _oPet.oDS.MXPETCFI.mxFieldValue("CFICODPET")
                                    ' Builds the order total as quantity times price for each row;
                                    ' for example, 3 units at 2.50 add 7.50. The total is stored
                                    ' in PETVLR after the loop.
                                    mVlrItens += (.CFIQTPIPE * .CFIPRCIPE)
                                    .LOCAL_ESTOQUE = oRow.Item("CFILOCLIS")
                                    ' Uses the CFIQENIPE column when the order status is exactly
                                    ' Entre or EParc, and CFIQTDIPE otherwise.
                                    If {"Entre", "EParc"}.Contains(_oPet.oDS.MXPETCFI.mxFieldValue("CFISTAPET")) Then
                                        .PET_QTD_ENTREGA = oRow.Item("CFIQENIPE")
                                    Else
                                        .PET_QTD_ENTREGA = oRow.Item("CFIQTDIPE")
                                    End If

                                    ' The configuration picks the code to print. S uses the
                                    ' product code and F uses the manufacturer code. Any other
                                    ' value leaves the code unset, or blanks it when mxInvalidCod
                                    ' with K flags the code or the item has a CFICORIPE value.
                                    Select Case maxCFG.CFIICFCTR
                                        Case "S"
                                            .CFIPROIPE = CStr(oRow.Item("CFIPROIPE")).NoEmpty("", "", False).Trim
                                        Case "F"
                                            .CFIPROIPE = CStr(oRow.Item("CFIFABIPE")).NoEmpty("", "", False).Trim
                                        Case Else
                                            If mxFAJ.mxInvalidCod.Execute("K", oRow.Item("CFIPROIPE")) OrElse Not maxValid.Empty(oRow.Item("CFICORIPE")) Then .CFIPROIPE = ""
                                    End Select
                                End With
                                _itensSeparacao.Add(oItem)
                            Next

                            _informacoesSeparacao.PETVLR = mVlrItens
                            ' The store lookup is given the shared connection before the Using
                            ' block, which disposes the lookup object at the end.
                            Dim _oUND As New maxCadastros.maxUnidadesNegocios(maxCadastros.maxUnidadesNegocios.eTipoLoj.LOJCFI, _oPet.oDS.MXPETCFI.mxFieldValue("CFINLJPET"))
                            _oUND.mxConn = mxConexao
                            Using oUND = _oUND
                                Dim dtLoja As DataTable = oUND.Info_Loja(, True, True)
                                ' Only the first returned row is used. When Info_Loja returns no
                                ' data, the store model keeps the values it had before.
                                If dtLoja.ContemDados Then
                                    With _informacoesLoja
                                        .CFIRAZLOJ = dtLoja(0).Item("CFIRAZLOJ")
                                        .CFIFANLOJ = dtLoja(0).Item("CFIFANLOJ")
                                        .CFIENDLOJ = dtLoja(0).Item("CFIENDLOJ")
                                        .CFINENLOJ = dtLoja(0).Item("CFINENLOJ")
                                        .CFICPLLOJ = dtLoja(0).Item("CFICPLLOJ")
                                        .CFIBAILOJ = dtLoja(0).Item("CFIBAILOJ")
                                        .CFICIDLOJ = dtLoja(0).Item("CFICIDLOJ")
                                        .CFIESTLOJ = dtLoja(0).Item("CFIESTLOJ")
                                        .CFICEPLOJ = dtLoja(0).Item("CFICEPLOJ")
                                        .CFIFONLOJ = dtLoja(0).Item("CFIFONLOJ")
                                        .CFICGCLOJ = dtLoja(0).Item("CFICGCLOJ")
                                        .CFIINELOJ = dtLoja(0).Item("CFIINELOJ")
                                        .CFIEMLLOJ = dtLoja(0).Item("CFIEMLLOJ")
                                        .CFIHPGLOJ = dtLoja(0).Item("CFIHPGLOJ")
                                        .CFIEND2LOJ = dtLoja(0).Item("CFIEND2LOJ")
                                        .CFIFON2LOJ = dtLoja(0).Item("CFIFON2LOJ")
                                        .CFIHPG2LOJ = dtLoja(0).Item("CFIHPG2LOJ")
                                        .CFICGC2LOJ = dtLoja(0).Item("CFICGC2LOJ")
                                        .CFIINE2LOJ = dtLoja(0).Item("CFIINE2LOJ")
                                    End With
                                End If
                            End Using
                        End If
                    End With
                End Using

            End If

            ' Success depends only on the item count, so an order with header data but no
            ' qualifying items still reports False.
            GetDados = _itensSeparacao.Count > 0
        End Function

        Public Overrides Sub GenerateRDLC()
            ' The base setup runs first; the report properties below are then set on its printer
            ' object.
            MyBase.GenerateRDLC()

            With oPrinter.mxImpresso
                .Titulo = "Separação de mercadorias"
                .AliasRelatorio = "ImpViaSeparacao"
                .Relatorio = "csRelExpPedidoEntregaProc(M).rdlc"
                .TipoEmail = Configuracoes.maxEmailsFiltrosPadrao.eMod.PedidoEntregaSeparacao
                ' The export file name joins the ViaSeparacao prefix with the store and order code
                ' as formatted by FormataLojCod.
                .NomeArquivoExportacao = String.Concat("ViaSeparacao", maxStr.FormataLojCod(_informacoesSeparacao.CFINLJPET, _informacoesSeparacao.CFICODPET))
                ' The delegate is bound to the _oPet instance that exists at this moment, so
                ' GetDados must already have created it.
                .mxValidated_Confirmacao = AddressOf _oPet.petGravaImp
                Dim oParam As New Model.csRelExpPedidoEntregaParam
                oParam.lClicsPantanal = maxCliCS.PANTANAL
                oParam.LogoEmpresa = DefImageEmpresa()
                ' Equals compares exactly, so IVE is set only by an uppercase S, unlike the
                ' case-insensitive Select Case in GetDados.
                oParam.IVE = maxCFG.CFIIVECTR.Equals("S")

                ' Each table name comes from NameOf on a model type and must match a dataset name
                ' in the rdlc. Single objects are wrapped in arrays so every source is a sequence.
                .Source = New List(Of maxRelPropriedades.objSource)
                With .Source
                    .AddRange({New maxRelPropriedades.objSource With {.SourceDados = _itensSeparacao, .TableNome = NameOf(csRelExpSepitens)},
                          New maxRelPropriedades.objSource With {.SourceDados = {oParam}, .TableNome = NameOf(csRelExpPedidoEntregaParam)},
                          New maxRelPropriedades.objSource With {.SourceDados = {_informacoesLoja}, .TableNome = NameOf(csRelCadInfoLoja)},
                          New maxRelPropriedades.objSource With {.SourceDados = {_informacoesSeparacao}, .TableNome = NameOf(csRelExpSepItensInfo)}})
                End With
            End With
        End Sub

    End Class
End Namespace
