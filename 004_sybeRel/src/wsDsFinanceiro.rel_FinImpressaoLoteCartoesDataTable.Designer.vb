Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinContaCorrenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinContaCorrenteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinContaCorrenteRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinContaCorrenteRowDeleted(Me, New rel_FinContaCorrenteRowChangeEvent(CType(e.Row,rel_FinContaCorrenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinContaCorrenteRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinContaCorrenteRowDeleting(Me, New rel_FinContaCorrenteRowChangeEvent(CType(e.Row,rel_FinContaCorrenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinContaCorrenteRow(ByVal row As rel_FinContaCorrenteRow)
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
            attribute2.FixedValue = "rel_FinContaCorrenteDataTable"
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
    Partial Public Class rel_FinImpressaoLoteCartoesDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinImpressaoLoteCartoesRow)
        
        Private columnCFIDTPCCD As Global.System.Data.DataColumn
        
        Private columnCFICODCCD As Global.System.Data.DataColumn
        
        Private columnCFICACCCD As Global.System.Data.DataColumn
        
        Private columnCFINUMCCD As Global.System.Data.DataColumn
        
        Private columnCFIDTCCCD As Global.System.Data.DataColumn
        
        Private columnCFIVLPCCD As Global.System.Data.DataColumn
        
        Private columnCFITXCCCD As Global.System.Data.DataColumn
        
        Private columnCFIVLCCCD As Global.System.Data.DataColumn
        
        Private columnCFIDTECCD As Global.System.Data.DataColumn
        
        Private columnCFICACIBC As Global.System.Data.DataColumn
        
        Private columnCFITOTBLC As Global.System.Data.DataColumn
        
        Private columnCFINLJCCD As Global.System.Data.DataColumn
        
        Private columnCFIPORCCD As Global.System.Data.DataColumn
        
        Private columnCFICODBLC As Global.System.Data.DataColumn
        
        Private columnCFINLJBLC As Global.System.Data.DataColumn
        
        Private columnCFIDATBLC As Global.System.Data.DataColumn
        
        Private columnCFIOCACCD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinImpressaoLoteCartoes"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTPCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTPCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICACCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICACCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINUMCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINUMCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTCCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTCCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVLPCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVLPCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITXCCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITXCCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVLCCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVLCCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDTECCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDTECCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICACIBCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICACIBC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITOTBLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITOTBLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIPORCCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPORCCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODBLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODBLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJBLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJBLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATBLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATBLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIOCACCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIOCACCD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinImpressaoLoteCartoesRow
            Get
                Return CType(Me.Rows(index),rel_FinImpressaoLoteCartoesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpressaoLoteCartoesRowChanging As rel_FinImpressaoLoteCartoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpressaoLoteCartoesRowChanged As rel_FinImpressaoLoteCartoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpressaoLoteCartoesRowDeleting As rel_FinImpressaoLoteCartoesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpressaoLoteCartoesRowDeleted As rel_FinImpressaoLoteCartoesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinImpressaoLoteCartoesRow(ByVal row As rel_FinImpressaoLoteCartoesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinImpressaoLoteCartoesRow( _
                    ByVal CFIDTPCCD As String,  _
                    ByVal CFICODCCD As String,  _
                    ByVal CFICACCCD As String,  _
                    ByVal CFINUMCCD As String,  _
                    ByVal CFIDTCCCD As String,  _
                    ByVal CFIVLPCCD As String,  _
                    ByVal CFITXCCCD As String,  _
                    ByVal CFIVLCCCD As String,  _
                    ByVal CFIDTECCD As String,  _
                    ByVal CFICACIBC As String,  _
                    ByVal CFITOTBLC As String,  _
                    ByVal CFINLJCCD As String,  _
                    ByVal CFIPORCCD As String,  _
                    ByVal CFICODBLC As String,  _
                    ByVal CFINLJBLC As String,  _
                    ByVal CFIDATBLC As String,  _
                    ByVal CFIOCACCD As String) As rel_FinImpressaoLoteCartoesRow
            Dim rowrel_FinImpressaoLoteCartoesRow As rel_FinImpressaoLoteCartoesRow = CType(Me.NewRow,rel_FinImpressaoLoteCartoesRow)
            Dim columnValuesArray() As Object = New Object() {CFIDTPCCD, CFICODCCD, CFICACCCD, CFINUMCCD, CFIDTCCCD, CFIVLPCCD, CFITXCCCD, CFIVLCCCD, CFIDTECCD, CFICACIBC, CFITOTBLC, CFINLJCCD, CFIPORCCD, CFICODBLC, CFINLJBLC, CFIDATBLC, CFIOCACCD}
            rowrel_FinImpressaoLoteCartoesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_FinImpressaoLoteCartoesRow)
            Return rowrel_FinImpressaoLoteCartoesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinImpressaoLoteCartoesDataTable = CType(MyBase.Clone,rel_FinImpressaoLoteCartoesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinImpressaoLoteCartoesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFIDTPCCD = MyBase.Columns("CFIDTPCCD")
            Me.columnCFICODCCD = MyBase.Columns("CFICODCCD")
            Me.columnCFICACCCD = MyBase.Columns("CFICACCCD")
            Me.columnCFINUMCCD = MyBase.Columns("CFINUMCCD")
            Me.columnCFIDTCCCD = MyBase.Columns("CFIDTCCCD")
            Me.columnCFIVLPCCD = MyBase.Columns("CFIVLPCCD")
            Me.columnCFITXCCCD = MyBase.Columns("CFITXCCCD")
            Me.columnCFIVLCCCD = MyBase.Columns("CFIVLCCCD")
            Me.columnCFIDTECCD = MyBase.Columns("CFIDTECCD")
            Me.columnCFICACIBC = MyBase.Columns("CFICACIBC")
            Me.columnCFITOTBLC = MyBase.Columns("CFITOTBLC")
            Me.columnCFINLJCCD = MyBase.Columns("CFINLJCCD")
            Me.columnCFIPORCCD = MyBase.Columns("CFIPORCCD")
            Me.columnCFICODBLC = MyBase.Columns("CFICODBLC")
            Me.columnCFINLJBLC = MyBase.Columns("CFINLJBLC")
            Me.columnCFIDATBLC = MyBase.Columns("CFIDATBLC")
            Me.columnCFIOCACCD = MyBase.Columns("CFIOCACCD")
        End Sub
        
    End Class
    
End Class
