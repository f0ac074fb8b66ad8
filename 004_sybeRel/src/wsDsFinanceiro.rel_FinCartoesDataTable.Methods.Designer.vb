Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinCartoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinCartoesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINCFCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINCFCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinCartoesRow
            Get
                Return CType(Me.Rows(index),rel_FinCartoesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinCartoesRow(ByVal row As rel_FinCartoesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinCartoesRow( _
                    ByVal CFICODCCD As Decimal,  _
                    ByVal CFINUMCCD As String,  _
                    ByVal CFIDTECCD As Date,  _
                    ByVal CFIDTPCCD As Date,  _
                    ByVal CFIVLPCCD As Decimal,  _
                    ByVal CFITXPCCD As Decimal,  _
                    ByVal CFIDTCCCD As Date,  _
                    ByVal CFITXCCCD As Decimal,  _
                    ByVal CFIVLCCCD As Decimal,  _
                    ByVal CFICACCCD As Decimal,  _
                    ByVal CFINACCCD As String,  _
                    ByVal CFIFANLOJ As String,  _
                    ByVal CFITIPCAR As String,  _
                    ByVal Compensar As Decimal,  _
                    ByVal prog As Decimal,  _
                    ByVal TXC As Decimal,  _
                    ByVal VLP As Decimal,  _
                    ByVal VLC As Decimal,  _
                    ByVal GERTARIFA As Decimal,  _
                    ByVal GERVLCCCD As Decimal,  _
                    ByVal TARIFA As Decimal,  _
                    ByVal CFIOCACCD As Decimal,  _
                    ByVal CFIDESOCA As String,  _
                    ByVal CFINPCCCD As Decimal,  _
                    ByVal prog_adm As Decimal,  _
                    ByVal CFINLJCCD As Decimal,  _
                    ByVal CFITPOCCD As String,  _
                    ByVal CFIPEDCCD As String,  _
                    ByVal CFIAUTOCD As String,  _
                    ByVal CFINCFCCD As String) As rel_FinCartoesRow
            Dim rowrel_FinCartoesRow As rel_FinCartoesRow = CType(Me.NewRow,rel_FinCartoesRow)
            Dim columnValuesArray() As Object = New Object() {CFICODCCD, CFINUMCCD, CFIDTECCD, CFIDTPCCD, CFIVLPCCD, CFITXPCCD, CFIDTCCCD, CFITXCCCD, CFIVLCCCD, CFICACCCD, CFINACCCD, CFIFANLOJ, CFITIPCAR, Compensar, prog, TXC, VLP, VLC, GERTARIFA, GERVLCCCD, TARIFA, CFIOCACCD, CFIDESOCA, CFINPCCCD, prog_adm, CFINLJCCD, CFITPOCCD, CFIPEDCCD, CFIAUTOCD, CFINCFCCD}
            rowrel_FinCartoesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_FinCartoesRow)
            Return rowrel_FinCartoesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinCartoesDataTable = CType(MyBase.Clone,rel_FinCartoesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinCartoesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODCCD = MyBase.Columns("CFICODCCD")
            Me.columnCFINUMCCD = MyBase.Columns("CFINUMCCD")
            Me.columnCFIDTECCD = MyBase.Columns("CFIDTECCD")
            Me.columnCFIDTPCCD = MyBase.Columns("CFIDTPCCD")
            Me.columnCFIVLPCCD = MyBase.Columns("CFIVLPCCD")
            Me.columnCFITXPCCD = MyBase.Columns("CFITXPCCD")
            Me.columnCFIDTCCCD = MyBase.Columns("CFIDTCCCD")
            Me.columnCFITXCCCD = MyBase.Columns("CFITXCCCD")
            Me.columnCFIVLCCCD = MyBase.Columns("CFIVLCCCD")
            Me.columnCFICACCCD = MyBase.Columns("CFICACCCD")
            Me.columnCFINACCCD = MyBase.Columns("CFINACCCD")
            Me.columnCFIFANLOJ = MyBase.Columns("CFIFANLOJ")
            Me.columnCFITIPCAR = MyBase.Columns("CFITIPCAR")
            Me.columnCompensar = MyBase.Columns("Compensar")
            Me.columnprog = MyBase.Columns("prog")
            Me.columnTXC = MyBase.Columns("TXC")
            Me.columnVLP = MyBase.Columns("VLP")
            Me.columnVLC = MyBase.Columns("VLC")
            Me.columnGERTARIFA = MyBase.Columns("GERTARIFA")
            Me.columnGERVLCCCD = MyBase.Columns("GERVLCCCD")
            Me.columnTARIFA = MyBase.Columns("TARIFA")
            Me.columnCFIOCACCD = MyBase.Columns("CFIOCACCD")
            Me.columnCFIDESOCA = MyBase.Columns("CFIDESOCA")
            Me.columnCFINPCCCD = MyBase.Columns("CFINPCCCD")
            Me.columnprog_adm = MyBase.Columns("prog_adm")
            Me.columnCFINLJCCD = MyBase.Columns("CFINLJCCD")
            Me.columnCFITPOCCD = MyBase.Columns("CFITPOCCD")
            Me.columnCFIPEDCCD = MyBase.Columns("CFIPEDCCD")
            Me.columnCFIAUTOCD = MyBase.Columns("CFIAUTOCD")
            Me.columnCFINCFCCD = MyBase.Columns("CFINCFCCD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODCCD = New Global.System.Data.DataColumn("CFICODCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODCCD)
            Me.columnCFINUMCCD = New Global.System.Data.DataColumn("CFINUMCCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINUMCCD)
            Me.columnCFIDTECCD = New Global.System.Data.DataColumn("CFIDTECCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTECCD)
            Me.columnCFIDTPCCD = New Global.System.Data.DataColumn("CFIDTPCCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPCCD)
            Me.columnCFIVLPCCD = New Global.System.Data.DataColumn("CFIVLPCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVLPCCD)
            Me.columnCFITXPCCD = New Global.System.Data.DataColumn("CFITXPCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITXPCCD)
            Me.columnCFIDTCCCD = New Global.System.Data.DataColumn("CFIDTCCCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTCCCD)
            Me.columnCFITXCCCD = New Global.System.Data.DataColumn("CFITXCCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITXCCCD)
            Me.columnCFIVLCCCD = New Global.System.Data.DataColumn("CFIVLCCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVLCCCD)
            Me.columnCFICACCCD = New Global.System.Data.DataColumn("CFICACCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICACCCD)
            Me.columnCFINACCCD = New Global.System.Data.DataColumn("CFINACCCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINACCCD)
            Me.columnCFIFANLOJ = New Global.System.Data.DataColumn("CFIFANLOJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIFANLOJ)
            Me.columnCFITIPCAR = New Global.System.Data.DataColumn("CFITIPCAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITIPCAR)
            Me.columnCompensar = New Global.System.Data.DataColumn("Compensar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensar)
            Me.columnprog = New Global.System.Data.DataColumn("prog", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog)
            Me.columnTXC = New Global.System.Data.DataColumn("TXC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXC)
            Me.columnVLP = New Global.System.Data.DataColumn("VLP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLP)
            Me.columnVLC = New Global.System.Data.DataColumn("VLC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLC)
            Me.columnGERTARIFA = New Global.System.Data.DataColumn("GERTARIFA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERTARIFA)
            Me.columnGERVLCCCD = New Global.System.Data.DataColumn("GERVLCCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERVLCCCD)
            Me.columnTARIFA = New Global.System.Data.DataColumn("TARIFA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA)
            Me.columnCFIOCACCD = New Global.System.Data.DataColumn("CFIOCACCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIOCACCD)
            Me.columnCFIDESOCA = New Global.System.Data.DataColumn("CFIDESOCA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDESOCA)
            Me.columnCFINPCCCD = New Global.System.Data.DataColumn("CFINPCCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINPCCCD)
            Me.columnprog_adm = New Global.System.Data.DataColumn("prog_adm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_adm)
            Me.columnCFINLJCCD = New Global.System.Data.DataColumn("CFINLJCCD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINLJCCD)
            Me.columnCFITPOCCD = New Global.System.Data.DataColumn("CFITPOCCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFITPOCCD)
            Me.columnCFIPEDCCD = New Global.System.Data.DataColumn("CFIPEDCCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIPEDCCD)
            Me.columnCFIAUTOCD = New Global.System.Data.DataColumn("CFIAUTOCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIAUTOCD)
            Me.columnCFINCFCCD = New Global.System.Data.DataColumn("CFINCFCCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCFCCD)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinCartoesRow() As rel_FinCartoesRow
            Return CType(Me.NewRow,rel_FinCartoesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinCartoesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinCartoesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_FinCartoesRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_FinCartoesRowChanged(Me, New rel_FinCartoesRowChangeEvent(CType(e.Row,rel_FinCartoesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinCartoesRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinCartoesRowChanging(Me, New rel_FinCartoesRowChangeEvent(CType(e.Row,rel_FinCartoesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinCartoesRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinCartoesRowDeleted(Me, New rel_FinCartoesRowChangeEvent(CType(e.Row,rel_FinCartoesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinCartoesRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinCartoesRowDeleting(Me, New rel_FinCartoesRowChangeEvent(CType(e.Row,rel_FinCartoesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinCartoesRow(ByVal row As rel_FinCartoesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As wsDsFinanceiro = New wsDsFinanceiro()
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
            attribute2.FixedValue = "rel_FinCartoesDataTable"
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
    Partial Public Class rel_ChequesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ChequesRow)
        
        Private columnCFIDTPCHQ As Global.System.Data.DataColumn
        
        Private columnCFIDTDCHQ As Global.System.Data.DataColumn
        
        Private columnCFIDTECHQ As Global.System.Data.DataColumn
        
        Private columnCFINOMCHQ As Global.System.Data.DataColumn
        
        Private columnCFICODCHQ As Global.System.Data.DataColumn
        
        Private columnCFISTACHQ As Global.System.Data.DataColumn
        
        Private columnCFIBADCHQ As Global.System.Data.DataColumn
        
        Private columnCFIST2CHQ As Global.System.Data.DataColumn
        
        Private columnCFINCLCHQ As Global.System.Data.DataColumn
        
        Private columnCFINCHCHQ As Global.System.Data.DataColumn
        
        Private columnCFIBANCHQ As Global.System.Data.DataColumn
        
        Private columnCFIVALCHQ As Global.System.Data.DataColumn
        
        Private columnCFISALCHQ As Global.System.Data.DataColumn
        
        Private columnprog As Global.System.Data.DataColumn
        
        Private columnCFIBANPOR As Global.System.Data.DataColumn
        
        Private columnCFIFANFOR As Global.System.Data.DataColumn
        
        Private columnprogGer As Global.System.Data.DataColumn
        
        Private columnCFIFANLOJ As Global.System.Data.DataColumn
        
        Private columnCFIDVOCHQ As Global.System.Data.DataColumn
        
        Private columnCFICODPAG As Global.System.Data.DataColumn
        
        Private columnCFIDOCPAG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_Cheques"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
