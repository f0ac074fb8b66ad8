Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ImpressaoNegativoComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ImpressaoNegativoComprasRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_ImpressaoNegativoComprasRowDeleted As rel_ImpressaoNegativoComprasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_ImpressaoNegativoComprasRow(ByVal row As rel_ImpressaoNegativoComprasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_ImpressaoNegativoComprasRow( _
                    ByVal V_EMISSAO As Date,  _
                    ByVal V_DESCONTOS As Decimal,  _
                    ByVal V_ICMS_SUBS As Decimal,  _
                    ByVal V_IPI As Decimal,  _
                    ByVal V_DESPESAS As Decimal,  _
                    ByVal V_SEGURO As Decimal,  _
                    ByVal V_FRETE As Decimal,  _
                    ByVal V_CFIITPCTR As String,  _
                    ByVal V_CFITPFFCO As String,  _
                    ByVal V_CFISTAIFC As String,  _
                    ByVal V_SALDO_NEGATIVO As Decimal,  _
                    ByVal V_SALDO_POSITIVO As Decimal,  _
                    ByVal V_CFIIPIIFC As Decimal,  _
                    ByVal V_TOTIPI As Decimal,  _
                    ByVal V_CFIPRCIFC As Decimal,  _
                    ByVal V_CFIQTDIFC As Decimal,  _
                    ByVal V_CFITRIIFC As String,  _
                    ByVal V_CFIEMBIFC As String,  _
                    ByVal V_CFIDESIFC As String,  _
                    ByVal V_CFIPROIFC As String,  _
                    ByVal V_CFIDATIFC As Date,  _
                    ByVal V_CFIPEDIFC As Decimal,  _
                    ByVal V_CFIDATFCO As Date,  _
                    ByVal V_CFINCLFCO As String,  _
                    ByVal V_CFICLIFCO As String,  _
                    ByVal V_CFICODFCO As Decimal,  _
                    ByVal V_TOTITEM As Decimal,  _
                    ByVal V_SUBTOTITEM As Decimal,  _
                    ByVal V_TOTALGERAL As Decimal,  _
                    ByVal V_CFINLJFCO As Decimal,  _
                    ByVal V_ORIGEM As Integer,  _
                    ByVal V_CFIHORFCO As String,  _
                    ByVal V_CFICODREP As String,  _
                    ByVal V_CFINOMREP As String,  _
                    ByVal V_CFIHORIFC As String) As rel_ImpressaoNegativoComprasRow
            Dim rowrel_ImpressaoNegativoComprasRow As rel_ImpressaoNegativoComprasRow = CType(Me.NewRow,rel_ImpressaoNegativoComprasRow)
            Dim columnValuesArray() As Object = New Object() {V_EMISSAO, V_DESCONTOS, V_ICMS_SUBS, V_IPI, V_DESPESAS, V_SEGURO, V_FRETE, V_CFIITPCTR, V_CFITPFFCO, V_CFISTAIFC, V_SALDO_NEGATIVO, V_SALDO_POSITIVO, V_CFIIPIIFC, V_TOTIPI, V_CFIPRCIFC, V_CFIQTDIFC, V_CFITRIIFC, V_CFIEMBIFC, V_CFIDESIFC, V_CFIPROIFC, V_CFIDATIFC, V_CFIPEDIFC, V_CFIDATFCO, V_CFINCLFCO, V_CFICLIFCO, V_CFICODFCO, V_TOTITEM, V_SUBTOTITEM, V_TOTALGERAL, V_CFINLJFCO, V_ORIGEM, V_CFIHORFCO, V_CFICODREP, V_CFINOMREP, V_CFIHORIFC}
            rowrel_ImpressaoNegativoComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ImpressaoNegativoComprasRow)
            Return rowrel_ImpressaoNegativoComprasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ImpressaoNegativoComprasDataTable = CType(MyBase.Clone,rel_ImpressaoNegativoComprasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ImpressaoNegativoComprasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnV_EMISSAO = MyBase.Columns("V_EMISSAO")
            Me.columnV_DESCONTOS = MyBase.Columns("V_DESCONTOS")
            Me.columnV_ICMS_SUBS = MyBase.Columns("V_ICMS_SUBS")
            Me.columnV_IPI = MyBase.Columns("V_IPI")
            Me.columnV_DESPESAS = MyBase.Columns("V_DESPESAS")
            Me.columnV_SEGURO = MyBase.Columns("V_SEGURO")
            Me.columnV_FRETE = MyBase.Columns("V_FRETE")
            Me.columnV_CFIITPCTR = MyBase.Columns("V_CFIITPCTR")
            Me.columnV_CFITPFFCO = MyBase.Columns("V_CFITPFFCO")
            Me.columnV_CFISTAIFC = MyBase.Columns("V_CFISTAIFC")
            Me.columnV_SALDO_NEGATIVO = MyBase.Columns("V_SALDO_NEGATIVO")
            Me.columnV_SALDO_POSITIVO = MyBase.Columns("V_SALDO_POSITIVO")
            Me.columnV_CFIIPIIFC = MyBase.Columns("V_CFIIPIIFC")
            Me.columnV_TOTIPI = MyBase.Columns("V_TOTIPI")
            Me.columnV_CFIPRCIFC = MyBase.Columns("V_CFIPRCIFC")
            Me.columnV_CFIQTDIFC = MyBase.Columns("V_CFIQTDIFC")
            Me.columnV_CFITRIIFC = MyBase.Columns("V_CFITRIIFC")
            Me.columnV_CFIEMBIFC = MyBase.Columns("V_CFIEMBIFC")
            Me.columnV_CFIDESIFC = MyBase.Columns("V_CFIDESIFC")
            Me.columnV_CFIPROIFC = MyBase.Columns("V_CFIPROIFC")
            Me.columnV_CFIDATIFC = MyBase.Columns("V_CFIDATIFC")
            Me.columnV_CFIPEDIFC = MyBase.Columns("V_CFIPEDIFC")
            Me.columnV_CFIDATFCO = MyBase.Columns("V_CFIDATFCO")
            Me.columnV_CFINCLFCO = MyBase.Columns("V_CFINCLFCO")
            Me.columnV_CFICLIFCO = MyBase.Columns("V_CFICLIFCO")
            Me.columnV_CFICODFCO = MyBase.Columns("V_CFICODFCO")
            Me.columnV_TOTITEM = MyBase.Columns("V_TOTITEM")
            Me.columnV_SUBTOTITEM = MyBase.Columns("V_SUBTOTITEM")
            Me.columnV_TOTALGERAL = MyBase.Columns("V_TOTALGERAL")
            Me.columnV_CFINLJFCO = MyBase.Columns("V_CFINLJFCO")
            Me.columnV_ORIGEM = MyBase.Columns("V_ORIGEM")
            Me.columnV_CFIHORFCO = MyBase.Columns("V_CFIHORFCO")
            Me.columnV_CFICODREP = MyBase.Columns("V_CFICODREP")
            Me.columnV_CFINOMREP = MyBase.Columns("V_CFINOMREP")
            Me.columnV_CFIHORIFC = MyBase.Columns("V_CFIHORIFC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnV_EMISSAO = New Global.System.Data.DataColumn("V_EMISSAO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_EMISSAO)
            Me.columnV_DESCONTOS = New Global.System.Data.DataColumn("V_DESCONTOS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DESCONTOS)
            Me.columnV_ICMS_SUBS = New Global.System.Data.DataColumn("V_ICMS_SUBS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ICMS_SUBS)
            Me.columnV_IPI = New Global.System.Data.DataColumn("V_IPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_IPI)
            Me.columnV_DESPESAS = New Global.System.Data.DataColumn("V_DESPESAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_DESPESAS)
            Me.columnV_SEGURO = New Global.System.Data.DataColumn("V_SEGURO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_SEGURO)
            Me.columnV_FRETE = New Global.System.Data.DataColumn("V_FRETE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_FRETE)
            Me.columnV_CFIITPCTR = New Global.System.Data.DataColumn("V_CFIITPCTR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIITPCTR)
            Me.columnV_CFITPFFCO = New Global.System.Data.DataColumn("V_CFITPFFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFITPFFCO)
            Me.columnV_CFISTAIFC = New Global.System.Data.DataColumn("V_CFISTAIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFISTAIFC)
            Me.columnV_SALDO_NEGATIVO = New Global.System.Data.DataColumn("V_SALDO_NEGATIVO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_SALDO_NEGATIVO)
            Me.columnV_SALDO_POSITIVO = New Global.System.Data.DataColumn("V_SALDO_POSITIVO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_SALDO_POSITIVO)
            Me.columnV_CFIIPIIFC = New Global.System.Data.DataColumn("V_CFIIPIIFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIIPIIFC)
            Me.columnV_TOTIPI = New Global.System.Data.DataColumn("V_TOTIPI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_TOTIPI)
            Me.columnV_CFIPRCIFC = New Global.System.Data.DataColumn("V_CFIPRCIFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPRCIFC)
            Me.columnV_CFIQTDIFC = New Global.System.Data.DataColumn("V_CFIQTDIFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIQTDIFC)
            Me.columnV_CFITRIIFC = New Global.System.Data.DataColumn("V_CFITRIIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFITRIIFC)
            Me.columnV_CFIEMBIFC = New Global.System.Data.DataColumn("V_CFIEMBIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIEMBIFC)
            Me.columnV_CFIDESIFC = New Global.System.Data.DataColumn("V_CFIDESIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIDESIFC)
            Me.columnV_CFIPROIFC = New Global.System.Data.DataColumn("V_CFIPROIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPROIFC)
            Me.columnV_CFIDATIFC = New Global.System.Data.DataColumn("V_CFIDATIFC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIDATIFC)
            Me.columnV_CFIPEDIFC = New Global.System.Data.DataColumn("V_CFIPEDIFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIPEDIFC)
            Me.columnV_CFIDATFCO = New Global.System.Data.DataColumn("V_CFIDATFCO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIDATFCO)
            Me.columnV_CFINCLFCO = New Global.System.Data.DataColumn("V_CFINCLFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFINCLFCO)
            Me.columnV_CFICLIFCO = New Global.System.Data.DataColumn("V_CFICLIFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFICLIFCO)
            Me.columnV_CFICODFCO = New Global.System.Data.DataColumn("V_CFICODFCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFICODFCO)
            Me.columnV_TOTITEM = New Global.System.Data.DataColumn("V_TOTITEM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_TOTITEM)
            Me.columnV_SUBTOTITEM = New Global.System.Data.DataColumn("V_SUBTOTITEM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_SUBTOTITEM)
            Me.columnV_TOTALGERAL = New Global.System.Data.DataColumn("V_TOTALGERAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_TOTALGERAL)
            Me.columnV_CFINLJFCO = New Global.System.Data.DataColumn("V_CFINLJFCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFINLJFCO)
            Me.columnV_ORIGEM = New Global.System.Data.DataColumn("V_ORIGEM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_ORIGEM)
            Me.columnV_CFIHORFCO = New Global.System.Data.DataColumn("V_CFIHORFCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIHORFCO)
            Me.columnV_CFICODREP = New Global.System.Data.DataColumn("V_CFICODREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFICODREP)
            Me.columnV_CFINOMREP = New Global.System.Data.DataColumn("V_CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFINOMREP)
            Me.columnV_CFIHORIFC = New Global.System.Data.DataColumn("V_CFIHORIFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnV_CFIHORIFC)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_ImpressaoNegativoComprasRow() As rel_ImpressaoNegativoComprasRow
            Return CType(Me.NewRow,rel_ImpressaoNegativoComprasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_ImpressaoNegativoComprasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_ImpressaoNegativoComprasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent rel_ImpressaoNegativoComprasRowChanged(Me, New rel_ImpressaoNegativoComprasRowChangeEvent(CType(e.Row,rel_ImpressaoNegativoComprasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent rel_ImpressaoNegativoComprasRowChanging(Me, New rel_ImpressaoNegativoComprasRowChangeEvent(CType(e.Row,rel_ImpressaoNegativoComprasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent rel_ImpressaoNegativoComprasRowDeleted(Me, New rel_ImpressaoNegativoComprasRowChangeEvent(CType(e.Row,rel_ImpressaoNegativoComprasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent rel_ImpressaoNegativoComprasRowDeleting(Me, New rel_ImpressaoNegativoComprasRowChangeEvent(CType(e.Row,rel_ImpressaoNegativoComprasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_ImpressaoNegativoComprasRow(ByVal row As rel_ImpressaoNegativoComprasRow)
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
            attribute2.FixedValue = "rel_ImpressaoNegativoComprasDataTable"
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
    Partial Public Class relImpPedCabecarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedCabecarioRow)
        
        Private columnlTitulo As Global.System.Data.DataColumn
        
        Private columnlStatus As Global.System.Data.DataColumn
        
        Private columnlReserva As Global.System.Data.DataColumn
        
        Private columnlData As Global.System.Data.DataColumn
        
        Private columnlHora As Global.System.Data.DataColumn
        
        Private columnlContato As Global.System.Data.DataColumn
        
        Private columnlEmail As Global.System.Data.DataColumn
        
        Private columnlEntrega As Global.System.Data.DataColumn
        
        Private columnlValidade As Global.System.Data.DataColumn
        
        Private columnlObs1 As Global.System.Data.DataColumn
        
        Private columnCodigoBarrasPedido As Global.System.Data.DataColumn
        
        Private columncTituloRelacao As Global.System.Data.DataColumn
        
        Private columncLinkPagueMax As Global.System.Data.DataColumn
        
        Private columnlObs2 As Global.System.Data.DataColumn
        
        Private columncNomeRetira As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "relImpPedCabecario"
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
        Public ReadOnly Property lTituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlTitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lReservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlReserva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlHora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lContatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlContato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlEntrega
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lValidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlValidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lObs1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlObs1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodigoBarrasPedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarrasPedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cTituloRelacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncTituloRelacao
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedCabecarioRowChanging As relImpPedCabecarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedCabecarioRowChanged As relImpPedCabecarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedCabecarioRowDeleting As relImpPedCabecarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedCabecarioRowDeleted As relImpPedCabecarioRowChangeEventHandler
        
    End Class
    
End Class
