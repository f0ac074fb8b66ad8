Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("rel_FinDuplicatas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinDuplicatasDataTable(ds.Tables("rel_FinDuplicatas")))
            End If
            If (Not (ds.Tables("rel_ContasPagar")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ContasPagarDataTable(ds.Tables("rel_ContasPagar")))
            End If
            If (Not (ds.Tables("rel_FinCartoes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinCartoesDataTable(ds.Tables("rel_FinCartoes")))
            End If
            If (Not (ds.Tables("rel_Cheques")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ChequesDataTable(ds.Tables("rel_Cheques")))
            End If
            If (Not (ds.Tables("rel_FinContaCorrente")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinContaCorrenteDataTable(ds.Tables("rel_FinContaCorrente")))
            End If
            If (Not (ds.Tables("rel_FinImpressaoLoteCartoes")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpressaoLoteCartoesDataTable(ds.Tables("rel_FinImpressaoLoteCartoes")))
            End If
            If (Not (ds.Tables("rel_FinCustosDespesas")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinCustosDespesasDataTable(ds.Tables("rel_FinCustosDespesas")))
            End If
            If (Not (ds.Tables("rel_FinImpBaixaLotePagBPG")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpBaixaLotePagBPGDataTable(ds.Tables("rel_FinImpBaixaLotePagBPG")))
            End If
            If (Not (ds.Tables("rel_FinImpBaixaLotePagIBP")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpBaixaLotePagIBPDataTable(ds.Tables("rel_FinImpBaixaLotePagIBP")))
            End If
            If (Not (ds.Tables("rel_ReceberPagar")) Is Nothing) Then
                MyBase.Tables.Add(New rel_ReceberPagarDataTable(ds.Tables("rel_ReceberPagar")))
            End If
            If (Not (ds.Tables("rel_FinImpressaoDuplicata")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpressaoDuplicataDataTable(ds.Tables("rel_FinImpressaoDuplicata")))
            End If
            If (Not (ds.Tables("rel_FinResumo")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinResumoDataTable(ds.Tables("rel_FinResumo")))
            End If
            If (Not (ds.Tables("rel_FinRecibo")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinReciboDataTable(ds.Tables("rel_FinRecibo")))
            End If
            If (Not (ds.Tables("rel_FinDuplicatasDOC")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinDuplicatasDOCDataTable(ds.Tables("rel_FinDuplicatasDOC")))
            End If
            If (Not (ds.Tables("rel_FinImpCNAB")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpCNABDataTable(ds.Tables("rel_FinImpCNAB")))
            End If
            If (Not (ds.Tables("rel_FinCNABretornoInfo")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinCNABretornoInfoDataTable(ds.Tables("rel_FinCNABretornoInfo")))
            End If
            If (Not (ds.Tables("rel_FinBoletoBancario")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinBoletoBancarioDataTable(ds.Tables("rel_FinBoletoBancario")))
            End If
            If (Not (ds.Tables("rel_FinImpBOR")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpBORDataTable(ds.Tables("rel_FinImpBOR")))
            End If
            If (Not (ds.Tables("rel_FinImpITB")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpITBDataTable(ds.Tables("rel_FinImpITB")))
            End If
            If (Not (ds.Tables("rel_FinImpressaoDuplicataParameters")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinImpressaoDuplicataParametersDataTable(ds.Tables("rel_FinImpressaoDuplicataParameters")))
            End If
            If (Not (ds.Tables("rel_FinReciboParameters")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinReciboParametersDataTable(ds.Tables("rel_FinReciboParameters")))
            End If
            If (Not (ds.Tables("rel_FinMovimentos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinMovimentosDataTable(ds.Tables("rel_FinMovimentos")))
            End If
            If (Not (ds.Tables("rel_FinMovimentosTotais")) Is Nothing) Then
                MyBase.Tables.Add(New rel_FinMovimentosTotaisDataTable(ds.Tables("rel_FinMovimentosTotais")))
            End If
            If (Not (ds.Tables("rel_MovimentosContasPagar")) Is Nothing) Then
                MyBase.Tables.Add(New rel_MovimentosContasPagarDataTable(ds.Tables("rel_MovimentosContasPagar")))
            End If
            If (Not (ds.Tables("rel_DepositosBancariosRecebidos")) Is Nothing) Then
                MyBase.Tables.Add(New rel_DepositosBancariosRecebidosDataTable(ds.Tables("rel_DepositosBancariosRecebidos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerel_FinDuplicatas = CType(MyBase.Tables("rel_FinDuplicatas"),rel_FinDuplicatasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinDuplicatas) Is Nothing)) Then
            Me.tablerel_FinDuplicatas.InitVars
        End If
        Me.tablerel_ContasPagar = CType(MyBase.Tables("rel_ContasPagar"),rel_ContasPagarDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_ContasPagar) Is Nothing)) Then
            Me.tablerel_ContasPagar.InitVars
        End If
        Me.tablerel_FinCartoes = CType(MyBase.Tables("rel_FinCartoes"),rel_FinCartoesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinCartoes) Is Nothing)) Then
            Me.tablerel_FinCartoes.InitVars
        End If
        Me.tablerel_Cheques = CType(MyBase.Tables("rel_Cheques"),rel_ChequesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_Cheques) Is Nothing)) Then
            Me.tablerel_Cheques.InitVars
        End If
        Me.tablerel_FinContaCorrente = CType(MyBase.Tables("rel_FinContaCorrente"),rel_FinContaCorrenteDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinContaCorrente) Is Nothing)) Then
            Me.tablerel_FinContaCorrente.InitVars
        End If
        Me.tablerel_FinImpressaoLoteCartoes = CType(MyBase.Tables("rel_FinImpressaoLoteCartoes"),rel_FinImpressaoLoteCartoesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpressaoLoteCartoes) Is Nothing)) Then
            Me.tablerel_FinImpressaoLoteCartoes.InitVars
        End If
        Me.tablerel_FinCustosDespesas = CType(MyBase.Tables("rel_FinCustosDespesas"),rel_FinCustosDespesasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinCustosDespesas) Is Nothing)) Then
            Me.tablerel_FinCustosDespesas.InitVars
        End If
        Me.tablerel_FinImpBaixaLotePagBPG = CType(MyBase.Tables("rel_FinImpBaixaLotePagBPG"),rel_FinImpBaixaLotePagBPGDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpBaixaLotePagBPG) Is Nothing)) Then
            Me.tablerel_FinImpBaixaLotePagBPG.InitVars
        End If
        Me.tablerel_FinImpBaixaLotePagIBP = CType(MyBase.Tables("rel_FinImpBaixaLotePagIBP"),rel_FinImpBaixaLotePagIBPDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpBaixaLotePagIBP) Is Nothing)) Then
            Me.tablerel_FinImpBaixaLotePagIBP.InitVars
        End If
        Me.tablerel_ReceberPagar = CType(MyBase.Tables("rel_ReceberPagar"),rel_ReceberPagarDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_ReceberPagar) Is Nothing)) Then
            Me.tablerel_ReceberPagar.InitVars
        End If
        Me.tablerel_FinImpressaoDuplicata = CType(MyBase.Tables("rel_FinImpressaoDuplicata"),rel_FinImpressaoDuplicataDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpressaoDuplicata) Is Nothing)) Then
            Me.tablerel_FinImpressaoDuplicata.InitVars
        End If
        Me.tablerel_FinResumo = CType(MyBase.Tables("rel_FinResumo"),rel_FinResumoDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinResumo) Is Nothing)) Then
            Me.tablerel_FinResumo.InitVars
        End If
        Me.tablerel_FinRecibo = CType(MyBase.Tables("rel_FinRecibo"),rel_FinReciboDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinRecibo) Is Nothing)) Then
            Me.tablerel_FinRecibo.InitVars
        End If
        Me.tablerel_FinDuplicatasDOC = CType(MyBase.Tables("rel_FinDuplicatasDOC"),rel_FinDuplicatasDOCDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinDuplicatasDOC) Is Nothing)) Then
            Me.tablerel_FinDuplicatasDOC.InitVars
        End If
        Me.tablerel_FinImpCNAB = CType(MyBase.Tables("rel_FinImpCNAB"),rel_FinImpCNABDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpCNAB) Is Nothing)) Then
            Me.tablerel_FinImpCNAB.InitVars
        End If
        Me.tablerel_FinCNABretornoInfo = CType(MyBase.Tables("rel_FinCNABretornoInfo"),rel_FinCNABretornoInfoDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinCNABretornoInfo) Is Nothing)) Then
            Me.tablerel_FinCNABretornoInfo.InitVars
        End If
        Me.tablerel_FinBoletoBancario = CType(MyBase.Tables("rel_FinBoletoBancario"),rel_FinBoletoBancarioDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinBoletoBancario) Is Nothing)) Then
            Me.tablerel_FinBoletoBancario.InitVars
        End If
        Me.tablerel_FinImpBOR = CType(MyBase.Tables("rel_FinImpBOR"),rel_FinImpBORDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpBOR) Is Nothing)) Then
            Me.tablerel_FinImpBOR.InitVars
        End If
        Me.tablerel_FinImpITB = CType(MyBase.Tables("rel_FinImpITB"),rel_FinImpITBDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpITB) Is Nothing)) Then
            Me.tablerel_FinImpITB.InitVars
        End If
        Me.tablerel_FinImpressaoDuplicataParameters = CType(MyBase.Tables("rel_FinImpressaoDuplicataParameters"),rel_FinImpressaoDuplicataParametersDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinImpressaoDuplicataParameters) Is Nothing)) Then
            Me.tablerel_FinImpressaoDuplicataParameters.InitVars
        End If
        Me.tablerel_FinReciboParameters = CType(MyBase.Tables("rel_FinReciboParameters"),rel_FinReciboParametersDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinReciboParameters) Is Nothing)) Then
            Me.tablerel_FinReciboParameters.InitVars
        End If
        Me.tablerel_FinMovimentos = CType(MyBase.Tables("rel_FinMovimentos"),rel_FinMovimentosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinMovimentos) Is Nothing)) Then
            Me.tablerel_FinMovimentos.InitVars
        End If
        Me.tablerel_FinMovimentosTotais = CType(MyBase.Tables("rel_FinMovimentosTotais"),rel_FinMovimentosTotaisDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_FinMovimentosTotais) Is Nothing)) Then
            Me.tablerel_FinMovimentosTotais.InitVars
        End If
        Me.tablerel_MovimentosContasPagar = CType(MyBase.Tables("rel_MovimentosContasPagar"),rel_MovimentosContasPagarDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_MovimentosContasPagar) Is Nothing)) Then
            Me.tablerel_MovimentosContasPagar.InitVars
        End If
        Me.tablerel_DepositosBancariosRecebidos = CType(MyBase.Tables("rel_DepositosBancariosRecebidos"),rel_DepositosBancariosRecebidosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tablerel_DepositosBancariosRecebidos) Is Nothing)) Then
            Me.tablerel_DepositosBancariosRecebidos.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "wsDsFinanceiro"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/wsDsFinanceiro.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerel_FinDuplicatas = New rel_FinDuplicatasDataTable()
        MyBase.Tables.Add(Me.tablerel_FinDuplicatas)
        Me.tablerel_ContasPagar = New rel_ContasPagarDataTable()
        MyBase.Tables.Add(Me.tablerel_ContasPagar)
        Me.tablerel_FinCartoes = New rel_FinCartoesDataTable()
        MyBase.Tables.Add(Me.tablerel_FinCartoes)
        Me.tablerel_Cheques = New rel_ChequesDataTable()
        MyBase.Tables.Add(Me.tablerel_Cheques)
        Me.tablerel_FinContaCorrente = New rel_FinContaCorrenteDataTable()
        MyBase.Tables.Add(Me.tablerel_FinContaCorrente)
        Me.tablerel_FinImpressaoLoteCartoes = New rel_FinImpressaoLoteCartoesDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpressaoLoteCartoes)
        Me.tablerel_FinCustosDespesas = New rel_FinCustosDespesasDataTable()
        MyBase.Tables.Add(Me.tablerel_FinCustosDespesas)
        Me.tablerel_FinImpBaixaLotePagBPG = New rel_FinImpBaixaLotePagBPGDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpBaixaLotePagBPG)
        Me.tablerel_FinImpBaixaLotePagIBP = New rel_FinImpBaixaLotePagIBPDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpBaixaLotePagIBP)
        Me.tablerel_ReceberPagar = New rel_ReceberPagarDataTable()
        MyBase.Tables.Add(Me.tablerel_ReceberPagar)
        Me.tablerel_FinImpressaoDuplicata = New rel_FinImpressaoDuplicataDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpressaoDuplicata)
        Me.tablerel_FinResumo = New rel_FinResumoDataTable()
        MyBase.Tables.Add(Me.tablerel_FinResumo)
        Me.tablerel_FinRecibo = New rel_FinReciboDataTable()
        MyBase.Tables.Add(Me.tablerel_FinRecibo)
        Me.tablerel_FinDuplicatasDOC = New rel_FinDuplicatasDOCDataTable(false)
        MyBase.Tables.Add(Me.tablerel_FinDuplicatasDOC)
        Me.tablerel_FinImpCNAB = New rel_FinImpCNABDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpCNAB)
        Me.tablerel_FinCNABretornoInfo = New rel_FinCNABretornoInfoDataTable()
        MyBase.Tables.Add(Me.tablerel_FinCNABretornoInfo)
        Me.tablerel_FinBoletoBancario = New rel_FinBoletoBancarioDataTable()
        MyBase.Tables.Add(Me.tablerel_FinBoletoBancario)
        Me.tablerel_FinImpBOR = New rel_FinImpBORDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpBOR)
        Me.tablerel_FinImpITB = New rel_FinImpITBDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpITB)
        Me.tablerel_FinImpressaoDuplicataParameters = New rel_FinImpressaoDuplicataParametersDataTable()
        MyBase.Tables.Add(Me.tablerel_FinImpressaoDuplicataParameters)
        Me.tablerel_FinReciboParameters = New rel_FinReciboParametersDataTable()
        MyBase.Tables.Add(Me.tablerel_FinReciboParameters)
        Me.tablerel_FinMovimentos = New rel_FinMovimentosDataTable()
        MyBase.Tables.Add(Me.tablerel_FinMovimentos)
        Me.tablerel_FinMovimentosTotais = New rel_FinMovimentosTotaisDataTable()
        MyBase.Tables.Add(Me.tablerel_FinMovimentosTotais)
        Me.tablerel_MovimentosContasPagar = New rel_MovimentosContasPagarDataTable()
        MyBase.Tables.Add(Me.tablerel_MovimentosContasPagar)
        Me.tablerel_DepositosBancariosRecebidos = New rel_DepositosBancariosRecebidosDataTable()
        MyBase.Tables.Add(Me.tablerel_DepositosBancariosRecebidos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinDuplicatas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ContasPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinCartoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_Cheques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinContaCorrente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpressaoLoteCartoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinCustosDespesas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpBaixaLotePagBPG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpBaixaLotePagIBP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_ReceberPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpressaoDuplicata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinResumo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinRecibo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinDuplicatasDOC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpCNAB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinCNABretornoInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinBoletoBancario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpBOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpITB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinImpressaoDuplicataParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinReciboParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinMovimentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_FinMovimentosTotais() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_MovimentosContasPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializerel_DepositosBancariosRecebidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As wsDsFinanceiro = New wsDsFinanceiro()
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitExpressions()
        Me.rel_FinDuplicatasDOC.NumeroDupColumn.Expression = "[cficoddup] +  [cficpldup]"
    End Sub
    
End Class
