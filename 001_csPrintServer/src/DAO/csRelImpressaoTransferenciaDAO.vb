' Loads one transfer by its record number and turns it into a report with four data sources.
' GetDados runs one query that joins the transfer to store, representative, item and packaging
' tables, which gives one row per item. It passes AddBind as the reader callback. AddBind builds
' the transfer header and company data once, from the first row, and turns every row into item
' lines. GenerateRDLC uses Transferencia, Empresa and the item list, so it needs a GetDados call
' that returned rows.
Option Compare Text
Imports maxLib.maxComercial
Imports maxLib.maxGerencial
Imports csPrintServer.Model
Imports Devart.Data.PostgreSql
Imports System.Reflection
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes

Namespace DAO
    Public Class csRelImpressaoTransferenciaDAO
        Inherits csRelImpDAO

        ''' <summary>
        ''' These four fields are filled in AddBind and read in GenerateRDLC. A Nothing
        ''' Transferencia marks that no row has been handled yet.
        ''' </summary>
        Private oImp As maxOperacoesComerciaisFuncoesImpressao
        Private Empresa As csRelCadInfoLoja
        Private Transferencia As csRelImpressaoTransferencia
        Private lstTransferenciasItens As List(Of csRelImpressaoTransferenciaItens)

        Protected Overrides ReadOnly Property URL As String
            Get
                Return maxUtilitarios.Extensoes.maxConv.DefineURL(Me.GetType().Name, {New maxUtilitarios.Modelos.sValues("SR_RECNO", maxUtilitarios.Extensoes.maxConv.NumToStr(mxParametros.nRecno))}.ToList(), True)
            End Get
        End Property
        Public Sub New(ByVal report As Microsoft.Reporting.WinForms.ReportViewer)
            MyBase.New(report)
        End Sub
        Public Overrides Function GetDados() As Boolean
            Using oSql As New maxUtilitarios.Componentes.maxSql
                With oSql
                    .From = "MXTRFCFI TRF"
                    .AddJoin("MXLOJCFI LOJ", "TRF.CFILOJTRF=LOJ.CFICODLOJ", maxSql.eJoin.Left)
                    .AddJoin("MXREPCFI REP", "TRF.CFIREPTRF=REP.CFICODREP", maxSql.eJoin.Left)
                    ' Items are matched on both transfer code and store number, so the code alone
                    ' does not identify a transfer.
                    .AddJoin("MXITFCFI ITF", "TRF.CFICODTRF=ITF.CFICODITF AND TRF.CFINLJTRF=ITF.CFINLJITF", maxSql.eJoin.Left)
                    .AddJoin("MXEMBCFI EMB", "ITF.CFIEMBITF=EMB.CFICODEMB", maxSql.eJoin.Left)

                    .AddFields("TRF.CFICODTRF", "", Nothing)
                    .AddFields("TRF.CFINLJTRF", "", Nothing)
                    .AddFields("TRF.CFIDATTRF", "", Nothing)
                    .AddFields("TRF.CFISTATRF", "", Nothing)
                    .AddFields("TRF.CFIST2TRF", "", Nothing)
                    .AddFields("TRF.CFIVALTRF", "", Nothing)
                    .AddFields("TRF.CFILOJTRF", "", Nothing)
                    ' The left join can leave the store columns null. The placeholder text is used
                    ' as the store name in that case.
                    .AddFields($"COALESCE(LOJ.CFINOMLOJ, '{"NAO DEFINIDO"}')", "CFINOMLOJ", Nothing)
                    .AddFields("COALESCE(LOJ.CFIFANLOJ, '')", "CFIFANLOJ", Nothing)
                    .AddFields("TRF.CFIREPTRF", "", Nothing)
                    .AddFields($"COALESCE(REP.CFINOMREP, '{"NAO DEFINIDO"}')", "CFINOMREP", Nothing)
                    ' Joins the three observation lines with a line feed before each non-empty
                    ' later line. For example, OB1 "A", OB2 "B" and OB3 "" give "A", CHR(10), "B",
                    ' with no trailing line feed.
                    .AddFields("(TRF.CFIOB1TRF || (CASE WHEN TRIM(COALESCE(TRF.CFIOB2TRF, '')) <> '' THEN CHR(10) ELSE '' END) || " & vbCrLf &
                               " TRF.CFIOB2TRF || (CASE WHEN TRIM(COALESCE(TRF.CFIOB3TRF, '')) <> '' THEN CHR(10) ELSE '' END) || " & vbCrLf &
                               " TRF.CFIOB3TRF)", "CFIOBSTRF", "VARCHAR")
                    .AddFields("ITF.CFIPROITF", "", Nothing)
                    .AddFields("ITF.CFIDESITF", "", Nothing)
                    .AddFields("ITF.CFIQTDITF", "", Nothing)
                    .AddFields("ITF.CFIEMBITF", "", Nothing)
                    .AddFields("ITF.CFIPRCITF", "", Nothing)
                    ' Transfers whose packaging has no match get 3 here.
                    .AddFields("COALESCE(EMB.CFINDQEMB, 3)", "CFINDQEMB", Nothing)

                    ' Filtering on SR_RECNO restricts the result to a single transfer.
                    .AddWhere("TRF.SR_RECNO", New Object() {mxParametros.nRecno}, maxSql.eTipo.Igual, Nothing)

                    maxNet.ExecuteSQL(BancoDados.eConnection.Report, .Result(False), AddressOf AddBind)
                End With
            End Using
            ' Returns True only when at least one item line was built. A transfer with no rows
            ' leaves the list as Nothing.
            Return lstTransferenciasItens IsNot Nothing AndAlso lstTransferenciasItens.Count > 0
        End Function
        Public Overrides Sub AddBind(reader As PgSqlDataReader)
            Do While reader.Read
                If Transferencia Is Nothing Then

                    lstTransferenciasItens = New List(Of csRelImpressaoTransferenciaItens)
                    oImp = New maxOperacoesComerciaisFuncoesImpressao
                    Transferencia = New csRelImpressaoTransferencia
                    ' Counts as a reprint only when the first character of CFIST2TRF is "S".
                    Dim bReImpresso As Boolean = maxUtilitarios.Extensoes.maxConv.GetNoEmpty(reader("CFIST2TRF"), "N").ToString.Substring(0, 1).Equals("S")
                    ' For example, status "SOK" gives bOrigemTrf True and bTrfCustoIgual True,
                    ' while "NOK" gives False and True.
                    Dim bTrfCustoIgual As Boolean = reader("CFISTATRF").ToString.Trim.ToUpper.EndsWith("OK")
                    Dim bOrigemTrf As Boolean
                    Dim bImprimeValor As Boolean = Configuracoes.maxCFG.CFIUCTCTR = "S"

                    bOrigemTrf = maxUtilitarios.Extensoes.maxConv.GetNoEmpty(reader("CFISTATRF"), "N").ToString.Substring(0, 1).EndsWith("S")

                    ' Uses reflection to copy each result column whose name matches a property of
                    ' the header model.
                    For Each prop As PropertyInfo In Transferencia.GetType().GetProperties()
                        If reader.GetOrdinal(prop.Name) > -1 Then
                            prop.SetValue(Transferencia, reader(prop.Name), Nothing)
                        End If
                    Next

                    ' A confirmation code is generated only when the origin flag, the
                    ' value-printing setting and the "OK" status all hold; in every other case it
                    ' is an empty string.
                    If bOrigemTrf Then
                        If bImprimeValor Then
                            If bTrfCustoIgual Then
                                Using cnx As New maxConexao(BancoDados.eConnection.Report, Me.GetType().FullName, Nothing, True)
                                    Using oTrf As New maxTransferencias(cnx)
                                        ' The transfer code goes in as both of the first two
                                        ' arguments, followed by the store number.
                                        Transferencia.CodigoConf = "Código de confirmação nº " & oTrf.trfGeraCod(reader("CFICODTRF"), reader("CFICODTRF"), reader("CFINLJTRF"))
                                    End Using
                                End Using

                            Else
                                Transferencia.CodigoConf = ""
                            End If
                        Else
                            Transferencia.CodigoConf = ""
                        End If
                    Else
                        Transferencia.CodigoConf = ""
                    End If

                    ' Labels depend on the flags. An origin transfer is shown with requester and
                    ' pickup captions, and any other transfer with outgoing and destination store
                    ' captions.
                    Transferencia.StatusImpresso = If(bReImpresso, "Reimpressão", "")
                    Transferencia.StatusTransferencia = If(bTrfCustoIgual, "Processada", "")
                    Transferencia.Origem = If(bOrigemTrf, "Loja solicitante", "Loja saída")
                    Transferencia.Destino = If(bOrigemTrf, "Loja para retirada", "Loja destino")
                    Transferencia.Responsavel = If(bOrigemTrf, "Solicitante", "Representante")

                    Empresa = New csRelCadInfoLoja
                    ' Company data comes from the head-office unit of the configured store. Only
                    ' the first row of the returned table is copied, by matching column names, so
                    ' that table must have at least one row.
                    Using cl As New maxLib.maxCadastros.maxUnidadesNegocios(maxLib.maxCadastros.maxUnidadesNegocios.eTipoLoj.Matriz, Configuracoes.maxCFG.CFINLJCTR, False)
                        Dim dtEmp As DataTable = cl.Info_Loja(False, False, True)
                        For Each prop As PropertyInfo In Empresa.GetType().GetProperties()
                            If dtEmp.Columns.Contains(prop.Name) Then
                                prop.SetValue(Empresa, dtEmp.Rows(0)(prop.Name), Nothing)
                            End If
                        Next
                    End Using
                End If

                ' ImpDefIte can expand one database row into several item lines. Each line takes
                ' code, quantity, packaging and price from the expansion, and description and
                ' CFINDQEMB from the row. For example, quantity 2 at price 10.50 gives a CFITOTITF
                ' of 21.00.
                For Each sIt As maxOperacoesComerciaisFuncoesImpressao.sDefIte In oImp.ImpDefIte(reader("CFIPROITF"), reader("CFIEMBITF"), reader("CFIQTDITF"), reader("CFIPRCITF"))
                    lstTransferenciasItens.Add(New csRelImpressaoTransferenciaItens With {
                        .CFIPROITF = sIt.mxCodigo,
                        .CFIDESITF = reader("CFIDESITF"),
                        .CFIQTDITF = sIt.mxQuantidade,
                        .CFIEMBITF = sIt.mxEmbalagem,
                        .CFIPRCITF = sIt.mxPreco,
                        .CFITOTITF = sIt.mxQuantidade * sIt.mxPreco,
                        .CFINDQEMB = reader("CFINDQEMB")
                    })
                Next
            Loop
            ' Closes the reader directly instead of calling FinalizeReader.
            reader.Close()
            reader = Nothing
        End Sub

        Public Overrides Sub GenerateRDLC()
            Dim oParam As New csRelImpressaoTransferenciasParam
            MyBase.GenerateRDLC()

            With oPrinter.mxImpresso
                .Titulo = "Impressão da transferência"
                .AliasRelatorio = "ImpressaoTransferencia"
                .Relatorio = "csRelTrfImpressaoTransferenciasProc.rdlc"
                .TipoEmail = maxUtilitarios.Componentes.Configuracoes.maxEmailsFiltrosPadrao.eMod.Transferencia
                .NomeArquivoExportacao = "Transferencia" & Transferencia.CFICODTRF
                ' Unlike the delivery list report, registers maxTransferencias.UpdateImpTrf as the
                ' confirmation callback.
                .mxValidated_Confirmacao = AddressOf maxTransferencias.UpdateImpTrf
                ' Reads the status that reflection copied in AddBind, so it needs a transfer that
                ' was loaded.
                Dim OrigemTrf = Transferencia.CFISTATRF.Trim().ToUpper()

                oParam.CFIDCPCTR = Configuracoes.maxCFG.CFIDCPCTR
                ' Is False when the status starts with "S". Otherwise it is True only if the
                ' setting is "S" and the status ends with "OK". For example, with the setting "S",
                ' "NOK" gives True and "SOK" gives False.
                oParam.CFIUCTCTR = If(maxUtilitarios.Extensoes.maxConv.GetNoEmpty(OrigemTrf, "N").ToString.Substring(0, 1).Equals("S"), False, Configuracoes.maxCFG.CFIUCTCTR.Equals("S") AndAlso OrigemTrf.EndsWith("OK"))
                oParam.lClicsPantanal = maxUtilitarios.Extensoes.maxCliCS.PANTANAL
                oParam.LogoEmpresa = DefImageEmpresa()

                ' Adds to the existing Source list instead of replacing it. Single objects are
                ' wrapped in arrays so each one becomes a one-row table named after its class.
                With .Source
                    .Add(New maxRelPropriedades.objSource With {
                        .SourceDados = lstTransferenciasItens,
                        .TableNome = NameOf(csRelImpressaoTransferenciaItens)
                    })
                    .Add(New maxRelPropriedades.objSource With {
                        .SourceDados = {Empresa},
                        .TableNome = NameOf(csRelCadInfoLoja)
                    })
                    .Add(New maxRelPropriedades.objSource With {
                        .SourceDados = {Transferencia},
                        .TableNome = NameOf(csRelImpressaoTransferencia)
                    })
                    .Add(New maxRelPropriedades.objSource With {
                        .SourceDados = {oParam},
                        .TableNome = NameOf(csRelImpressaoTransferenciasParam)
                    })
                End With
            End With
        End Sub
    End Class
End Namespace
