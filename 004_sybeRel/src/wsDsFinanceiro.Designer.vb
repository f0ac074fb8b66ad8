Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("wsDsFinanceiro"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Private tablerel_FinDuplicatas As rel_FinDuplicatasDataTable
    
    Private tablerel_ContasPagar As rel_ContasPagarDataTable
    
    Private tablerel_FinCartoes As rel_FinCartoesDataTable
    
    Private tablerel_Cheques As rel_ChequesDataTable
    
    Private tablerel_FinContaCorrente As rel_FinContaCorrenteDataTable
    
    Private tablerel_FinImpressaoLoteCartoes As rel_FinImpressaoLoteCartoesDataTable
    
    Private tablerel_FinCustosDespesas As rel_FinCustosDespesasDataTable
    
    Private tablerel_FinImpBaixaLotePagBPG As rel_FinImpBaixaLotePagBPGDataTable
    
    Private tablerel_FinImpBaixaLotePagIBP As rel_FinImpBaixaLotePagIBPDataTable
    
    Private tablerel_ReceberPagar As rel_ReceberPagarDataTable
    
    Private tablerel_FinImpressaoDuplicata As rel_FinImpressaoDuplicataDataTable
    
    Private tablerel_FinResumo As rel_FinResumoDataTable
    
    Private tablerel_FinRecibo As rel_FinReciboDataTable
    
    Private tablerel_FinDuplicatasDOC As rel_FinDuplicatasDOCDataTable
    
    Private tablerel_FinImpCNAB As rel_FinImpCNABDataTable
    
    Private tablerel_FinCNABretornoInfo As rel_FinCNABretornoInfoDataTable
    
    Private tablerel_FinBoletoBancario As rel_FinBoletoBancarioDataTable
    
    Private tablerel_FinImpBOR As rel_FinImpBORDataTable
    
    Private tablerel_FinImpITB As rel_FinImpITBDataTable
    
    Private tablerel_FinImpressaoDuplicataParameters As rel_FinImpressaoDuplicataParametersDataTable
    
    Private tablerel_FinReciboParameters As rel_FinReciboParametersDataTable
    
    Private tablerel_FinMovimentos As rel_FinMovimentosDataTable
    
    Private tablerel_FinMovimentosTotais As rel_FinMovimentosTotaisDataTable
    
    Private tablerel_MovimentosContasPagar As rel_MovimentosContasPagarDataTable
    
    Private tablerel_DepositosBancariosRecebidos As rel_DepositosBancariosRecebidosDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinDuplicatas() As rel_FinDuplicatasDataTable
        Get
            Return Me.tablerel_FinDuplicatas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ContasPagar() As rel_ContasPagarDataTable
        Get
            Return Me.tablerel_ContasPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinCartoes() As rel_FinCartoesDataTable
        Get
            Return Me.tablerel_FinCartoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_Cheques() As rel_ChequesDataTable
        Get
            Return Me.tablerel_Cheques
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinContaCorrente() As rel_FinContaCorrenteDataTable
        Get
            Return Me.tablerel_FinContaCorrente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpressaoLoteCartoes() As rel_FinImpressaoLoteCartoesDataTable
        Get
            Return Me.tablerel_FinImpressaoLoteCartoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinCustosDespesas() As rel_FinCustosDespesasDataTable
        Get
            Return Me.tablerel_FinCustosDespesas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpBaixaLotePagBPG() As rel_FinImpBaixaLotePagBPGDataTable
        Get
            Return Me.tablerel_FinImpBaixaLotePagBPG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpBaixaLotePagIBP() As rel_FinImpBaixaLotePagIBPDataTable
        Get
            Return Me.tablerel_FinImpBaixaLotePagIBP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_ReceberPagar() As rel_ReceberPagarDataTable
        Get
            Return Me.tablerel_ReceberPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpressaoDuplicata() As rel_FinImpressaoDuplicataDataTable
        Get
            Return Me.tablerel_FinImpressaoDuplicata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinResumo() As rel_FinResumoDataTable
        Get
            Return Me.tablerel_FinResumo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinRecibo() As rel_FinReciboDataTable
        Get
            Return Me.tablerel_FinRecibo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinDuplicatasDOC() As rel_FinDuplicatasDOCDataTable
        Get
            Return Me.tablerel_FinDuplicatasDOC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpCNAB() As rel_FinImpCNABDataTable
        Get
            Return Me.tablerel_FinImpCNAB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinCNABretornoInfo() As rel_FinCNABretornoInfoDataTable
        Get
            Return Me.tablerel_FinCNABretornoInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinBoletoBancario() As rel_FinBoletoBancarioDataTable
        Get
            Return Me.tablerel_FinBoletoBancario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpBOR() As rel_FinImpBORDataTable
        Get
            Return Me.tablerel_FinImpBOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpITB() As rel_FinImpITBDataTable
        Get
            Return Me.tablerel_FinImpITB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinImpressaoDuplicataParameters() As rel_FinImpressaoDuplicataParametersDataTable
        Get
            Return Me.tablerel_FinImpressaoDuplicataParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinReciboParameters() As rel_FinReciboParametersDataTable
        Get
            Return Me.tablerel_FinReciboParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinMovimentos() As rel_FinMovimentosDataTable
        Get
            Return Me.tablerel_FinMovimentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_FinMovimentosTotais() As rel_FinMovimentosTotaisDataTable
        Get
            Return Me.tablerel_FinMovimentosTotais
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_MovimentosContasPagar() As rel_MovimentosContasPagarDataTable
        Get
            Return Me.tablerel_MovimentosContasPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rel_DepositosBancariosRecebidos() As rel_DepositosBancariosRecebidosDataTable
        Get
            Return Me.tablerel_DepositosBancariosRecebidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As wsDsFinanceiro = CType(MyBase.Clone,wsDsFinanceiro)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
