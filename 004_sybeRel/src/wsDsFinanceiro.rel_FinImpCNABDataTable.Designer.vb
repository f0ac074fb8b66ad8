Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinImpCNABDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinImpCNABRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpCNABRowChanged As rel_FinImpCNABRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpCNABRowDeleting As rel_FinImpCNABRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinImpCNABRowDeleted As rel_FinImpCNABRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinImpCNABRow(ByVal row As rel_FinImpCNABRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinImpCNABRow( _
                    ByVal CFICODDUP As Decimal,  _
                    ByVal CFICPLDUP As String,  _
                    ByVal CFINOMCLI As String,  _
                    ByVal CFIDTEDUP As Date,  _
                    ByVal CFIDTVDUP As Date,  _
                    ByVal CFIVALDUP As Decimal,  _
                    ByVal CFIDTPDUP As Date,  _
                    ByVal CFIVPGDUP As Decimal,  _
                    ByVal PROGDIARIO As Decimal,  _
                    ByVal PROGTOTAL As Decimal,  _
                    ByVal CLIENTE As String,  _
                    ByVal DUPLICATA As String,  _
                    ByVal OCORRENCIA As String,  _
                    ByVal CFILDPITB As Short,  _
                    ByVal CFINCHITB As String,  _
                    ByVal CFINOMITB As Decimal,  _
                    ByVal CFINOTDUP As Decimal) As rel_FinImpCNABRow
            Dim rel_FinImpCNABRowrel_FinImpCNABRow As rel_FinImpCNABRow = CType(Me.NewRow,rel_FinImpCNABRow)
            Dim columnValuesArray() As Object = New Object() {CFICODDUP, CFICPLDUP, CFINOMCLI, CFIDTEDUP, CFIDTVDUP, CFIVALDUP, CFIDTPDUP, CFIVPGDUP, PROGDIARIO, PROGTOTAL, CLIENTE, DUPLICATA, OCORRENCIA, CFILDPITB, CFINCHITB, CFINOMITB, CFINOTDUP}
            rel_FinImpCNABRowrel_FinImpCNABRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinImpCNABRowrel_FinImpCNABRow)
            Return rel_FinImpCNABRowrel_FinImpCNABRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinImpCNABDataTable = CType(MyBase.Clone,rel_FinImpCNABDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinImpCNABDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCFICODDUP = MyBase.Columns("CFICODDUP")
            Me.columnCFICPLDUP = MyBase.Columns("CFICPLDUP")
            Me.columnCFINOMCLI = MyBase.Columns("CFINOMCLI")
            Me.columnCFIDTEDUP = MyBase.Columns("CFIDTEDUP")
            Me.columnCFIDTVDUP = MyBase.Columns("CFIDTVDUP")
            Me.columnCFIVALDUP = MyBase.Columns("CFIVALDUP")
            Me.columnCFIDTPDUP = MyBase.Columns("CFIDTPDUP")
            Me.columnCFIVPGDUP = MyBase.Columns("CFIVPGDUP")
            Me.columnPROGDIARIO = MyBase.Columns("PROGDIARIO")
            Me.columnPROGTOTAL = MyBase.Columns("PROGTOTAL")
            Me.columnCLIENTE = MyBase.Columns("CLIENTE")
            Me.columnDUPLICATA = MyBase.Columns("DUPLICATA")
            Me.columnOCORRENCIA = MyBase.Columns("OCORRENCIA")
            Me.columnCFILDPITB = MyBase.Columns("CFILDPITB")
            Me.columnCFINCHITB = MyBase.Columns("CFINCHITB")
            Me.columnCFINOMITB = MyBase.Columns("CFINOMITB")
            Me.columnCFINOTDUP = MyBase.Columns("CFINOTDUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCFICODDUP = New Global.System.Data.DataColumn("CFICODDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICODDUP)
            Me.columnCFICPLDUP = New Global.System.Data.DataColumn("CFICPLDUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFICPLDUP)
            Me.columnCFINOMCLI = New Global.System.Data.DataColumn("CFINOMCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMCLI)
            Me.columnCFIDTEDUP = New Global.System.Data.DataColumn("CFIDTEDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTEDUP)
            Me.columnCFIDTVDUP = New Global.System.Data.DataColumn("CFIDTVDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTVDUP)
            Me.columnCFIVALDUP = New Global.System.Data.DataColumn("CFIVALDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVALDUP)
            Me.columnCFIDTPDUP = New Global.System.Data.DataColumn("CFIDTPDUP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIDTPDUP)
            Me.columnCFIVPGDUP = New Global.System.Data.DataColumn("CFIVPGDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFIVPGDUP)
            Me.columnPROGDIARIO = New Global.System.Data.DataColumn("PROGDIARIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGDIARIO)
            Me.columnPROGTOTAL = New Global.System.Data.DataColumn("PROGTOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGTOTAL)
            Me.columnCLIENTE = New Global.System.Data.DataColumn("CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENTE)
            Me.columnDUPLICATA = New Global.System.Data.DataColumn("DUPLICATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUPLICATA)
            Me.columnOCORRENCIA = New Global.System.Data.DataColumn("OCORRENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCORRENCIA)
            Me.columnCFILDPITB = New Global.System.Data.DataColumn("CFILDPITB", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFILDPITB)
            Me.columnCFINCHITB = New Global.System.Data.DataColumn("CFINCHITB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINCHITB)
            Me.columnCFINOMITB = New Global.System.Data.DataColumn("CFINOMITB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOMITB)
            Me.columnCFINOTDUP = New Global.System.Data.DataColumn("CFINOTDUP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFINOTDUP)
            Me.columnCFINOMITB.Caption = "CFIVALITB"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinImpCNABRow() As rel_FinImpCNABRow
            Return CType(Me.NewRow,rel_FinImpCNABRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinImpCNABRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinImpCNABRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_FinImpCNABRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_FinImpCNABRowChanged(Me, New rel_FinImpCNABRowChangeEvent(CType(e.Row,rel_FinImpCNABRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinImpCNABRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinImpCNABRowChanging(Me, New rel_FinImpCNABRowChangeEvent(CType(e.Row,rel_FinImpCNABRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinImpCNABRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinImpCNABRowDeleted(Me, New rel_FinImpCNABRowChangeEvent(CType(e.Row,rel_FinImpCNABRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinImpCNABRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinImpCNABRowDeleting(Me, New rel_FinImpCNABRowChangeEvent(CType(e.Row,rel_FinImpCNABRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinImpCNABRow(ByVal row As rel_FinImpCNABRow)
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
            attribute2.FixedValue = "rel_FinImpCNABDataTable"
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
    Partial Public Class rel_FinCNABretornoInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinCNABretornoInfoRow)
        
        Private columnTitulo As Global.System.Data.DataColumn
        
        Private columnRecebidoProcessado As Global.System.Data.DataColumn
        
        Private columnQtdRejeitada As Global.System.Data.DataColumn
        
        Private columnQtdSemCad As Global.System.Data.DataColumn
        
        Private columnQtdRecebida As Global.System.Data.DataColumn
        
        Private columnValRejeitada As Global.System.Data.DataColumn
        
        Private columnValSemCad As Global.System.Data.DataColumn
        
        Private columnValRecebida As Global.System.Data.DataColumn
        
        Private columnPortador As Global.System.Data.DataColumn
        
        Private columnQtdConfirmada As Global.System.Data.DataColumn
        
        Private columnValConfirmada As Global.System.Data.DataColumn
        
        Private columnQtdBaixada As Global.System.Data.DataColumn
        
        Private columnQtdDesconto As Global.System.Data.DataColumn
        
        Private columnQtdOutras As Global.System.Data.DataColumn
        
        Private columnValBaixada As Global.System.Data.DataColumn
        
        Private columnValDesconto As Global.System.Data.DataColumn
        
        Private columnValOutras As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinCNABretornoInfo"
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
        Public ReadOnly Property TituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebidoProcessadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebidoProcessado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdRejeitadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdRejeitada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdSemCadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdSemCad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdRecebidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdRecebida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValRejeitadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValRejeitada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValSemCadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValSemCad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValRecebidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValRecebida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PortadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdConfirmadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdConfirmada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValConfirmadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValConfirmada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdBaixadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdBaixada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdDescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdDesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdOutrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdOutras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValBaixadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValBaixada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValDescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValDesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValOutrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValOutras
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinCNABretornoInfoRow
            Get
                Return CType(Me.Rows(index),rel_FinCNABretornoInfoRow)
            End Get
        End Property
        
    End Class
    
End Class
