Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinMovimentosTotaisDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinMovimentosTotaisRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinMovimentosTotaisRowDeleted As rel_FinMovimentosTotaisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinMovimentosTotaisRow(ByVal row As rel_FinMovimentosTotaisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinMovimentosTotaisRow( _
                    ByVal BOLETOS_BANCO As Decimal,  _
                    ByVal BOLETOS_DEPOSITO As Decimal,  _
                    ByVal BOLETOS_DINHEIRO As Decimal,  _
                    ByVal BOLETOS_PIX As Decimal,  _
                    ByVal CHEQUES_DEPOSITADOS As Decimal,  _
                    ByVal CARTOES_CREDITO As Decimal,  _
                    ByVal CARTOES_DEBITO As Decimal,  _
                    ByVal VOUCHER As Decimal,  _
                    ByVal VENDAS_DINHEIRO As Decimal,  _
                    ByVal VENDAS_PIX As Decimal,  _
                    ByVal VENDAS_DEPOSITO As Decimal,  _
                    ByVal CONTAS_PAGAS As Decimal,  _
                    ByVal RETIRADAS_CAIXA As Decimal,  _
                    ByVal SALDO_FINAL As Decimal) As rel_FinMovimentosTotaisRow
            Dim rel_FinMovimentosTotaisRowrel_FinMovimentosTotaisRow As rel_FinMovimentosTotaisRow = CType(Me.NewRow,rel_FinMovimentosTotaisRow)
            Dim columnValuesArray() As Object = New Object() {BOLETOS_BANCO, BOLETOS_DEPOSITO, BOLETOS_DINHEIRO, BOLETOS_PIX, CHEQUES_DEPOSITADOS, CARTOES_CREDITO, CARTOES_DEBITO, VOUCHER, VENDAS_DINHEIRO, VENDAS_PIX, VENDAS_DEPOSITO, CONTAS_PAGAS, RETIRADAS_CAIXA, SALDO_FINAL}
            rel_FinMovimentosTotaisRowrel_FinMovimentosTotaisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinMovimentosTotaisRowrel_FinMovimentosTotaisRow)
            Return rel_FinMovimentosTotaisRowrel_FinMovimentosTotaisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinMovimentosTotaisDataTable = CType(MyBase.Clone,rel_FinMovimentosTotaisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinMovimentosTotaisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBOLETOS_BANCO = MyBase.Columns("BOLETOS_BANCO")
            Me.columnBOLETOS_DEPOSITO = MyBase.Columns("BOLETOS_DEPOSITO")
            Me.columnBOLETOS_DINHEIRO = MyBase.Columns("BOLETOS_DINHEIRO")
            Me.columnBOLETOS_PIX = MyBase.Columns("BOLETOS_PIX")
            Me.columnCHEQUES_DEPOSITADOS = MyBase.Columns("CHEQUES_DEPOSITADOS")
            Me.columnCARTOES_CREDITO = MyBase.Columns("CARTOES_CREDITO")
            Me.columnCARTOES_DEBITO = MyBase.Columns("CARTOES_DEBITO")
            Me.columnVOUCHER = MyBase.Columns("VOUCHER")
            Me.columnVENDAS_DINHEIRO = MyBase.Columns("VENDAS_DINHEIRO")
            Me.columnVENDAS_PIX = MyBase.Columns("VENDAS_PIX")
            Me.columnVENDAS_DEPOSITO = MyBase.Columns("VENDAS_DEPOSITO")
            Me.columnCONTAS_PAGAS = MyBase.Columns("CONTAS_PAGAS")
            Me.columnRETIRADAS_CAIXA = MyBase.Columns("RETIRADAS_CAIXA")
            Me.columnSALDO_FINAL = MyBase.Columns("SALDO_FINAL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBOLETOS_BANCO = New Global.System.Data.DataColumn("BOLETOS_BANCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLETOS_BANCO)
            Me.columnBOLETOS_DEPOSITO = New Global.System.Data.DataColumn("BOLETOS_DEPOSITO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLETOS_DEPOSITO)
            Me.columnBOLETOS_DINHEIRO = New Global.System.Data.DataColumn("BOLETOS_DINHEIRO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLETOS_DINHEIRO)
            Me.columnBOLETOS_PIX = New Global.System.Data.DataColumn("BOLETOS_PIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLETOS_PIX)
            Me.columnCHEQUES_DEPOSITADOS = New Global.System.Data.DataColumn("CHEQUES_DEPOSITADOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHEQUES_DEPOSITADOS)
            Me.columnCARTOES_CREDITO = New Global.System.Data.DataColumn("CARTOES_CREDITO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARTOES_CREDITO)
            Me.columnCARTOES_DEBITO = New Global.System.Data.DataColumn("CARTOES_DEBITO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARTOES_DEBITO)
            Me.columnVOUCHER = New Global.System.Data.DataColumn("VOUCHER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOUCHER)
            Me.columnVENDAS_DINHEIRO = New Global.System.Data.DataColumn("VENDAS_DINHEIRO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDAS_DINHEIRO)
            Me.columnVENDAS_PIX = New Global.System.Data.DataColumn("VENDAS_PIX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDAS_PIX)
            Me.columnVENDAS_DEPOSITO = New Global.System.Data.DataColumn("VENDAS_DEPOSITO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDAS_DEPOSITO)
            Me.columnCONTAS_PAGAS = New Global.System.Data.DataColumn("CONTAS_PAGAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTAS_PAGAS)
            Me.columnRETIRADAS_CAIXA = New Global.System.Data.DataColumn("RETIRADAS_CAIXA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETIRADAS_CAIXA)
            Me.columnSALDO_FINAL = New Global.System.Data.DataColumn("SALDO_FINAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALDO_FINAL)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinMovimentosTotaisRow() As rel_FinMovimentosTotaisRow
            Return CType(Me.NewRow,rel_FinMovimentosTotaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinMovimentosTotaisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinMovimentosTotaisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_FinMovimentosTotaisRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_FinMovimentosTotaisRowChanged(Me, New rel_FinMovimentosTotaisRowChangeEvent(CType(e.Row,rel_FinMovimentosTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinMovimentosTotaisRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinMovimentosTotaisRowChanging(Me, New rel_FinMovimentosTotaisRowChangeEvent(CType(e.Row,rel_FinMovimentosTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinMovimentosTotaisRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinMovimentosTotaisRowDeleted(Me, New rel_FinMovimentosTotaisRowChangeEvent(CType(e.Row,rel_FinMovimentosTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinMovimentosTotaisRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinMovimentosTotaisRowDeleting(Me, New rel_FinMovimentosTotaisRowChangeEvent(CType(e.Row,rel_FinMovimentosTotaisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinMovimentosTotaisRow(ByVal row As rel_FinMovimentosTotaisRow)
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
            attribute2.FixedValue = "rel_FinMovimentosTotaisDataTable"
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
    Partial Public Class rel_MovimentosContasPagarDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_MovimentosContasPagarRow)
        
        Private columnCFIPAGMPG As Global.System.Data.DataColumn
        
        Private columnCFINLJMPG As Global.System.Data.DataColumn
        
        Private columnCFIHISMPG As Global.System.Data.DataColumn
        
        Private columnCFIVALMPG As Global.System.Data.DataColumn
        
        Private columnCFIDATMPG As Global.System.Data.DataColumn
        
        Private columnCFICPLMPG As Global.System.Data.DataColumn
        
        Private columnCFICODMPG As Global.System.Data.DataColumn
        
        Private columnCFICREMPG As Global.System.Data.DataColumn
        
        Private columnCFITIPMPG As Global.System.Data.DataColumn
        
        Private columnCFIAUXMPG As Global.System.Data.DataColumn
        
        Private columnCFISTAMPG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_MovimentosContasPagar"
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
        Public ReadOnly Property CFIPAGMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIPAGMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFINLJMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFINLJMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIHISMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIHISMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIVALMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIVALMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIDATMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDATMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICPLMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICPLMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICODMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFICREMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICREMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFITIPMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFITIPMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFIAUXMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIAUXMPG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFISTAMPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFISTAMPG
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_MovimentosContasPagarRow
            Get
                Return CType(Me.Rows(index),rel_MovimentosContasPagarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_MovimentosContasPagarRowChanging As rel_MovimentosContasPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_MovimentosContasPagarRowChanged As rel_MovimentosContasPagarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_MovimentosContasPagarRowDeleting As rel_MovimentosContasPagarRowChangeEventHandler
        
    End Class
    
End Class
