Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenApuracaoComissaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenApuracaoComissaoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenApuracaoComissaoRow(ByVal row As rel_VenApuracaoComissaoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenApuracaoComissaoRow( _
                    ByVal CVALPED As String,  _
                    ByVal CFIREPPED As String,  _
                    ByVal CFINOMREP As String,  _
                    ByVal CFICLIPED As String,  _
                    ByVal CFIFANCLI As String,  _
                    ByVal CFICODPED As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFISTAPED As String,  _
                    ByVal NOTA As String,  _
                    ByVal CUPOM As String,  _
                    ByVal CFIDTEPED As String,  _
                    ByVal CFIVNFPED As String,  _
                    ByVal CFIQTDITE As String,  _
                    ByVal CFIPRLITE As String,  _
                    ByVal CFITPNPED As String,  _
                    ByVal CFIDSCITE As String,  _
                    ByVal CFIDSCPED As String,  _
                    ByVal CFIFREPED As String,  _
                    ByVal CFIOUTPED As String,  _
                    ByVal CFIINDPED As String,  _
                    ByVal CFIDSCREP As String,  _
                    ByVal CFICOMREP As String,  _
                    ByVal CFIC20REP As String,  _
                    ByVal CFIDS1REP As String,  _
                    ByVal CFIC21REP As String,  _
                    ByVal CFIDS2REP As String,  _
                    ByVal CFIC22REP As String,  _
                    ByVal CFIDS3REP As String,  _
                    ByVal CFICO3REP As String,  _
                    ByVal CFIC23REP As String,  _
                    ByVal CFIPRCITE As String,  _
                    ByVal DSCITE As String,  _
                    ByVal CFICODIFC As String,  _
                    ByVal CFIPROIFC As String,  _
                    ByVal CFIDESIFC As String,  _
                    ByVal CFIEMBIFC As String,  _
                    ByVal CFISTAIFC As String,  _
                    ByVal CFINLJIFC As String,  _
                    ByVal CFIPRCIFC As String,  _
                    ByVal CFICODFCO As String,  _
                    ByVal CFINLJFCO As String,  _
                    ByVal CFIDSCFCO As String,  _
                    ByVal CFIVALFCO As String,  _
                    ByVal CFISTACHQ As String,  _
                    ByVal CFIVALCHQ As String,  _
                    ByVal CFIVALDUP As String,  _
                    ByVal CVALVPG As String,  _
                    ByVal CVALCOM As String,  _
                    ByVal CCOMPRO As String,  _
                    ByVal CFIPROITE As String,  _
                    ByVal CFIDESITE As String,  _
                    ByVal CFIEMBITE As String,  _
                    ByVal CFIDATITE As String,  _
                    ByVal CFINCFPED As String,  _
                    ByVal CFIECFPED As String) As rel_VenApuracaoComissaoRow
            Dim rel_VenApuracaoComissaoRowA As rel_VenApuracaoComissaoRow = CType(Me.NewRow,rel_VenApuracaoComissaoRow)
            Dim columnValuesArray() As Object = New Object() {CVALPED, CFIREPPED, CFINOMREP, CFICLIPED, CFIFANCLI, CFICODPED, CFIFANLOJ, CFISTAPED, NOTA, CUPOM, CFIDTEPED, CFIVNFPED, CFIQTDITE, CFIPRLITE, CFITPNPED, CFIDSCITE, CFIDSCPED, CFIFREPED, CFIOUTPED, CFIINDPED, CFIDSCREP, CFICOMREP, CFIC20REP, CFIDS1REP, CFIC21REP, CFIDS2REP, CFIC22REP, CFIDS3REP, CFICO3REP, CFIC23REP, CFIPRCITE, DSCITE, CFICODIFC, CFIPROIFC, CFIDESIFC, CFIEMBIFC, CFISTAIFC, CFINLJIFC, CFIPRCIFC, CFICODFCO, CFINLJFCO, CFIDSCFCO, CFIVALFCO, CFISTACHQ, CFIVALCHQ, CFIVALDUP, CVALVPG, CVALCOM, CCOMPRO, CFIPROITE, CFIDESITE, CFIEMBITE, CFIDATITE, CFINCFPED, CFIECFPED}
            rel_VenApuracaoComissaoRowA.ItemArray = columnValuesArray
            Me.Rows.Add(rel_VenApuracaoComissaoRowA)
            Return rel_VenApuracaoComissaoRowA
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenApuracaoComissaoDataTable = CType(MyBase.Clone,rel_VenApuracaoComissaoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenApuracaoComissaoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCVALPED = MyBase.Columns("CVALPED")
            Me.columnCFIREPPED = MyBase.Columns("CFIREPPED")
            Me.columnCFINOMREP = MyBase.Columns("CFINOMREP")
            Me.columnCFICLIPED = MyBase.Columns("CFICLIPED")
            Me.columnCFIFANCLI = MyBase.Columns("CFIFANCLI")
            Me.columnCFICODPED = MyBase.Columns("CFICODPED")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFISTAPED = MyBase.Columns("CFISTAPED")
            Me.columnNOTA = MyBase.Columns("NOTA")
            Me.columnCUPOM = MyBase.Columns("CUPOM")
            Me.columnCFIDTEPED = MyBase.Columns("CFIDTEPED")
            Me.columnCFIVNFPED = MyBase.Columns("CFIVNFPED")
            Me.columnCFIQTDITE = MyBase.Columns("CFIQTDITE")
            Me.columnCFIPRLITE = MyBase.Columns("CFIPRLITE")
            Me.columnCFITPNPED = MyBase.Columns("CFITPNPED")
            Me.columnCFIDSCITE = MyBase.Columns("CFIDSCITE")
            Me.columnCFIDSCPED = MyBase.Columns("CFIDSCPED")
            Me.columnCFIFREPED = MyBase.Columns("CFIFREPED")
            Me.columnCFIOUTPED = MyBase.Columns("CFIOUTPED")
            Me.columnCFIINDPED = MyBase.Columns("CFIINDPED")
            Me.columnCFIDSCREP = MyBase.Columns("CFIDSCREP")
            Me.columnCFICOMREP = MyBase.Columns("CFICOMREP")
            Me.columnCFIC20REP = MyBase.Columns("CFIC20REP")
            Me.columnCFIDS1REP = MyBase.Columns("CFIDS1REP")
            Me.columnCFIC21REP = MyBase.Columns("CFIC21REP")
            Me.columnCFIDS2REP = MyBase.Columns("CFIDS2REP")
            Me.columnCFIC22REP = MyBase.Columns("CFIC22REP")
            Me.columnCFIDS3REP = MyBase.Columns("CFIDS3REP")
            Me.columnCFICO3REP = MyBase.Columns("CFICO3REP")
            Me.columnCFIC23REP = MyBase.Columns("CFIC23REP")
            Me.columnCFIPRCITE = MyBase.Columns("CFIPRCITE")
            Me.columnDSCITE = MyBase.Columns("DSCITE")
            Me.columnCFICODIFC = MyBase.Columns("CFICODIFC")
            Me.columnCFIPROIFC = MyBase.Columns("CFIPROIFC")
            Me.columnCFIDESIFC = MyBase.Columns("CFIDESIFC")
            Me.columnCFIEMBIFC = MyBase.Columns("CFIEMBIFC")
            Me.columnCFISTAIFC = MyBase.Columns("CFISTAIFC")
            Me.columnCFINLJIFC = MyBase.Columns("CFINLJIFC")
            Me.columnCFIPRCIFC = MyBase.Columns("CFIPRCIFC")
            Me.columnCFICODFCO = MyBase.Columns("CFICODFCO")
            Me.columnCFINLJFCO = MyBase.Columns("CFINLJFCO")
            Me.columnCFIDSCFCO = MyBase.Columns("CFIDSCFCO")
            Me.columnCFIVALFCO = MyBase.Columns("CFIVALFCO")
            Me.columnCFISTACHQ = MyBase.Columns("CFISTACHQ")
            Me.columnCFIVALCHQ = MyBase.Columns("CFIVALCHQ")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCVALVPG = MyBase.Columns("CVALVPG")
            Me.columnCVALCOM = MyBase.Columns("CVALCOM")
            Me.columnCCOMPRO = MyBase.Columns("CCOMPRO")
            Me.columnCFIPROITE = MyBase.Columns("CFIPROITE")
            Me.columnCFIDESITE = MyBase.Columns("CFIDESITE")
            Me.columnCFIEMBITE = MyBase.Columns("CFIEMBITE")
            Me.columnCFIDATITE = MyBase.Columns("CFIDATITE")
            Me.columnCFINCFPED = MyBase.Columns("CFINCFPED")
            Me.columnCFIECFPED = MyBase.Columns("CFIECFPED")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCVALPED = New Global.System.Data.DataColumn("CVALPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVALPED)
            Me.columnCFIREPPED = New Global.System.Data.DataColumn("CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIREPPED)
            Me.columnCFINOMREP = New Global.System.Data.DataColumn("CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMREP)
            Me.columnCFICLIPED = New Global.System.Data.DataColumn("CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICLIPED)
            Me.columnCFIFANCLI = New Global.System.Data.DataColumn("CFIFANCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANCLI)
            Me.columnCFICODPED = New Global.System.Data.DataColumn("CFICODPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODPED)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFISTAPED = New Global.System.Data.DataColumn("CFISTAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAPED)
            Me.columnNOTA = New Global.System.Data.DataColumn("NOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA)
            Me.columnCUPOM = New Global.System.Data.DataColumn("CUPOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPOM)
            Me.columnCFIDTEPED = New Global.System.Data.DataColumn("CFIDTEPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEPED)
            Me.columnCFIVNFPED = New Global.System.Data.DataColumn("CFIVNFPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVNFPED)
            Me.columnCFIQTDITE = New Global.System.Data.DataColumn("CFIQTDITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIQTDITE)
            Me.columnCFIPRLITE = New Global.System.Data.DataColumn("CFIPRLITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRLITE)
            Me.columnCFITPNPED = New Global.System.Data.DataColumn("CFITPNPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITPNPED)
            Me.columnCFIDSCITE = New Global.System.Data.DataColumn("CFIDSCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCITE)
            Me.columnCFIDSCPED = New Global.System.Data.DataColumn("CFIDSCPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCPED)
            Me.columnCFIFREPED = New Global.System.Data.DataColumn("CFIFREPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFREPED)
            Me.columnCFIOUTPED = New Global.System.Data.DataColumn("CFIOUTPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOUTPED)
            Me.columnCFIINDPED = New Global.System.Data.DataColumn("CFIINDPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIINDPED)
            Me.columnCFIDSCREP = New Global.System.Data.DataColumn("CFIDSCREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCREP)
            Me.columnCFICOMREP = New Global.System.Data.DataColumn("CFICOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICOMREP)
            Me.columnCFIC20REP = New Global.System.Data.DataColumn("CFIC20REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIC20REP)
            Me.columnCFIDS1REP = New Global.System.Data.DataColumn("CFIDS1REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS1REP)
            Me.columnCFIC21REP = New Global.System.Data.DataColumn("CFIC21REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIC21REP)
            Me.columnCFIDS2REP = New Global.System.Data.DataColumn("CFIDS2REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS2REP)
            Me.columnCFIC22REP = New Global.System.Data.DataColumn("CFIC22REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIC22REP)
            Me.columnCFIDS3REP = New Global.System.Data.DataColumn("CFIDS3REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDS3REP)
            Me.columnCFICO3REP = New Global.System.Data.DataColumn("CFICO3REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICO3REP)
            Me.columnCFIC23REP = New Global.System.Data.DataColumn("CFIC23REP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIC23REP)
            Me.columnCFIPRCITE = New Global.System.Data.DataColumn("CFIPRCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCITE)
            Me.columnDSCITE = New Global.System.Data.DataColumn("DSCITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSCITE)
            Me.columnCFICODIFC = New Global.System.Data.DataColumn("CFICODIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODIFC)
            Me.columnCFIPROIFC = New Global.System.Data.DataColumn("CFIPROIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROIFC)
            Me.columnCFIDESIFC = New Global.System.Data.DataColumn("CFIDESIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESIFC)
            Me.columnCFIEMBIFC = New Global.System.Data.DataColumn("CFIEMBIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBIFC)
            Me.columnCFISTAIFC = New Global.System.Data.DataColumn("CFISTAIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTAIFC)
            Me.columnCFINLJIFC = New Global.System.Data.DataColumn("CFINLJIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJIFC)
            Me.columnCFIPRCIFC = New Global.System.Data.DataColumn("CFIPRCIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPRCIFC)
            Me.columnCFICODFCO = New Global.System.Data.DataColumn("CFICODFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODFCO)
            Me.columnCFINLJFCO = New Global.System.Data.DataColumn("CFINLJFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJFCO)
            Me.columnCFIDSCFCO = New Global.System.Data.DataColumn("CFIDSCFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDSCFCO)
            Me.columnCFIVALFCO = New Global.System.Data.DataColumn("CFIVALFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALFCO)
            Me.columnCFISTACHQ = New Global.System.Data.DataColumn("CFISTACHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFISTACHQ)
            Me.columnCFIVALCHQ = New Global.System.Data.DataColumn("CFIVALCHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALCHQ)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCVALVPG = New Global.System.Data.DataColumn("CVALVPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVALVPG)
            Me.columnCVALCOM = New Global.System.Data.DataColumn("CVALCOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVALCOM)
            Me.columnCCOMPRO = New Global.System.Data.DataColumn("CCOMPRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCOMPRO)
            Me.columnCFIPROITE = New Global.System.Data.DataColumn("CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPROITE)
            Me.columnCFIDESITE = New Global.System.Data.DataColumn("CFIDESITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESITE)
            Me.columnCFIEMBITE = New Global.System.Data.DataColumn("CFIEMBITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIEMBITE)
            Me.columnCFIDATITE = New Global.System.Data.DataColumn("CFIDATITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDATITE)
            Me.columnCFINCFPED = New Global.System.Data.DataColumn("CFINCFPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCFPED)
            Me.columnCFIECFPED = New Global.System.Data.DataColumn("CFIECFPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIECFPED)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenApuracaoComissaoRow() As rel_VenApuracaoComissaoRow
            Return CType(Me.NewRow,rel_VenApuracaoComissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenApuracaoComissaoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenApuracaoComissaoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenApuracaoComissaoRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenApuracaoComissaoRowChanged(Me, New rel_VenApuracaoComissaoRowChangeEvent(CType(e.Row,rel_VenApuracaoComissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenApuracaoComissaoRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenApuracaoComissaoRowChanging(Me, New rel_VenApuracaoComissaoRowChangeEvent(CType(e.Row,rel_VenApuracaoComissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenApuracaoComissaoRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenApuracaoComissaoRowDeleted(Me, New rel_VenApuracaoComissaoRowChangeEvent(CType(e.Row,rel_VenApuracaoComissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenApuracaoComissaoRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenApuracaoComissaoRowDeleting(Me, New rel_VenApuracaoComissaoRowChangeEvent(CType(e.Row,rel_VenApuracaoComissaoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenApuracaoComissaoRow(ByVal row As rel_VenApuracaoComissaoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsVendas = New wsDsVendas()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "rel_VenApuracaoComissaoDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rel_VenAbastecimentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenAbastecimentoRow)
        
        Private columnCFIPROITE As Global.System.Data.DataColumn
        
        Private columnCFIDESITE As Global.System.Data.DataColumn
        
        Private columnCFIEMBITE As Global.System.Data.DataColumn
        
        Private columnCFICLIITE As Global.System.Data.DataColumn
        
        Private columnCFIFANITE As Global.System.Data.DataColumn
        
        Private columnCFIPEDITE As Global.System.Data.DataColumn
        
        Private columnCFIDATITE As Global.System.Data.DataColumn
        
        Private columnCFINLJITE As Global.System.Data.DataColumn
        
        Private columnCFIQTDITE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenAbastecimento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIPROITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPROITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDESITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIEMBITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIEMBITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFICLIITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICLIITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIFANITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIFANITE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAbastecimentoRowChanging As rel_VenAbastecimentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAbastecimentoRowChanged As rel_VenAbastecimentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAbastecimentoRowDeleting As rel_VenAbastecimentoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenAbastecimentoRowDeleted As rel_VenAbastecimentoRowChangeEventHandler
        
    End Class
    
End Class
