' Builds the print job for a delivery list by reusing the order report DAO it inherits and
' changing only the procedure name. AddBind turns each result row into a csRelImpRom through
' ConvertItem and stores it in lstReservas. The base fills the shared order fields, and this class
' adds carrier, pickup depot and delivery fields. GenerateRDLC then binds lstReservas and one
' parameter object as the report's two data sources, so AddBind must run first.
Option Compare Text
Namespace DAO
    Public Class csRelImpRomDAO
        Inherits csRelImpPedDAO

        Protected Overrides ReadOnly Property cProcedure As String
            Get
                Return "cs_imp_Romaneio"
            End Get
        End Property

        Public Sub New(ByRef localReport As Microsoft.Reporting.WinForms.ReportViewer)
            MyBase.New(localReport)
        End Sub

        Protected Overrides Function ConvertItem(reader As Devart.Data.PostgreSql.PgSqlDataReader, item As Model.IcsRelImpPed) As Model.IcsRelImpPed
            ' The cast to csRelImpRom works because AddBind always passes a new csRelImpRom as the
            ' item; any other item type would fail here at run time.
            Dim [oR] As Model.csRelImpRom = MyBase.ConvertItem(reader, item)

            [oR].ItemPrecoTotalTitulo = reader("ItemPrecoTotalTitulo")
            [oR].TransportadoraCodigo = reader("TransportadoraCodigo")
            [oR].TransportadoraNome = reader("TransportadoraNome")
            [oR].TransportadoraEndereco = reader("TransportadoraEndereco")
            [oR].DepositoRetirada = reader("DepositoRetirada")
            [oR].EntregaCodigo = reader("EntregaCodigo")
            [oR].EntregaPrioridade = reader("EntregaPrioridade")
            [oR].EntregaData = reader("EntregaData")
            [oR].EntregaHorario = reader("EntregaHorario")

            Return [oR]
        End Function
        Public Overrides Sub GenerateRDLC()
            Dim oParam As New Model.csRelImpRomParam

            MyBase.GenerateRDLC()

            With oPrinter.mxImpresso
                .Titulo = "Impressão do romaneio"
                .AliasRelatorio = "ImpressaoRomaneios"
                .Relatorio = "csRelVenImpressaoRomaneioProc.rdlc"
                .TipoEmail = maxUtilitarios.Componentes.Configuracoes.maxEmailsFiltrosPadrao.eMod.Romaneio
                ' Clears the confirmation callback, while the transfer report sets one.
                .mxValidated_Confirmacao = Nothing

                .EmailEnvioAutomatico = True
                ' Order 123, for example, exports as "RomaneioEntrega123".
                .NomeArquivoExportacao = "RomaneioEntrega" & CFICODPED

                oParam = GenerateBaseParameters(oParam)
                ' Option Compare Text makes this = comparison case-insensitive, so "s" also turns
                ' on value printing.
                oParam.lImprimeValores = maxUtilitarios.Componentes.Configuracoes.maxCFG.CFIIVRCTR = "S"

                ' A fresh list holds this single parameter object.
                lstParams = New List(Of Object)

                lstParams.Add(oParam)
                With oPrinter.mxImpresso
                    ' Replaces any existing Source list, so the report sees only these two tables.
                    ' The table names must match the datasets in the .rdlc file.
                    .Source = New List(Of maxLib.maxGerencial.maxRelPropriedades.objSource)

                    .Source.Add(New maxLib.maxGerencial.maxRelPropriedades.objSource With {
                                .SourceDados = lstReservas,
                                .TableNome = "csRelImpRom"})

                    .Source.Add(New maxLib.maxGerencial.maxRelPropriedades.objSource With {
                                .SourceDados = lstParams,
                                .TableNome = "csRelImpRomParam"})
                End With
            End With
        End Sub

        Public Overrides Sub AddBind(reader As Devart.Data.PostgreSql.PgSqlDataReader)
            Do While reader.Read
                lstReservas.Add(ConvertItem(reader, New Model.csRelImpRom))
            Loop

            ' Cleanup is left to the inherited FinalizeReader, while the transfer DAO closes its
            ' reader itself.
            FinalizeReader(reader)
        End Sub
    End Class
End Namespace
