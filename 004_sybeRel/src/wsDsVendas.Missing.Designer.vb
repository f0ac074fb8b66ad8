Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As wsDsVendas = New wsDsVendas()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    Public Delegate Sub rel_PedidosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_PedidosRowChangeEvent)
    Public Delegate Sub rel_ResumoProdutosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ResumoProdutosRowChangeEvent)
    Public Delegate Sub rel_VenRepresentanteRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenRepresentanteRowChangeEvent)
    Public Delegate Sub rel_VenProdutosControladosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenProdutosControladosRowChangeEvent)
    Public Delegate Sub rel_VenProdutosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenProdutosRowChangeEvent)
    Public Delegate Sub rel_VenClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenClienteRowChangeEvent)
    Public Delegate Sub rel_VenFreteAnaliticoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenFreteAnaliticoRowChangeEvent)
    Public Delegate Sub rel_VenPorDiaRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenPorDiaRowChangeEvent)
    Public Delegate Sub rel_VenProdutoCliRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenProdutoCliRowChangeEvent)
    Public Delegate Sub rel_VenDiarioRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenDiarioRowChangeEvent)
    Public Delegate Sub rel_VenValeRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenValeRowChangeEvent)
    Public Delegate Sub rel_VendasPorRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VendasPorRowChangeEvent)
    Public Delegate Sub rel_VenApuracaoComissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenApuracaoComissaoRowChangeEvent)
    Public Delegate Sub rel_VenAbastecimentoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenAbastecimentoRowChangeEvent)
    Public Delegate Sub rel_VenPremiacaoIndicanteRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenPremiacaoIndicanteRowChangeEvent)
    Public Delegate Sub rel_DescontosConcedidosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_DescontosConcedidosRowChangeEvent)
    Public Delegate Sub rel_VenPedidosEmitidosPRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenPedidosEmitidosPRowChangeEvent)
    Public Delegate Sub rel_VenPedidosEmitidosDRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenPedidosEmitidosDRowChangeEvent)
    Public Delegate Sub rel_DocumentosGeradosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_DocumentosGeradosRowChangeEvent)
    Public Delegate Sub rel_VenOpeCanceladasRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenOpeCanceladasRowChangeEvent)
    Public Delegate Sub rel_VenDevolucaoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenDevolucaoRowChangeEvent)
    Public Delegate Sub relImpPedRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedRowChangeEvent)
    Public Delegate Sub re_VenClientesMensalProdutoRowChangeEventHandler(ByVal sender As Object, ByVal e As re_VenClientesMensalProdutoRowChangeEvent)
    Public Delegate Sub rel_ApuracaoComissaoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ApuracaoComissaoRowChangeEvent)
    Public Delegate Sub rel_ApuracaoComissao_RepresentantesRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ApuracaoComissao_RepresentantesRowChangeEvent)
    Public Delegate Sub rel_ApuracaoComissao_OperacoesRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ApuracaoComissao_OperacoesRowChangeEvent)
    Public Delegate Sub rel_AbastecimentoVendasRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_AbastecimentoVendasRowChangeEvent)
    Public Delegate Sub rel_ComSinteseComercialRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ComSinteseComercialRowChangeEvent)
    Public Delegate Sub rel_ImpressaoNegativoComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ImpressaoNegativoComprasRowChangeEvent)
    Public Delegate Sub relImpPedCabecarioRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedCabecarioRowChangeEvent)
    Public Delegate Sub relImpPedClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedClienteRowChangeEvent)
    Public Delegate Sub relImpPedDadosComplementaresRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedDadosComplementaresRowChangeEvent)
    Public Delegate Sub relImpPedTotaisRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedTotaisRowChangeEvent)
    Public Delegate Sub relImpPedParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As relImpPedParametersRowChangeEvent)
    Public Delegate Sub rel_ImpressaoNegativoComprasParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ImpressaoNegativoComprasParametersRowChangeEvent)
    Public Delegate Sub rel_CysaniaDescontoMatriculasRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_CysaniaDescontoMatriculasRowChangeEvent)
    Public Delegate Sub rel_VenFreteSinteticoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenFreteSinteticoRowChangeEvent)
    Public Delegate Sub reL_VenVeiculosAtendidosRowChangeEventHandler(ByVal sender As Object, ByVal e As reL_VenVeiculosAtendidosRowChangeEvent)
    Public Delegate Sub rel_ParceirosIndicantesRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ParceirosIndicantesRowChangeEvent)
    Public Delegate Sub rel_VenLotesVencimentosRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenLotesVencimentosRowChangeEvent)
    Public Delegate Sub rel_ImpressaoCarneFinanciamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_ImpressaoCarneFinanciamentoRowChangeEvent)
    Public Delegate Sub rel_VenLitragemPorRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenLitragemPorRowChangeEvent)
    Public Delegate Sub rel_VenAnaliseVendasReposicaoEstoqueRowChangeEventHandler(ByVal sender As Object, ByVal e As rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent)
    Partial Public Class rel_PedidosDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_Pedidos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFIPROITEColumn() As DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property

        Public ReadOnly Property CFIDESITEColumn() As DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property

        Public ReadOnly Property CFIEMBITEColumn() As DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property

        Public ReadOnly Property CFICODPEDColumn() As DataColumn
            Get
                Return Me.columnCFICODPED
            End Get
        End Property

        Public ReadOnly Property CFINLJPEDColumn() As DataColumn
            Get
                Return Me.columnCFINLJPED
            End Get
        End Property

        Public ReadOnly Property CFIDTEPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property

        Public ReadOnly Property CFISTAPEDColumn() As DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property

        Public ReadOnly Property CFIFANLOJColumn() As DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property

        Public ReadOnly Property CFINCLPEDColumn() As DataColumn
            Get
                Return Me.columnCFINCLPED
            End Get
        End Property

        Public ReadOnly Property CFINOMREPColumn() As DataColumn
            Get
                Return Me.columnCFINOMREP
            End Get
        End Property

        Public ReadOnly Property CFIDESCPGColumn() As DataColumn
            Get
                Return Me.columnCFIDESCPG
            End Get
        End Property

        Public ReadOnly Property CFIDIAPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDIAPED
            End Get
        End Property

        Public ReadOnly Property CFIQTDITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property

        Public ReadOnly Property CFIPRCITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property

        Public ReadOnly Property SUMPRCITEColumn() As DataColumn
            Get
                Return Me.columnSUMPRCITE
            End Get
        End Property

        Public ReadOnly Property CFIDSCITEColumn() As DataColumn
            Get
                Return Me.columnCFIDSCITE
            End Get
        End Property

        Public ReadOnly Property CFIVALPEDColumn() As DataColumn
            Get
                Return Me.columnCFIVALPED
            End Get
        End Property

        Public ReadOnly Property CFIDSCPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDSCPED
            End Get
        End Property

        Public ReadOnly Property CFIQTDPEDColumn() As DataColumn
            Get
                Return Me.columnCFIQTDPED
            End Get
        End Property

        Public ReadOnly Property CFIFREPEDColumn() As DataColumn
            Get
                Return Me.columnCFIFREPED
            End Get
        End Property

        Public ReadOnly Property CFIOUTPEDColumn() As DataColumn
            Get
                Return Me.columnCFIOUTPED
            End Get
        End Property

        Public ReadOnly Property CFIVLOITEColumn() As DataColumn
            Get
                Return Me.columnCFIVLOITE
            End Get
        End Property

        Public ReadOnly Property CFIQTOITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTOITE
            End Get
        End Property

        Public ReadOnly Property PRGDIARIOColumn() As DataColumn
            Get
                Return Me.columnPRGDIARIO
            End Get
        End Property

        Public ReadOnly Property PRGLOJAColumn() As DataColumn
            Get
                Return Me.columnPRGLOJA
            End Get
        End Property

        Public ReadOnly Property TOTVENPEDColumn() As DataColumn
            Get
                Return Me.columnTOTVENPED
            End Get
        End Property

        Public ReadOnly Property TOTRESPEDColumn() As DataColumn
            Get
                Return Me.columnTOTRESPED
            End Get
        End Property

        Public ReadOnly Property TOTVALPEDColumn() As DataColumn
            Get
                Return Me.columnTOTVALPED
            End Get
        End Property

        Public ReadOnly Property TOTORCPEDColumn() As DataColumn
            Get
                Return Me.columnTOTORCPED
            End Get
        End Property

        Public ReadOnly Property TOTOPEPEDColumn() As DataColumn
            Get
                Return Me.columnTOTOPEPED
            End Get
        End Property

        Public ReadOnly Property GERORCColumn() As DataColumn
            Get
                Return Me.columnGERORC
            End Get
        End Property

        Public ReadOnly Property GERPEDColumn() As DataColumn
            Get
                Return Me.columnGERPED
            End Get
        End Property

        Public ReadOnly Property GERPRAColumn() As DataColumn
            Get
                Return Me.columnGERPRA
            End Get
        End Property

        Public ReadOnly Property GERPRPColumn() As DataColumn
            Get
                Return Me.columnGERPRP
            End Get
        End Property

        Public ReadOnly Property GERDEVColumn() As DataColumn
            Get
                Return Me.columnGERDEV
            End Get
        End Property

        Public ReadOnly Property GERDVAColumn() As DataColumn
            Get
                Return Me.columnGERDVA
            End Get
        End Property

        Public ReadOnly Property GERDVPColumn() As DataColumn
            Get
                Return Me.columnGERDVP
            End Get
        End Property

        Public ReadOnly Property FREORCColumn() As DataColumn
            Get
                Return Me.columnFREORC
            End Get
        End Property

        Public ReadOnly Property OUTORCColumn() As DataColumn
            Get
                Return Me.columnOUTORC
            End Get
        End Property

        Public ReadOnly Property FREPEDColumn() As DataColumn
            Get
                Return Me.columnFREPED
            End Get
        End Property

        Public ReadOnly Property OUTPEDColumn() As DataColumn
            Get
                Return Me.columnOUTPED
            End Get
        End Property

        Public ReadOnly Property TOTPRCITEColumn() As DataColumn
            Get
                Return Me.columnTOTPRCITE
            End Get
        End Property

        Public ReadOnly Property TOTVLOITEColumn() As DataColumn
            Get
                Return Me.columnTOTVLOITE
            End Get
        End Property

        Public ReadOnly Property TOTQTDITEColumn() As DataColumn
            Get
                Return Me.columnTOTQTDITE
            End Get
        End Property

        Public ReadOnly Property TOTQTOITEColumn() As DataColumn
            Get
                Return Me.columnTOTQTOITE
            End Get
        End Property

        Public ReadOnly Property PCLVALDINColumn() As DataColumn
            Get
                Return Me.columnPCLVALDIN
            End Get
        End Property

        Public ReadOnly Property PCLVALCHQColumn() As DataColumn
            Get
                Return Me.columnPCLVALCHQ
            End Get
        End Property

        Public ReadOnly Property PCLVALCARColumn() As DataColumn
            Get
                Return Me.columnPCLVALCAR
            End Get
        End Property

        Public ReadOnly Property PCLVALDUPColumn() As DataColumn
            Get
                Return Me.columnPCLVALDUP
            End Get
        End Property

        Public ReadOnly Property PCLVALOUTColumn() As DataColumn
            Get
                Return Me.columnPCLVALOUT
            End Get
        End Property

        Public ReadOnly Property CFIFANPEDColumn() As DataColumn
            Get
                Return Me.columnCFIFANPED
            End Get
        End Property

        Public ReadOnly Property CFIGRJPEDColumn() As DataColumn
            Get
                Return Me.columnCFIGRJPED
            End Get
        End Property

        Public ReadOnly Property PCLVALDEPColumn() As DataColumn
            Get
                Return Me.columnPCLVALDEP
            End Get
        End Property

        Public ReadOnly Property PCLVALVOUColumn() As DataColumn
            Get
                Return Me.columnPCLVALVOU
            End Get
        End Property

        Public ReadOnly Property PCLVALVAEColumn() As DataColumn
            Get
                Return Me.columnPCLVALVAE
            End Get
        End Property

        Public ReadOnly Property PCLVALCREColumn() As DataColumn
            Get
                Return Me.columnPCLVALCRE
            End Get
        End Property

        Public ReadOnly Property CFIREPPEDColumn() As DataColumn
            Get
                Return Me.columnCFIREPPED
            End Get
        End Property

        Public ReadOnly Property PCLVALRECColumn() As DataColumn
            Get
                Return Me.columnPCLVALREC
            End Get
        End Property

        Public ReadOnly Property PCLVALCDSColumn() As DataColumn
            Get
                Return Me.columnPCLVALCDS
            End Get
        End Property

        Public ReadOnly Property PCLCODLOTColumn() As DataColumn
            Get
                Return Me.columnPCLCODLOT
            End Get
        End Property

        Public ReadOnly Property PCLFCXCCCColumn() As DataColumn
            Get
                Return Me.columnPCLFCXCCC
            End Get
        End Property

        Public ReadOnly Property PEDCOUNTColumn() As DataColumn
            Get
                Return Me.columnPEDCOUNT
            End Get
        End Property
    End Class

    Partial Public Class rel_PedidosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_PedidosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_PedidosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_PedidosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ResumoProdutosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ResumoProdutosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ResumoProdutosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ResumoProdutosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenRepresentanteDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenRepresentante"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFIREPPEDColumn() As DataColumn
            Get
                Return Me.columnCFIREPPED
            End Get
        End Property

        Public ReadOnly Property CFINOMREPColumn() As DataColumn
            Get
                Return Me.columnCFINOMREP
            End Get
        End Property

        Public ReadOnly Property CFIPROITEColumn() As DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property

        Public ReadOnly Property CFIDESITEColumn() As DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property

        Public ReadOnly Property PROCOMLUCColumn() As DataColumn
            Get
                Return Me.columnPROCOMLUC
            End Get
        End Property

        Public ReadOnly Property CFILISPEDColumn() As DataColumn
            Get
                Return Me.columnCFILISPED
            End Get
        End Property

        Public ReadOnly Property CFICODCLIColumn() As DataColumn
            Get
                Return Me.columnCFICODCLI
            End Get
        End Property

        Public ReadOnly Property CFIFANCLIColumn() As DataColumn
            Get
                Return Me.columnCFIFANCLI
            End Get
        End Property

        Public ReadOnly Property NOTAColumn() As DataColumn
            Get
                Return Me.columnNOTA
            End Get
        End Property

        Public ReadOnly Property CUPOMColumn() As DataColumn
            Get
                Return Me.columnCUPOM
            End Get
        End Property

        Public ReadOnly Property CFISTAPEDColumn() As DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property

        Public ReadOnly Property IMPOSTOColumn() As DataColumn
            Get
                Return Me.columnIMPOSTO
            End Get
        End Property

        Public ReadOnly Property VALORColumn() As DataColumn
            Get
                Return Me.columnVALOR
            End Get
        End Property

        Public ReadOnly Property ACRESCIMOColumn() As DataColumn
            Get
                Return Me.columnACRESCIMO
            End Get
        End Property

        Public ReadOnly Property VALOR_DESCColumn() As DataColumn
            Get
                Return Me.columnVALOR_DESC
            End Get
        End Property

        Public ReadOnly Property DESCONTOColumn() As DataColumn
            Get
                Return Me.columnDESCONTO
            End Get
        End Property

        Public ReadOnly Property LUCROMEDColumn() As DataColumn
            Get
                Return Me.columnLUCROMED
            End Get
        End Property

        Public ReadOnly Property TOTIMPREPColumn() As DataColumn
            Get
                Return Me.columnTOTIMPREP
            End Get
        End Property

        Public ReadOnly Property TOTIMPGERColumn() As DataColumn
            Get
                Return Me.columnTOTIMPGER
            End Get
        End Property

        Public ReadOnly Property TOTVDSREPColumn() As DataColumn
            Get
                Return Me.columnTOTVDSREP
            End Get
        End Property

        Public ReadOnly Property TOTACRREPColumn() As DataColumn
            Get
                Return Me.columnTOTACRREP
            End Get
        End Property

        Public ReadOnly Property TOTDSCREPColumn() As DataColumn
            Get
                Return Me.columnTOTDSCREP
            End Get
        End Property

        Public ReadOnly Property TOTVDSGERColumn() As DataColumn
            Get
                Return Me.columnTOTVDSGER
            End Get
        End Property

        Public ReadOnly Property TOTACRGERColumn() As DataColumn
            Get
                Return Me.columnTOTACRGER
            End Get
        End Property

        Public ReadOnly Property TOTDSCGERColumn() As DataColumn
            Get
                Return Me.columnTOTDSCGER
            End Get
        End Property

        Public ReadOnly Property TOTVLRREPColumn() As DataColumn
            Get
                Return Me.columnTOTVLRREP
            End Get
        End Property

        Public ReadOnly Property TOTVLRGERColumn() As DataColumn
            Get
                Return Me.columnTOTVLRGER
            End Get
        End Property

        Public ReadOnly Property PROGDIARIOColumn() As DataColumn
            Get
                Return Me.columnPROGDIARIO
            End Get
        End Property

        Public ReadOnly Property CFICPGPEDColumn() As DataColumn
            Get
                Return Me.columnCFICPGPED
            End Get
        End Property

        Public ReadOnly Property CFIDESPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDESPED
            End Get
        End Property

        Public ReadOnly Property CFIREGCLIColumn() As DataColumn
            Get
                Return Me.columnCFIREGCLI
            End Get
        End Property

        Public ReadOnly Property CFIDESREGColumn() As DataColumn
            Get
                Return Me.columnCFIDESREG
            End Get
        End Property

        Public ReadOnly Property CFIDESTPRColumn() As DataColumn
            Get
                Return Me.columnCFIDESTPR
            End Get
        End Property

        Public ReadOnly Property LUCROMEDIAColumn() As DataColumn
            Get
                Return Me.columnLUCROMEDIA
            End Get
        End Property

        Public ReadOnly Property CFIFANPEDColumn() As DataColumn
            Get
                Return Me.columnCFIFANPED
            End Get
        End Property

        Public ReadOnly Property CFICLIPEDColumn() As DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property

        Public ReadOnly Property CFIFANPINColumn() As DataColumn
            Get
                Return Me.columnCFIFANPIN
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenRepresentanteRow
            Get
                Return CType(Me.Rows(index),rel_VenRepresentanteRow)
            End Get
        End Property
    End Class

    Partial Public Class rel_VenRepresentanteRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenRepresentante = CType(Me.Table,rel_VenRepresentanteDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenRepresentanteRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenRepresentanteRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenRepresentanteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenRepresentanteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenProdutosControladosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenProdutosControladosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenProdutosControladosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenProdutosControladosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenProdutosDataTable
        Private columnCFIPROITE As DataColumn

        Private columnCFIDESITE As DataColumn

        Private columnCFIEMBITE As DataColumn

        Private columnCFICLIPED As DataColumn

        Private columnCFIFANCLI As DataColumn

        Private columnCFIMAQLIS As DataColumn

        Private columnCFISTAPED As DataColumn

        Private columnCFIPRCITE As DataColumn

        Private columnCFIQTDITE As DataColumn

        Private columnCFIQTOITE As DataColumn

        Private columnCFIPCUITE As DataColumn

        Private columnQTDEDIA As DataColumn

        Private columnESTMEDIO As DataColumn

        Private columnPRCMEDIO As DataColumn

        Private columnESTOQUE As DataColumn

        Private columnSITUACAO As DataColumn

        Private columnSUBQTDE As DataColumn

        Private columnSUBVALOR As DataColumn

        Private columnTOTQTDE As DataColumn

        Private columnTOTVALOR As DataColumn

        Private columnCFIPEDITE As DataColumn

        Private columnCFINLJITE As DataColumn

        Private columnCFIFANLOJ As DataColumn

        Private columnCFIPRLITE As DataColumn

        Private columnCFIACRITE As DataColumn

        Private columnCFIDSCITE As DataColumn

        Private columnSUBPRECO As DataColumn

        Private columnSUBACRES As DataColumn

        Private columnSUBDESC As DataColumn

        Private columnTOTPRECO As DataColumn

        Private columnTOTACRES As DataColumn

        Private columnTOTDESC As DataColumn

        Private columnCFIDTEPED As DataColumn

        Private columnPRODUTO As DataColumn

        Private columnCFITOTITE As DataColumn

        Private columnCFINCMLIS As DataColumn

        Private columnCFIFABLIS As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenProdutos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFIPROITEColumn() As DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property

        Public ReadOnly Property CFIDESITEColumn() As DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property

        Public ReadOnly Property CFIEMBITEColumn() As DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property

        Public ReadOnly Property CFICLIPEDColumn() As DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property

        Public ReadOnly Property CFIFANCLIColumn() As DataColumn
            Get
                Return Me.columnCFIFANCLI
            End Get
        End Property

        Public ReadOnly Property CFIMAQLISColumn() As DataColumn
            Get
                Return Me.columnCFIMAQLIS
            End Get
        End Property

        Public ReadOnly Property CFISTAPEDColumn() As DataColumn
            Get
                Return Me.columnCFISTAPED
            End Get
        End Property

        Public ReadOnly Property CFIPRCITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property

        Public ReadOnly Property CFIQTDITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property

        Public ReadOnly Property CFIQTOITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTOITE
            End Get
        End Property

        Public ReadOnly Property CFIPCUITEColumn() As DataColumn
            Get
                Return Me.columnCFIPCUITE
            End Get
        End Property

        Public ReadOnly Property QTDEDIAColumn() As DataColumn
            Get
                Return Me.columnQTDEDIA
            End Get
        End Property

        Public ReadOnly Property ESTMEDIOColumn() As DataColumn
            Get
                Return Me.columnESTMEDIO
            End Get
        End Property

        Public ReadOnly Property PRCMEDIOColumn() As DataColumn
            Get
                Return Me.columnPRCMEDIO
            End Get
        End Property

        Public ReadOnly Property ESTOQUEColumn() As DataColumn
            Get
                Return Me.columnESTOQUE
            End Get
        End Property

        Public ReadOnly Property SITUACAOColumn() As DataColumn
            Get
                Return Me.columnSITUACAO
            End Get
        End Property

        Public ReadOnly Property SUBQTDEColumn() As DataColumn
            Get
                Return Me.columnSUBQTDE
            End Get
        End Property

        Public ReadOnly Property SUBVALORColumn() As DataColumn
            Get
                Return Me.columnSUBVALOR
            End Get
        End Property

        Public ReadOnly Property TOTQTDEColumn() As DataColumn
            Get
                Return Me.columnTOTQTDE
            End Get
        End Property

        Public ReadOnly Property TOTVALORColumn() As DataColumn
            Get
                Return Me.columnTOTVALOR
            End Get
        End Property

        Public ReadOnly Property CFIPEDITEColumn() As DataColumn
            Get
                Return Me.columnCFIPEDITE
            End Get
        End Property

        Public ReadOnly Property CFINLJITEColumn() As DataColumn
            Get
                Return Me.columnCFINLJITE
            End Get
        End Property

        Public ReadOnly Property CFIFANLOJColumn() As DataColumn
            Get
                Return Me.columnCFIFANLOJ
            End Get
        End Property

        Public ReadOnly Property CFIPRLITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRLITE
            End Get
        End Property

        Public ReadOnly Property CFIACRITEColumn() As DataColumn
            Get
                Return Me.columnCFIACRITE
            End Get
        End Property

        Public ReadOnly Property TOTPRECOColumn() As DataColumn
            Get
                Return Me.columnTOTPRECO
            End Get
        End Property

        Public ReadOnly Property TOTACRESColumn() As DataColumn
            Get
                Return Me.columnTOTACRES
            End Get
        End Property

        Public ReadOnly Property TOTDESCColumn() As DataColumn
            Get
                Return Me.columnTOTDESC
            End Get
        End Property

        Public ReadOnly Property CFIDTEPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property

        Public ReadOnly Property PRODUTOColumn() As DataColumn
            Get
                Return Me.columnPRODUTO
            End Get
        End Property

        Public ReadOnly Property CFITOTITEColumn() As DataColumn
            Get
                Return Me.columnCFITOTITE
            End Get
        End Property

        Public ReadOnly Property CFINCMLISColumn() As DataColumn
            Get
                Return Me.columnCFINCMLIS
            End Get
        End Property

        Public ReadOnly Property CFIFABLISColumn() As DataColumn
            Get
                Return Me.columnCFIFABLIS
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenProdutosRow
            Get
                Return CType(Me.Rows(index),rel_VenProdutosRow)
            End Get
        End Property

        Public Event rel_VenProdutosRowChanged As rel_VenProdutosRowChangeEventHandler

        Public Event rel_VenProdutosRowChanging As rel_VenProdutosRowChangeEventHandler

        Public Event rel_VenProdutosRowDeleted As rel_VenProdutosRowChangeEventHandler

        Public Event rel_VenProdutosRowDeleting As rel_VenProdutosRowChangeEventHandler

        Friend Sub InitVars()
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIFANCLI = MyBase.Columns("CFIFANCLI")
            Me.columnCFIMAQLIS = MyBase.Columns("CFIMAQLIS")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIQTOITE = MyBase.Columns("CFIQTOITE")
            Me.columnCFIPCUITE = MyBase.Columns("CFIPCUITE")
            Me.columnQTDEDIA = MyBase.Columns("QTDEDIA")
            Me.columnESTMEDIO = MyBase.Columns("ESTMEDIO")
            Me.columnPRCMEDIO = MyBase.Columns("PRCMEDIO")
            Me.columnESTOQUE = MyBase.Columns("ESTOQUE")
            Me.columnSITUACAO = MyBase.Columns("SITUACAO")
            Me.columnSUBQTDE = MyBase.Columns("SUBQTDE")
            Me.columnSUBVALOR = MyBase.Columns("SUBVALOR")
            Me.columnTOTQTDE = MyBase.Columns("TOTQTDE")
            Me.columnTOTVALOR = MyBase.Columns("TOTVALOR")
            Me.columnCFIPEDITE = MyBase.Columns("CFIPEDITE")
            Me.columnCFINLJITE = MyBase.Columns("CFINLJITE")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFIPRLITE = MyBase.Columns("CFIPRLITE")
            Me.columnCFIACRITE = MyBase.Columns("CFIACRITE")
            Me.columnCFIDSCITE = MyBase.Columns("CFIDSCITE")
            Me.columnSUBPRECO = MyBase.Columns("SUBPRECO")
            Me.columnSUBACRES = MyBase.Columns("SUBACRES")
            Me.columnSUBDESC = MyBase.Columns("SUBDESC")
            Me.columnTOTPRECO = MyBase.Columns("TOTPRECO")
            Me.columnTOTACRES = MyBase.Columns("TOTACRES")
            Me.columnTOTDESC = MyBase.Columns("TOTDESC")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnPRODUTO = MyBase.Columns("PRODUTO")
            Me.columnCFITOTITE = MyBase.Columns("CFITOTITE")
            Me.columnCFINCMLIS = MyBase.Columns("CFINCMLIS")
            Me.columnCFIFABLIS = MyBase.Columns("CFIFABLIS")
        End Sub
    End Class

    Partial Public Class rel_VenProdutosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenProdutosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenProdutosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenProdutosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenClienteRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenClienteRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenClienteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenClienteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenFreteAnaliticoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenFreteAnaliticoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenFreteAnaliticoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenFreteAnaliticoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenFreteAnaliticoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenValesFuncionariosDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property cficodretColumn() As DataColumn
            Get
                Return Me.columncficodret
            End Get
        End Property

        Public ReadOnly Property cfidatretColumn() As DataColumn
            Get
                Return Me.columncfidatret
            End Get
        End Property

        Public ReadOnly Property cficplretColumn() As DataColumn
            Get
                Return Me.columncficplret
            End Get
        End Property

        Public ReadOnly Property cfivalretColumn() As DataColumn
            Get
                Return Me.columncfivalret
            End Get
        End Property

        Public ReadOnly Property cfifanlojColumn() As DataColumn
            Get
                Return Me.columncfifanloj
            End Get
        End Property

        Public ReadOnly Property cfinomrepColumn() As DataColumn
            Get
                Return Me.columncfinomrep
            End Get
        End Property

        Public ReadOnly Property cfisacretColumn() As DataColumn
            Get
                Return Me.columncfisacret
            End Get
        End Property

        Public ReadOnly Property cficonretColumn() As DataColumn
            Get
                Return Me.columncficonret
            End Get
        End Property

        Public ReadOnly Property cfipedretColumn() As DataColumn
            Get
                Return Me.columncfipedret
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenValesFuncionariosRow
            Get
                Return CType(Me.Rows(index),rel_VenValesFuncionariosRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columncficodret = MyBase.Columns("cficodret")
            Me.columncfidatret = MyBase.Columns("cfidatret")
            Me.columncficplret = MyBase.Columns("cficplret")
            Me.columncfivalret = MyBase.Columns("cfivalret")
            Me.columncfifanloj = MyBase.Columns("cfifanloj")
            Me.columncfinomrep = MyBase.Columns("cfinomrep")
            Me.columncfisacret = MyBase.Columns("cfisacret")
            Me.columncficonret = MyBase.Columns("cficonret")
            Me.columncfipedret = MyBase.Columns("cfipedret")
        End Sub

        Private Sub InitClass()
            Me.columncficodret = New DataColumn("cficodret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncficodret)
            Me.columncfidatret = New DataColumn("cfidatret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfidatret)
            Me.columncficplret = New DataColumn("cficplret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncficplret)
            Me.columncfivalret = New DataColumn("cfivalret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfivalret)
            Me.columncfifanloj = New DataColumn("cfifanloj", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfifanloj)
            Me.columncfinomrep = New DataColumn("cfinomrep", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfinomrep)
            Me.columncfisacret = New DataColumn("cfisacret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfisacret)
            Me.columncficonret = New DataColumn("cficonret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncficonret)
            Me.columncfipedret = New DataColumn("cfipedret", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfipedret)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_VenValesFuncionariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_VenValesFuncionariosRow)
        End Function
    End Class

    Partial Public Class rel_VenValesFuncionariosRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenValesFuncionarios = CType(Me.Table,rel_VenValesFuncionariosDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenPorDiaDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenPorDia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFICODPEDColumn() As DataColumn
            Get
                Return Me.columnCFICODPED
            End Get
        End Property

        Public ReadOnly Property CFINLJPEDColumn() As DataColumn
            Get
                Return Me.columnCFINLJPED
            End Get
        End Property

        Public ReadOnly Property CFIDTEPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property

        Public ReadOnly Property CFICLIPEDColumn() As DataColumn
            Get
                Return Me.columnCFICLIPED
            End Get
        End Property

        Public ReadOnly Property CFINCLPEDColumn() As DataColumn
            Get
                Return Me.columnCFINCLPED
            End Get
        End Property

        Public ReadOnly Property CFIVICNOTColumn() As DataColumn
            Get
                Return Me.columnCFIVICNOT
            End Get
        End Property

        Public ReadOnly Property CFIVALPEDColumn() As DataColumn
            Get
                Return Me.columnCFIVALPED
            End Get
        End Property

        Public ReadOnly Property CFIVALPCLColumn() As DataColumn
            Get
                Return Me.columnCFIVALPCL
            End Get
        End Property

        Public ReadOnly Property CFIFPGPCLColumn() As DataColumn
            Get
                Return Me.columnCFIFPGPCL
            End Get
        End Property

        Public ReadOnly Property DESFPGPCLColumn() As DataColumn
            Get
                Return Me.columnDESFPGPCL
            End Get
        End Property
    End Class

    Partial Public Class rel_VenPorDiaRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenPorDiaRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenPorDiaRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenPorDiaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenProdutoCliRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenProdutoCliRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenProdutoCliRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenProdutoCliRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rlVendasDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rlVendasRow
            Get
                Return CType(Me.Rows(index),rlVendasRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columncficliped = MyBase.Columns("cficliped")
            Me.columncfifanped = MyBase.Columns("cfifanped")
            Me.columncfivalped = MyBase.Columns("cfivalped")
            Me.columncfidteped = MyBase.Columns("cfidteped")
            Me.columncficodped = MyBase.Columns("cficodped")
            Me.columncfistaped = MyBase.Columns("cfistaped")
        End Sub

        Private Sub InitClass()
            Me.columncficliped = New DataColumn("cficliped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncficliped)
            Me.columncfifanped = New DataColumn("cfifanped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfifanped)
            Me.columncfivalped = New DataColumn("cfivalped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfivalped)
            Me.columncfidteped = New DataColumn("cfidteped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfidteped)
            Me.columncficodped = New DataColumn("cficodped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncficodped)
            Me.columncfistaped = New DataColumn("cfistaped", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncfistaped)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rlVendasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rlVendasRow)
        End Function
    End Class

    Partial Public Class rlVendasRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenDiarioDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenDiario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFIPRCITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property

        Public ReadOnly Property CFIPRCITE_COMDESCColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE_COMDESC
            End Get
        End Property

        Public ReadOnly Property CFIPRCITE_FRETEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE_FRETE
            End Get
        End Property

        Public ReadOnly Property FRETEColumn() As DataColumn
            Get
                Return Me.columnFRETE
            End Get
        End Property

        Public ReadOnly Property IMPOSTOColumn() As DataColumn
            Get
                Return Me.columnIMPOSTO
            End Get
        End Property

        Public ReadOnly Property CFIPCUITEColumn() As DataColumn
            Get
                Return Me.columnCFIPCUITE
            End Get
        End Property

        Public ReadOnly Property CFILVCCFGColumn() As DataColumn
            Get
                Return Me.columnCFILVCCFG
            End Get
        End Property

        Public ReadOnly Property CFIDCPCFGColumn() As DataColumn
            Get
                Return Me.columnCFIDCPCFG
            End Get
        End Property

        Public ReadOnly Property CFIPRLITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRLITE
            End Get
        End Property

        Public ReadOnly Property TOTALITENSColumn() As DataColumn
            Get
                Return Me.columnTOTALITENS
            End Get
        End Property

        Public ReadOnly Property TOTALIMPOSTOSColumn() As DataColumn
            Get
                Return Me.columnTOTALIMPOSTOS
            End Get
        End Property
    End Class

    Partial Public Class rel_VenDiarioRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenDiario = CType(Me.Table,rel_VenDiarioDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenDiarioRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenDiarioRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenDiarioRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenDiarioRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenValeRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenValeRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenValeRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenValeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VendasPorRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VendasPorRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VendasPorRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VendasPorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VendasPorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenApuracaoComissaoDataTable
        Private columnCVALPED As DataColumn

        Private columnCFIREPPED As DataColumn

        Private columnCFINOMREP As DataColumn

        Private columnCFICLIPED As DataColumn

        Private columnCFIFANCLI As DataColumn

        Private columnCFICODPED As DataColumn

        Private columnCFIFANLOJ As DataColumn

        Private columnCFISTAPED As DataColumn

        Private columnNOTA As DataColumn

        Private columnCUPOM As DataColumn

        Private columnCFIDTEPED As DataColumn

        Private columnCFIVNFPED As DataColumn

        Private columnCFIQTDITE As DataColumn

        Private columnCFIPRLITE As DataColumn

        Private columnCFITPNPED As DataColumn

        Private columnCFIDSCITE As DataColumn

        Private columnCFIDSCPED As DataColumn

        Private columnCFIFREPED As DataColumn

        Private columnCFIOUTPED As DataColumn

        Private columnCFIINDPED As DataColumn

        Private columnCFIDSCREP As DataColumn

        Private columnCFICOMREP As DataColumn

        Private columnCFIC20REP As DataColumn

        Private columnCFIDS1REP As DataColumn

        Private columnCFIC21REP As DataColumn

        Private columnCFIDS2REP As DataColumn

        Private columnCFIC22REP As DataColumn

        Private columnCFIDS3REP As DataColumn

        Private columnCFICO3REP As DataColumn

        Private columnCFIC23REP As DataColumn

        Private columnCFIPRCITE As DataColumn

        Private columnDSCITE As DataColumn

        Private columnCFICODIFC As DataColumn

        Private columnCFIPROIFC As DataColumn

        Private columnCFIDESIFC As DataColumn

        Private columnCFIEMBIFC As DataColumn

        Private columnCFISTAIFC As DataColumn

        Private columnCFINLJIFC As DataColumn

        Private columnCFIPRCIFC As DataColumn

        Private columnCFICODFCO As DataColumn

        Private columnCFINLJFCO As DataColumn

        Private columnCFIDSCFCO As DataColumn

        Private columnCFIVALFCO As DataColumn

        Private columnCFISTACHQ As DataColumn

        Private columnCFIVALCHQ As DataColumn

        Private columnCFIVALDUP As DataColumn

        Private columnCVALVPG As DataColumn

        Private columnCVALCOM As DataColumn

        Private columnCCOMPRO As DataColumn

        Private columnCFIPROITE As DataColumn

        Private columnCFIDESITE As DataColumn

        Private columnCFIEMBITE As DataColumn

        Private columnCFIDATITE As DataColumn

        Private columnCFINCFPED As DataColumn

        Private columnCFIECFPED As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenApuracaoComissao"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property NOTAColumn() As DataColumn
            Get
                Return Me.columnNOTA
            End Get
        End Property

        Public ReadOnly Property CUPOMColumn() As DataColumn
            Get
                Return Me.columnCUPOM
            End Get
        End Property

        Public ReadOnly Property CFIDTEPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDTEPED
            End Get
        End Property

        Public ReadOnly Property CFIVNFPEDColumn() As DataColumn
            Get
                Return Me.columnCFIVNFPED
            End Get
        End Property

        Public ReadOnly Property CFIQTDITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property

        Public ReadOnly Property CFIPRLITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRLITE
            End Get
        End Property

        Public ReadOnly Property CFITPNPEDColumn() As DataColumn
            Get
                Return Me.columnCFITPNPED
            End Get
        End Property

        Public ReadOnly Property CFIDSCITEColumn() As DataColumn
            Get
                Return Me.columnCFIDSCITE
            End Get
        End Property

        Public ReadOnly Property CFIDSCPEDColumn() As DataColumn
            Get
                Return Me.columnCFIDSCPED
            End Get
        End Property

        Public ReadOnly Property CFIFREPEDColumn() As DataColumn
            Get
                Return Me.columnCFIFREPED
            End Get
        End Property

        Public ReadOnly Property CFIOUTPEDColumn() As DataColumn
            Get
                Return Me.columnCFIOUTPED
            End Get
        End Property

        Public ReadOnly Property CFIINDPEDColumn() As DataColumn
            Get
                Return Me.columnCFIINDPED
            End Get
        End Property

        Public ReadOnly Property CFIDSCREPColumn() As DataColumn
            Get
                Return Me.columnCFIDSCREP
            End Get
        End Property

        Public ReadOnly Property CFICOMREPColumn() As DataColumn
            Get
                Return Me.columnCFICOMREP
            End Get
        End Property

        Public ReadOnly Property CFIC20REPColumn() As DataColumn
            Get
                Return Me.columnCFIC20REP
            End Get
        End Property

        Public ReadOnly Property CFIDS1REPColumn() As DataColumn
            Get
                Return Me.columnCFIDS1REP
            End Get
        End Property

        Public ReadOnly Property CFIC21REPColumn() As DataColumn
            Get
                Return Me.columnCFIC21REP
            End Get
        End Property

        Public ReadOnly Property CFIDS2REPColumn() As DataColumn
            Get
                Return Me.columnCFIDS2REP
            End Get
        End Property

        Public ReadOnly Property CFIC22REPColumn() As DataColumn
            Get
                Return Me.columnCFIC22REP
            End Get
        End Property

        Public ReadOnly Property CFIDS3REPColumn() As DataColumn
            Get
                Return Me.columnCFIDS3REP
            End Get
        End Property

        Public ReadOnly Property CFICO3REPColumn() As DataColumn
            Get
                Return Me.columnCFICO3REP
            End Get
        End Property

        Public ReadOnly Property CFIC23REPColumn() As DataColumn
            Get
                Return Me.columnCFIC23REP
            End Get
        End Property

        Public ReadOnly Property CFIPRCITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property

        Public ReadOnly Property DSCITEColumn() As DataColumn
            Get
                Return Me.columnDSCITE
            End Get
        End Property

        Public ReadOnly Property CFICODIFCColumn() As DataColumn
            Get
                Return Me.columnCFICODIFC
            End Get
        End Property

        Public ReadOnly Property CFIPROIFCColumn() As DataColumn
            Get
                Return Me.columnCFIPROIFC
            End Get
        End Property

        Public ReadOnly Property CFIDESIFCColumn() As DataColumn
            Get
                Return Me.columnCFIDESIFC
            End Get
        End Property

        Public ReadOnly Property CFIEMBIFCColumn() As DataColumn
            Get
                Return Me.columnCFIEMBIFC
            End Get
        End Property

        Public ReadOnly Property CFISTAIFCColumn() As DataColumn
            Get
                Return Me.columnCFISTAIFC
            End Get
        End Property

        Public ReadOnly Property CFINLJIFCColumn() As DataColumn
            Get
                Return Me.columnCFINLJIFC
            End Get
        End Property

        Public ReadOnly Property CFIPRCIFCColumn() As DataColumn
            Get
                Return Me.columnCFIPRCIFC
            End Get
        End Property

        Public ReadOnly Property CFICODFCOColumn() As DataColumn
            Get
                Return Me.columnCFICODFCO
            End Get
        End Property

        Public ReadOnly Property CFINLJFCOColumn() As DataColumn
            Get
                Return Me.columnCFINLJFCO
            End Get
        End Property

        Public ReadOnly Property CFIDSCFCOColumn() As DataColumn
            Get
                Return Me.columnCFIDSCFCO
            End Get
        End Property

        Public ReadOnly Property CFIVALFCOColumn() As DataColumn
            Get
                Return Me.columnCFIVALFCO
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenApuracaoComissaoRow
            Get
                Return CType(Me.Rows(index),rel_VenApuracaoComissaoRow)
            End Get
        End Property

        Public Event rel_VenApuracaoComissaoRowChanged As rel_VenApuracaoComissaoRowChangeEventHandler

        Public Event rel_VenApuracaoComissaoRowChanging As rel_VenApuracaoComissaoRowChangeEventHandler

        Public Event rel_VenApuracaoComissaoRowDeleted As rel_VenApuracaoComissaoRowChangeEventHandler

        Public Event rel_VenApuracaoComissaoRowDeleting As rel_VenApuracaoComissaoRowChangeEventHandler
    End Class

    Partial Public Class rel_VenApuracaoComissaoRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenApuracaoComissao = CType(Me.Table,rel_VenApuracaoComissaoDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenApuracaoComissaoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenApuracaoComissaoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenApuracaoComissaoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenApuracaoComissaoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenAbastecimentoDataTable
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenAbastecimentoRow
            Get
                Return CType(Me.Rows(index),rel_VenAbastecimentoRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFICLIITE = MyBase.Columns("CFICLIITE")
            Me.columnCFIFANITE = MyBase.Columns("CFIFANITE")
            Me.columnCFIPEDITE = MyBase.Columns("CFIPEDITE")
            Me.columnCFIDATITE = MyBase.Columns("CFIDATITE")
            Me.columnCFINLJITE = MyBase.Columns("CFINLJITE")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
        End Sub

        Private Sub InitClass()
            Me.columnCFIPROITE = New DataColumn("CFIPROITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New DataColumn("CFIDESITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New DataColumn("CFIEMBITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFICLIITE = New DataColumn("CFICLIITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIITE)
            Me.columnCFIFANITE = New DataColumn("CFIFANITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANITE)
            Me.columnCFIPEDITE = New DataColumn("CFIPEDITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPEDITE)
            Me.columnCFIDATITE = New DataColumn("CFIDATITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATITE)
            Me.columnCFINLJITE = New DataColumn("CFINLJITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJITE)
            Me.columnCFIQTDITE = New DataColumn("CFIQTDITE", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_VenAbastecimentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_VenAbastecimentoRow)
        End Function
    End Class

    Partial Public Class rel_VenAbastecimentoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenAbastecimentoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenAbastecimentoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenAbastecimentoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenAbastecimentoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenPremiacaoIndicanteDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenPremiacaoIndicante"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFICOMRELColumn() As DataColumn
            Get
                Return Me.columnCFICOMREL
            End Get
        End Property

        Public ReadOnly Property CFIREPPEDColumn() As DataColumn
            Get
                Return Me.columnCFIREPPED
            End Get
        End Property
    End Class

    Partial Public Class rel_VenPremiacaoIndicanteRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenPremiacaoIndicante = CType(Me.Table,rel_VenPremiacaoIndicanteDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenPremiacaoIndicanteRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenPremiacaoIndicanteRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenPremiacaoIndicanteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenPremiacaoIndicanteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_DescontosConcedidosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_DescontosConcedidosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_DescontosConcedidosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_DescontosConcedidosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenPedidosEmitidosPRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenPedidosEmitidosPRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenPedidosEmitidosPRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenPedidosEmitidosPRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenPedidosEmitidosDRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenPedidosEmitidosD = CType(Me.Table,rel_VenPedidosEmitidosDDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenPedidosEmitidosDRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenPedidosEmitidosDRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenPedidosEmitidosDRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenPedidosEmitidosDRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_DocumentosGeradosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_DocumentosGeradosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_DocumentosGeradosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_DocumentosGeradosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_DocumentosGeradosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenOpeCanceladasRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenOpeCanceladasRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenOpeCanceladasRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenOpeCanceladasRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenOpeCanceladasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenDevolucaoRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_VenDevolucao = CType(Me.Table,rel_VenDevolucaoDataTable)
        End Sub
    End Class

    Partial Public Class rel_VenDevolucaoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenDevolucaoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenDevolucaoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenDevolucaoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedDataTable
        Private columnCFIPROITE As DataColumn

        Private columnCFIDESITE As DataColumn

        Private columnCFIEMBITE As DataColumn

        Private columnCFIFABITE As DataColumn

        Private columnCFITRIITE As DataColumn

        Private columnCFIMAQITE As DataColumn

        Private columnCFIVENITE As DataColumn

        Private columnCFIOBSITE As DataColumn

        Private columnCFIDATITE As DataColumn

        Private columnCFIQTDITE As DataColumn

        Private columnCFIPRCITE As DataColumn

        Private columnCFIPRLITE As DataColumn

        Private columnCFIDSCITE As DataColumn

        Private columnCFIACRITE As DataColumn

        Private columnCFIRATITE As DataColumn

        Private columnCFIIPIITE As DataColumn

        Private columnCFIICMITE As DataColumn

        Private columnCFIRICITE As DataColumn

        Private columnCFIBRUITE As DataColumn

        Private columnCFILIQITE As DataColumn

        Private columnCFIQAEITE As DataColumn

        Private columnCFICORITE As DataColumn

        Private columnCFINLJITE As DataColumn

        Private columnCFIPCUITE As DataColumn

        Private columnCFIQDVITE As DataColumn

        Private columnCFIMOTITE As DataColumn

        Private columnCFILISITE As DataColumn

        Private columnCFINPDITE As DataColumn

        Private columnCFITESITE As DataColumn

        Private columnCFIDESTES As DataColumn

        Private columnCFIIPDITE As DataColumn

        Private columnCFILOCLIS As DataColumn

        Private columntipo_saida As DataColumn

        Private columnQTD As DataColumn

        Private columnVLR As DataColumn

        Private columnimage As DataColumn

        Private columnCFINDQEMB As DataColumn

        Private columnNumeroLinha As DataColumn

        Private columnNumeroPagina As DataColumn

        Private columnVias As DataColumn

        Private columnCFIAMBITE As DataColumn

        Private columnCFIDESAMB As DataColumn

        Private columnCFINCMITE As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "relImpPed"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CFIPROITEColumn() As DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property

        Public ReadOnly Property CFIDESITEColumn() As DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property

        Public ReadOnly Property CFIEMBITEColumn() As DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property

        Public ReadOnly Property CFIFABITEColumn() As DataColumn
            Get
                Return Me.columnCFIFABITE
            End Get
        End Property

        Public ReadOnly Property CFITRIITEColumn() As DataColumn
            Get
                Return Me.columnCFITRIITE
            End Get
        End Property

        Public ReadOnly Property CFIMAQITEColumn() As DataColumn
            Get
                Return Me.columnCFIMAQITE
            End Get
        End Property

        Public ReadOnly Property CFIVENITEColumn() As DataColumn
            Get
                Return Me.columnCFIVENITE
            End Get
        End Property

        Public ReadOnly Property CFIOBSITEColumn() As DataColumn
            Get
                Return Me.columnCFIOBSITE
            End Get
        End Property

        Public ReadOnly Property CFIDATITEColumn() As DataColumn
            Get
                Return Me.columnCFIDATITE
            End Get
        End Property

        Public ReadOnly Property CFIQTDITEColumn() As DataColumn
            Get
                Return Me.columnCFIQTDITE
            End Get
        End Property

        Public ReadOnly Property CFIPRCITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRCITE
            End Get
        End Property

        Public ReadOnly Property CFIPRLITEColumn() As DataColumn
            Get
                Return Me.columnCFIPRLITE
            End Get
        End Property

        Public ReadOnly Property CFIDSCITEColumn() As DataColumn
            Get
                Return Me.columnCFIDSCITE
            End Get
        End Property

        Public ReadOnly Property CFIACRITEColumn() As DataColumn
            Get
                Return Me.columnCFIACRITE
            End Get
        End Property

        Public ReadOnly Property CFIRATITEColumn() As DataColumn
            Get
                Return Me.columnCFIRATITE
            End Get
        End Property

        Public ReadOnly Property CFIIPIITEColumn() As DataColumn
            Get
                Return Me.columnCFIIPIITE
            End Get
        End Property

        Public ReadOnly Property CFIICMITEColumn() As DataColumn
            Get
                Return Me.columnCFIICMITE
            End Get
        End Property

        Public ReadOnly Property CFIRICITEColumn() As DataColumn
            Get
                Return Me.columnCFIRICITE
            End Get
        End Property

        Public ReadOnly Property CFIBRUITEColumn() As DataColumn
            Get
                Return Me.columnCFIBRUITE
            End Get
        End Property

        Public ReadOnly Property CFILIQITEColumn() As DataColumn
            Get
                Return Me.columnCFILIQITE
            End Get
        End Property

        Public ReadOnly Property CFIQAEITEColumn() As DataColumn
            Get
                Return Me.columnCFIQAEITE
            End Get
        End Property

        Public ReadOnly Property CFICORITEColumn() As DataColumn
            Get
                Return Me.columnCFICORITE
            End Get
        End Property

        Public ReadOnly Property CFINLJITEColumn() As DataColumn
            Get
                Return Me.columnCFINLJITE
            End Get
        End Property

        Public ReadOnly Property CFIPCUITEColumn() As DataColumn
            Get
                Return Me.columnCFIPCUITE
            End Get
        End Property

        Public ReadOnly Property CFIQDVITEColumn() As DataColumn
            Get
                Return Me.columnCFIQDVITE
            End Get
        End Property

        Public ReadOnly Property CFIMOTITEColumn() As DataColumn
            Get
                Return Me.columnCFIMOTITE
            End Get
        End Property

        Public ReadOnly Property CFILISITEColumn() As DataColumn
            Get
                Return Me.columnCFILISITE
            End Get
        End Property

        Public ReadOnly Property CFINPDITEColumn() As DataColumn
            Get
                Return Me.columnCFINPDITE
            End Get
        End Property

        Public ReadOnly Property CFITESITEColumn() As DataColumn
            Get
                Return Me.columnCFITESITE
            End Get
        End Property

        Public ReadOnly Property CFIDESTESColumn() As DataColumn
            Get
                Return Me.columnCFIDESTES
            End Get
        End Property

        Public ReadOnly Property CFIIPDITEColumn() As DataColumn
            Get
                Return Me.columnCFIIPDITE
            End Get
        End Property

        Public ReadOnly Property CFILOCLISColumn() As DataColumn
            Get
                Return Me.columnCFILOCLIS
            End Get
        End Property

        Public ReadOnly Property tipo_saidaColumn() As DataColumn
            Get
                Return Me.columntipo_saida
            End Get
        End Property

        Public ReadOnly Property QTDColumn() As DataColumn
            Get
                Return Me.columnQTD
            End Get
        End Property

        Public ReadOnly Property VLRColumn() As DataColumn
            Get
                Return Me.columnVLR
            End Get
        End Property

        Public ReadOnly Property imageColumn() As DataColumn
            Get
                Return Me.columnimage
            End Get
        End Property

        Public ReadOnly Property CFINDQEMBColumn() As DataColumn
            Get
                Return Me.columnCFINDQEMB
            End Get
        End Property

        Public ReadOnly Property NumeroLinhaColumn() As DataColumn
            Get
                Return Me.columnNumeroLinha
            End Get
        End Property

        Public ReadOnly Property NumeroPaginaColumn() As DataColumn
            Get
                Return Me.columnNumeroPagina
            End Get
        End Property

        Public ReadOnly Property ViasColumn() As DataColumn
            Get
                Return Me.columnVias
            End Get
        End Property

        Public ReadOnly Property CFIAMBITEColumn() As DataColumn
            Get
                Return Me.columnCFIAMBITE
            End Get
        End Property

        Public ReadOnly Property CFIDESAMBColumn() As DataColumn
            Get
                Return Me.columnCFIDESAMB
            End Get
        End Property

        Public ReadOnly Property CFINCMITEColumn() As DataColumn
            Get
                Return Me.columnCFINCMITE
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As relImpPedRow
            Get
                Return CType(Me.Rows(index),relImpPedRow)
            End Get
        End Property

        Public Event relImpPedRowChanged As relImpPedRowChangeEventHandler

        Public Event relImpPedRowChanging As relImpPedRowChangeEventHandler

        Public Event relImpPedRowDeleted As relImpPedRowChangeEventHandler

        Public Event relImpPedRowDeleting As relImpPedRowChangeEventHandler
    End Class

    Partial Public Class relImpPedRow
        Public Function IsCFIDESTESNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIDESTESColumn)
        End Function

        Public Function IsCFILOCLISNull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFILOCLISColumn)
        End Function
    End Class

    Partial Public Class relImpPedRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class re_VenClientesMensalProdutoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class re_VenClientesMensalProdutoRowChangeEvent
        Inherits EventArgs
        Private eventRow As re_VenClientesMensalProdutoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As re_VenClientesMensalProdutoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As re_VenClientesMensalProdutoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ApuracaoComissaoRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ApuracaoComissao = CType(Me.Table,rel_ApuracaoComissaoDataTable)
        End Sub
    End Class

    Partial Public Class rel_ApuracaoComissaoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ApuracaoComissaoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ApuracaoComissaoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ApuracaoComissaoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class rel_ApuracaoComissao_ProdutosDataTable
        Inherits TypedTableBase(Of rel_ApuracaoComissao_ProdutosRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ApuracaoComissao_Produtos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ApuracaoComissao_ProdutosRow
            Get
                Return CType(Me.Rows(index),rel_ApuracaoComissao_ProdutosRow)
            End Get
        End Property

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_ApuracaoComissao_ProdutosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_ApuracaoComissao_ProdutosRow)
        End Function
    End Class

    Partial Public Class rel_ApuracaoComissao_ProdutosRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ApuracaoComissao_RepresentantesDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ApuracaoComissao_Representantes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ApuracaoComissao_RepresentantesRow
            Get
                Return CType(Me.Rows(index),rel_ApuracaoComissao_RepresentantesRow)
            End Get
        End Property
    End Class

    Partial Public Class rel_ApuracaoComissao_RepresentantesRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ApuracaoComissao_RepresentantesRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ApuracaoComissao_RepresentantesRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ApuracaoComissao_RepresentantesRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ApuracaoComissao_RepresentantesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ApuracaoComissao_OperacoesRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ApuracaoComissao_OperacoesRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ApuracaoComissao_OperacoesRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ApuracaoComissao_OperacoesRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ApuracaoComissao_OperacoesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_AbastecimentoVendasRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_AbastecimentoVendasRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_AbastecimentoVendasRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_AbastecimentoVendasRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_AbastecimentoVendasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ComSinteseComercialRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ComSinteseComercialRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ComSinteseComercialRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ComSinteseComercialRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ComSinteseComercialRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ImpressaoNegativoComprasDataTable
        Private columnV_EMISSAO As DataColumn

        Private columnV_DESCONTOS As DataColumn

        Private columnV_ICMS_SUBS As DataColumn

        Private columnV_IPI As DataColumn

        Private columnV_DESPESAS As DataColumn

        Private columnV_SEGURO As DataColumn

        Private columnV_FRETE As DataColumn

        Private columnV_CFIITPCTR As DataColumn

        Private columnV_CFITPFFCO As DataColumn

        Private columnV_CFISTAIFC As DataColumn

        Private columnV_SALDO_NEGATIVO As DataColumn

        Private columnV_SALDO_POSITIVO As DataColumn

        Private columnV_CFIIPIIFC As DataColumn

        Private columnV_TOTIPI As DataColumn

        Private columnV_CFIPRCIFC As DataColumn

        Private columnV_CFIQTDIFC As DataColumn

        Private columnV_CFITRIIFC As DataColumn

        Private columnV_CFIEMBIFC As DataColumn

        Private columnV_CFIDESIFC As DataColumn

        Private columnV_CFIPROIFC As DataColumn

        Private columnV_CFIDATIFC As DataColumn

        Private columnV_CFIPEDIFC As DataColumn

        Private columnV_CFIDATFCO As DataColumn

        Private columnV_CFINCLFCO As DataColumn

        Private columnV_CFICLIFCO As DataColumn

        Private columnV_CFICODFCO As DataColumn

        Private columnV_TOTITEM As DataColumn

        Private columnV_SUBTOTITEM As DataColumn

        Private columnV_TOTALGERAL As DataColumn

        Private columnV_CFINLJFCO As DataColumn

        Private columnV_ORIGEM As DataColumn

        Private columnV_CFIHORFCO As DataColumn

        Private columnV_CFICODREP As DataColumn

        Private columnV_CFINOMREP As DataColumn

        Private columnV_CFIHORIFC As DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "rel_ImpressaoNegativoCompras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property V_EMISSAOColumn() As DataColumn
            Get
                Return Me.columnV_EMISSAO
            End Get
        End Property

        Public ReadOnly Property V_DESCONTOSColumn() As DataColumn
            Get
                Return Me.columnV_DESCONTOS
            End Get
        End Property

        Public ReadOnly Property V_ICMS_SUBSColumn() As DataColumn
            Get
                Return Me.columnV_ICMS_SUBS
            End Get
        End Property

        Public ReadOnly Property V_IPIColumn() As DataColumn
            Get
                Return Me.columnV_IPI
            End Get
        End Property

        Public ReadOnly Property V_DESPESASColumn() As DataColumn
            Get
                Return Me.columnV_DESPESAS
            End Get
        End Property

        Public ReadOnly Property V_SEGUROColumn() As DataColumn
            Get
                Return Me.columnV_SEGURO
            End Get
        End Property

        Public ReadOnly Property V_FRETEColumn() As DataColumn
            Get
                Return Me.columnV_FRETE
            End Get
        End Property

        Public ReadOnly Property V_CFIITPCTRColumn() As DataColumn
            Get
                Return Me.columnV_CFIITPCTR
            End Get
        End Property

        Public ReadOnly Property V_CFITPFFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFITPFFCO
            End Get
        End Property

        Public ReadOnly Property V_CFISTAIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFISTAIFC
            End Get
        End Property

        Public ReadOnly Property V_SALDO_NEGATIVOColumn() As DataColumn
            Get
                Return Me.columnV_SALDO_NEGATIVO
            End Get
        End Property

        Public ReadOnly Property V_SALDO_POSITIVOColumn() As DataColumn
            Get
                Return Me.columnV_SALDO_POSITIVO
            End Get
        End Property

        Public ReadOnly Property V_CFIIPIIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIIPIIFC
            End Get
        End Property

        Public ReadOnly Property V_TOTIPIColumn() As DataColumn
            Get
                Return Me.columnV_TOTIPI
            End Get
        End Property

        Public ReadOnly Property V_CFIPRCIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIPRCIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIQTDIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIQTDIFC
            End Get
        End Property

        Public ReadOnly Property V_CFITRIIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFITRIIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIEMBIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIEMBIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIDESIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIDESIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIPROIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIPROIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIDATIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIDATIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIPEDIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIPEDIFC
            End Get
        End Property

        Public ReadOnly Property V_CFIDATFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFIDATFCO
            End Get
        End Property

        Public ReadOnly Property V_CFINCLFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFINCLFCO
            End Get
        End Property

        Public ReadOnly Property V_CFICLIFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFICLIFCO
            End Get
        End Property

        Public ReadOnly Property V_CFICODFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFICODFCO
            End Get
        End Property

        Public ReadOnly Property V_TOTITEMColumn() As DataColumn
            Get
                Return Me.columnV_TOTITEM
            End Get
        End Property

        Public ReadOnly Property V_SUBTOTITEMColumn() As DataColumn
            Get
                Return Me.columnV_SUBTOTITEM
            End Get
        End Property

        Public ReadOnly Property V_TOTALGERALColumn() As DataColumn
            Get
                Return Me.columnV_TOTALGERAL
            End Get
        End Property

        Public ReadOnly Property V_CFINLJFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFINLJFCO
            End Get
        End Property

        Public ReadOnly Property V_ORIGEMColumn() As DataColumn
            Get
                Return Me.columnV_ORIGEM
            End Get
        End Property

        Public ReadOnly Property V_CFIHORFCOColumn() As DataColumn
            Get
                Return Me.columnV_CFIHORFCO
            End Get
        End Property

        Public ReadOnly Property V_CFICODREPColumn() As DataColumn
            Get
                Return Me.columnV_CFICODREP
            End Get
        End Property

        Public ReadOnly Property V_CFINOMREPColumn() As DataColumn
            Get
                Return Me.columnV_CFINOMREP
            End Get
        End Property

        Public ReadOnly Property V_CFIHORIFCColumn() As DataColumn
            Get
                Return Me.columnV_CFIHORIFC
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ImpressaoNegativoComprasRow
            Get
                Return CType(Me.Rows(index),rel_ImpressaoNegativoComprasRow)
            End Get
        End Property

        Public Event rel_ImpressaoNegativoComprasRowChanged As rel_ImpressaoNegativoComprasRowChangeEventHandler

        Public Event rel_ImpressaoNegativoComprasRowChanging As rel_ImpressaoNegativoComprasRowChangeEventHandler

        Public Event rel_ImpressaoNegativoComprasRowDeleting As rel_ImpressaoNegativoComprasRowChangeEventHandler
    End Class

    Partial Public Class rel_ImpressaoNegativoComprasRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ImpressaoNegativoCompras = CType(Me.Table,rel_ImpressaoNegativoComprasDataTable)
        End Sub
    End Class

    Partial Public Class rel_ImpressaoNegativoComprasRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ImpressaoNegativoComprasRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ImpressaoNegativoComprasRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ImpressaoNegativoComprasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedCabecarioRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelImpPedCabecario = CType(Me.Table,relImpPedCabecarioDataTable)
        End Sub
    End Class

    Partial Public Class relImpPedCabecarioRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedCabecarioRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedCabecarioRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedCabecarioRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedClienteRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedClienteRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedClienteRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedClienteRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedDadosComplementaresRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class relImpPedDadosComplementaresRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedDadosComplementaresRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedDadosComplementaresRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedDadosComplementaresRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedTotaisRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelImpPedTotais = CType(Me.Table,relImpPedTotaisDataTable)
        End Sub
    End Class

    Partial Public Class relImpPedTotaisRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedTotaisRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedTotaisRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedTotaisRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class relImpPedParametersRowChangeEvent
        Inherits EventArgs
        Private eventRow As relImpPedParametersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As relImpPedParametersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As relImpPedParametersRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ImpressaoNegativoComprasParametersRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_ImpressaoNegativoComprasParametersRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ImpressaoNegativoComprasParametersRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ImpressaoNegativoComprasParametersRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ImpressaoNegativoComprasParametersRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_CysaniaDescontoMatriculasDataTable
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_CysaniaDescontoMatriculasRow
            Get
                Return CType(Me.Rows(index),rel_CysaniaDescontoMatriculasRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFIDESCTD = MyBase.Columns("CFIDESCTD")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFIAUXPED = MyBase.Columns("CFIAUXPED")
            Me.columnCFIVALPED = MyBase.Columns("CFIVALPED")
            Me.columnPROVALPED = MyBase.Columns("PROVALPED")
            Me.columnCFIDSCPED = MyBase.Columns("CFIDSCPED")
        End Sub

        Private Sub InitClass()
            Me.columnCFICODPED = New DataColumn("CFICODPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFIDTEPED = New DataColumn("CFIDTEPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFIDESCTD = New DataColumn("CFIDESCTD", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESCTD)
            Me.columnCFINOMREP = New DataColumn("CFINOMREP", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFIAUXPED = New DataColumn("CFIAUXPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIAUXPED)
            Me.columnCFIVALPED = New DataColumn("CFIVALPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALPED)
            Me.columnPROVALPED = New DataColumn("PROVALPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVALPED)
            Me.columnCFIDSCPED = New DataColumn("CFIDSCPED", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCPED)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New rel_CysaniaDescontoMatriculasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(rel_CysaniaDescontoMatriculasRow)
        End Function
    End Class

    Partial Public Class rel_CysaniaDescontoMatriculasRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_CysaniaDescontoMatriculasRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_CysaniaDescontoMatriculasRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_CysaniaDescontoMatriculasRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_CysaniaDescontoMatriculasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenFreteSinteticoDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenFreteSintetico"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenFreteSinteticoRow
            Get
                Return CType(Me.Rows(index),rel_VenFreteSinteticoRow)
            End Get
        End Property
    End Class

    Partial Public Class rel_VenFreteSinteticoRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenFreteSinteticoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenFreteSinteticoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenFreteSinteticoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenFreteSinteticoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class reL_VenVeiculosAtendidosRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablereL_VenVeiculosAtendidos = CType(Me.Table,reL_VenVeiculosAtendidosDataTable)
        End Sub
    End Class

    Partial Public Class reL_VenVeiculosAtendidosRowChangeEvent
        Inherits EventArgs
        Private eventRow As reL_VenVeiculosAtendidosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As reL_VenVeiculosAtendidosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As reL_VenVeiculosAtendidosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ParceirosIndicantesRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ParceirosIndicantesRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ParceirosIndicantesRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ParceirosIndicantesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenLotesVencimentosRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenLotesVencimentosRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenLotesVencimentosRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenLotesVencimentosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_ImpressaoCarneFinanciamentoRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablerel_ImpressaoCarneFinanciamento = CType(Me.Table,rel_ImpressaoCarneFinanciamentoDataTable)
        End Sub
    End Class

    Partial Public Class rel_ImpressaoCarneFinanciamentoRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_ImpressaoCarneFinanciamentoRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_ImpressaoCarneFinanciamentoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_ImpressaoCarneFinanciamentoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenLitragemPorRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenLitragemPorRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenLitragemPorRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenLitragemPorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class rel_VenAnaliseVendasReposicaoEstoqueRow
        Inherits DataRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class rel_VenAnaliseVendasReposicaoEstoqueRowChangeEvent
        Inherits EventArgs
        Private eventRow As rel_VenAnaliseVendasReposicaoEstoqueRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As rel_VenAnaliseVendasReposicaoEstoqueRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As rel_VenAnaliseVendasReposicaoEstoqueRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
