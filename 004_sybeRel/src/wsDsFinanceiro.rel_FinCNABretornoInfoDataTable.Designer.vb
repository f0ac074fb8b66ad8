Option Strict Off
Option Explicit On

Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinCNABretornoInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinCNABretornoInfoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinCNABretornoInfoRowChanging As rel_FinCNABretornoInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinCNABretornoInfoRowChanged As rel_FinCNABretornoInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinCNABretornoInfoRowDeleting As rel_FinCNABretornoInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinCNABretornoInfoRowDeleted As rel_FinCNABretornoInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinCNABretornoInfoRow(ByVal row As rel_FinCNABretornoInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinCNABretornoInfoRow( _
                    ByVal Titulo As String,  _
                    ByVal RecebidoProcessado As String,  _
                    ByVal QtdRejeitada As Integer,  _
                    ByVal QtdSemCad As Integer,  _
                    ByVal QtdRecebida As Integer,  _
                    ByVal ValRejeitada As Decimal,  _
                    ByVal ValSemCad As Decimal,  _
                    ByVal ValRecebida As Decimal,  _
                    ByVal Portador As String,  _
                    ByVal QtdConfirmada As Integer,  _
                    ByVal ValConfirmada As Decimal,  _
                    ByVal QtdBaixada As Integer,  _
                    ByVal QtdDesconto As Integer,  _
                    ByVal QtdOutras As Integer,  _
                    ByVal ValBaixada As Decimal,  _
                    ByVal ValDesconto As Decimal,  _
                    ByVal ValOutras As Decimal) As rel_FinCNABretornoInfoRow
            Dim rowrel_FinCNABretornoInfoRow As rel_FinCNABretornoInfoRow = CType(Me.NewRow,rel_FinCNABretornoInfoRow)
            Dim columnValuesArray() As Object = New Object() {Titulo, RecebidoProcessado, QtdRejeitada, QtdSemCad, QtdRecebida, ValRejeitada, ValSemCad, ValRecebida, Portador, QtdConfirmada, ValConfirmada, QtdBaixada, QtdDesconto, QtdOutras, ValBaixada, ValDesconto, ValOutras}
            rowrel_FinCNABretornoInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_FinCNABretornoInfoRow)
            Return rowrel_FinCNABretornoInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinCNABretornoInfoDataTable = CType(MyBase.Clone,rel_FinCNABretornoInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinCNABretornoInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTitulo = MyBase.Columns("Titulo")
            Me.columnRecebidoProcessado = MyBase.Columns("RecebidoProcessado")
            Me.columnQtdRejeitada = MyBase.Columns("QtdRejeitada")
            Me.columnQtdSemCad = MyBase.Columns("QtdSemCad")
            Me.columnQtdRecebida = MyBase.Columns("QtdRecebida")
            Me.columnValRejeitada = MyBase.Columns("ValRejeitada")
            Me.columnValSemCad = MyBase.Columns("ValSemCad")
            Me.columnValRecebida = MyBase.Columns("ValRecebida")
            Me.columnPortador = MyBase.Columns("Portador")
            Me.columnQtdConfirmada = MyBase.Columns("QtdConfirmada")
            Me.columnValConfirmada = MyBase.Columns("ValConfirmada")
            Me.columnQtdBaixada = MyBase.Columns("QtdBaixada")
            Me.columnQtdDesconto = MyBase.Columns("QtdDesconto")
            Me.columnQtdOutras = MyBase.Columns("QtdOutras")
            Me.columnValBaixada = MyBase.Columns("ValBaixada")
            Me.columnValDesconto = MyBase.Columns("ValDesconto")
            Me.columnValOutras = MyBase.Columns("ValOutras")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTitulo = New Global.System.Data.DataColumn("Titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo)
            Me.columnRecebidoProcessado = New Global.System.Data.DataColumn("RecebidoProcessado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebidoProcessado)
            Me.columnQtdRejeitada = New Global.System.Data.DataColumn("QtdRejeitada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdRejeitada)
            Me.columnQtdSemCad = New Global.System.Data.DataColumn("QtdSemCad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdSemCad)
            Me.columnQtdRecebida = New Global.System.Data.DataColumn("QtdRecebida", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdRecebida)
            Me.columnValRejeitada = New Global.System.Data.DataColumn("ValRejeitada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValRejeitada)
            Me.columnValSemCad = New Global.System.Data.DataColumn("ValSemCad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValSemCad)
            Me.columnValRecebida = New Global.System.Data.DataColumn("ValRecebida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValRecebida)
            Me.columnPortador = New Global.System.Data.DataColumn("Portador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortador)
            Me.columnQtdConfirmada = New Global.System.Data.DataColumn("QtdConfirmada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdConfirmada)
            Me.columnValConfirmada = New Global.System.Data.DataColumn("ValConfirmada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValConfirmada)
            Me.columnQtdBaixada = New Global.System.Data.DataColumn("QtdBaixada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdBaixada)
            Me.columnQtdDesconto = New Global.System.Data.DataColumn("QtdDesconto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdDesconto)
            Me.columnQtdOutras = New Global.System.Data.DataColumn("QtdOutras", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdOutras)
            Me.columnValBaixada = New Global.System.Data.DataColumn("ValBaixada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValBaixada)
            Me.columnValDesconto = New Global.System.Data.DataColumn("ValDesconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValDesconto)
            Me.columnValOutras = New Global.System.Data.DataColumn("ValOutras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValOutras)
            Me.columnQtdRejeitada.DefaultValue = CType(0,Integer)
            Me.columnQtdSemCad.DefaultValue = CType(0,Integer)
            Me.columnQtdRecebida.DefaultValue = CType(0,Integer)
            Me.columnValRejeitada.DefaultValue = CType(0,Decimal)
            Me.columnValSemCad.DefaultValue = CType(0,Decimal)
            Me.columnValRecebida.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinCNABretornoInfoRow() As rel_FinCNABretornoInfoRow
            Return CType(Me.NewRow,rel_FinCNABretornoInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_FinCNABretornoInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_FinCNABretornoInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_FinCNABretornoInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_FinCNABretornoInfoRowChanged(Me, New rel_FinCNABretornoInfoRowChangeEvent(CType(e.Row,rel_FinCNABretornoInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_FinCNABretornoInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_FinCNABretornoInfoRowChanging(Me, New rel_FinCNABretornoInfoRowChangeEvent(CType(e.Row,rel_FinCNABretornoInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_FinCNABretornoInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_FinCNABretornoInfoRowDeleted(Me, New rel_FinCNABretornoInfoRowChangeEvent(CType(e.Row,rel_FinCNABretornoInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_FinCNABretornoInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_FinCNABretornoInfoRowDeleting(Me, New rel_FinCNABretornoInfoRowChangeEvent(CType(e.Row,rel_FinCNABretornoInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removerel_FinCNABretornoInfoRow(ByVal row As rel_FinCNABretornoInfoRow)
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
            attribute2.FixedValue = "rel_FinCNABretornoInfoDataTable"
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
    Partial Public Class rel_FinBoletoBancarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinBoletoBancarioRow)
        
        Private columnlogo As Global.System.Data.DataColumn
        
        Private columnCodigoBancoDestinatario As Global.System.Data.DataColumn
        
        Private columnLinhaDigitavel As Global.System.Data.DataColumn
        
        Private columnLocalPagamento As Global.System.Data.DataColumn
        
        Private columnVencimento As Global.System.Data.DataColumn
        
        Private columnCedente As Global.System.Data.DataColumn
        
        Private columnAgenciaCodigo As Global.System.Data.DataColumn
        
        Private columnDataDocumento As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnEspecieDocumento As Global.System.Data.DataColumn
        
        Private columnAceite As Global.System.Data.DataColumn
        
        Private columnDataProcessamento As Global.System.Data.DataColumn
        
        Private columnNossoNumero As Global.System.Data.DataColumn
        
        Private columnUsoBanco As Global.System.Data.DataColumn
        
        Private columnCarteira As Global.System.Data.DataColumn
        
        Private columnEspecie As Global.System.Data.DataColumn
        
        Private columnQuantidade As Global.System.Data.DataColumn
        
        Private columnValor As Global.System.Data.DataColumn
        
        Private columnValorDocumento As Global.System.Data.DataColumn
        
        Private columnDesconto As Global.System.Data.DataColumn
        
        Private columnAbatimento As Global.System.Data.DataColumn
        
        Private columnJurosMulta As Global.System.Data.DataColumn
        
        Private columnvalorCobrado As Global.System.Data.DataColumn
        
        Private columnpagador As Global.System.Data.DataColumn
        
        Private columnsacadorAvalista As Global.System.Data.DataColumn
        
        Private columncpfCnpjPagador As Global.System.Data.DataColumn
        
        Private columncodigoBaixa As Global.System.Data.DataColumn
        
        Private columncodigoBarras As Global.System.Data.DataColumn
        
        Private columnoutrosAcrescimos As Global.System.Data.DataColumn
        
        Private columncpfCnpjBeneficiario As Global.System.Data.DataColumn
        
        Private columnenderecoBenefAvalista As Global.System.Data.DataColumn
        
        Private columninstrucao1 As Global.System.Data.DataColumn
        
        Private columnInstrucao2e3 As Global.System.Data.DataColumn
        
        Private columnInstrucao4e5 As Global.System.Data.DataColumn
        
        Private columnInstrucao6e7 As Global.System.Data.DataColumn
        
        Private columnInstrucao8e9 As Global.System.Data.DataColumn
        
        Private columnInfoBanco1 As Global.System.Data.DataColumn
        
        Private columnQrCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_FinBoletoBancario"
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
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoBancoDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBancoDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LinhaDigitavelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinhaDigitavel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCedente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgenciaCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenciaCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
        
    End Class
    
End Class
