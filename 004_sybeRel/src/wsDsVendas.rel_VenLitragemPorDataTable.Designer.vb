Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_VenLitragemPorDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenLitragemPorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFINOMREPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFINOMREP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property R_CFILITCOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnR_CFILITCOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDCLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDCLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LTRUNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLTRUNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_VenLitragemPorRow
            Get
                Return CType(Me.Rows(index),rel_VenLitragemPorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenLitragemPorRowChanging As rel_VenLitragemPorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenLitragemPorRowChanged As rel_VenLitragemPorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenLitragemPorRowDeleting As rel_VenLitragemPorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rel_VenLitragemPorRowDeleted As rel_VenLitragemPorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addrel_VenLitragemPorRow(ByVal row As rel_VenLitragemPorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addrel_VenLitragemPorRow(ByVal R_CFICLIPED As String, ByVal R_CFIFANCLI As String, ByVal R_CFIESTCLI As String, ByVal R_CFICIDCLI As String, ByVal R_CFIPROITE As String, ByVal R_CFIDESLIS As String, ByVal R_CFIEMBLIS As String, ByVal R_CFIGRPLIS As String, ByVal R_CFIDESGRP As String, ByVal R_CFICODMAQ As String, ByVal R_CFISOFMAQ As String, ByVal R_CFIREGCLI As String, ByVal R_CFIDESREG As String, ByVal R_CFIREPPED As String, ByVal R_CFINOMREP As String, ByVal R_CFILITCOV As String, ByVal QTDCLI As String, ByVal QTDVEN As String, ByVal LTRUNI As String, ByVal VALOR As String) As rel_VenLitragemPorRow
            Dim rowrel_VenLitragemPorRow As rel_VenLitragemPorRow = CType(Me.NewRow,rel_VenLitragemPorRow)
            Dim columnValuesArray() As Object = New Object() {R_CFICLIPED, R_CFIFANCLI, R_CFIESTCLI, R_CFICIDCLI, R_CFIPROITE, R_CFIDESLIS, R_CFIEMBLIS, R_CFIGRPLIS, R_CFIDESGRP, R_CFICODMAQ, R_CFISOFMAQ, R_CFIREGCLI, R_CFIDESREG, R_CFIREPPED, R_CFINOMREP, R_CFILITCOV, QTDCLI, QTDVEN, LTRUNI, VALOR}
            rowrel_VenLitragemPorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_VenLitragemPorRow)
            Return rowrel_VenLitragemPorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_VenLitragemPorDataTable = CType(MyBase.Clone,rel_VenLitragemPorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_VenLitragemPorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnR_CFICLIPED = MyBase.Columns("R_CFICLIPED")
            Me.columnR_CFIFANCLI = MyBase.Columns("R_CFIFANCLI")
            Me.columnR_CFIESTCLI = MyBase.Columns("R_CFIESTCLI")
            Me.columnR_CFICIDCLI = MyBase.Columns("R_CFICIDCLI")
            Me.columnR_CFIPROITE = MyBase.Columns("R_CFIPROITE")
            Me.columnR_CFIDESLIS = MyBase.Columns("R_CFIDESLIS")
            Me.columnR_CFIEMBLIS = MyBase.Columns("R_CFIEMBLIS")
            Me.columnR_CFIGRPLIS = MyBase.Columns("R_CFIGRPLIS")
            Me.columnR_CFIDESGRP = MyBase.Columns("R_CFIDESGRP")
            Me.columnR_CFICODMAQ = MyBase.Columns("R_CFICODMAQ")
            Me.columnR_CFISOFMAQ = MyBase.Columns("R_CFISOFMAQ")
            Me.columnR_CFIREGCLI = MyBase.Columns("R_CFIREGCLI")
            Me.columnR_CFIDESREG = MyBase.Columns("R_CFIDESREG")
            Me.columnR_CFIREPPED = MyBase.Columns("R_CFIREPPED")
            Me.columnR_CFINOMREP = MyBase.Columns("R_CFINOMREP")
            Me.columnR_CFILITCOV = MyBase.Columns("R_CFILITCOV")
            Me.columnQTDCLI = MyBase.Columns("QTDCLI")
            Me.columnQTDVEN = MyBase.Columns("QTDVEN")
            Me.columnLTRUNI = MyBase.Columns("LTRUNI")
            Me.columnVALOR = MyBase.Columns("VALOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnR_CFICLIPED = New Global.System.Data.DataColumn("R_CFICLIPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFICLIPED)
            Me.columnR_CFIFANCLI = New Global.System.Data.DataColumn("R_CFIFANCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIFANCLI)
            Me.columnR_CFIESTCLI = New Global.System.Data.DataColumn("R_CFIESTCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIESTCLI)
            Me.columnR_CFICIDCLI = New Global.System.Data.DataColumn("R_CFICIDCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFICIDCLI)
            Me.columnR_CFIPROITE = New Global.System.Data.DataColumn("R_CFIPROITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIPROITE)
            Me.columnR_CFIDESLIS = New Global.System.Data.DataColumn("R_CFIDESLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIDESLIS)
            Me.columnR_CFIEMBLIS = New Global.System.Data.DataColumn("R_CFIEMBLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIEMBLIS)
            Me.columnR_CFIGRPLIS = New Global.System.Data.DataColumn("R_CFIGRPLIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIGRPLIS)
            Me.columnR_CFIDESGRP = New Global.System.Data.DataColumn("R_CFIDESGRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIDESGRP)
            Me.columnR_CFICODMAQ = New Global.System.Data.DataColumn("R_CFICODMAQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFICODMAQ)
            Me.columnR_CFISOFMAQ = New Global.System.Data.DataColumn("R_CFISOFMAQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFISOFMAQ)
            Me.columnR_CFIREGCLI = New Global.System.Data.DataColumn("R_CFIREGCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIREGCLI)
            Me.columnR_CFIDESREG = New Global.System.Data.DataColumn("R_CFIDESREG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIDESREG)
            Me.columnR_CFIREPPED = New Global.System.Data.DataColumn("R_CFIREPPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFIREPPED)
            Me.columnR_CFINOMREP = New Global.System.Data.DataColumn("R_CFINOMREP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFINOMREP)
            Me.columnR_CFILITCOV = New Global.System.Data.DataColumn("R_CFILITCOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_CFILITCOV)
            Me.columnQTDCLI = New Global.System.Data.DataColumn("QTDCLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDCLI)
            Me.columnQTDVEN = New Global.System.Data.DataColumn("QTDVEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTDVEN)
            Me.columnLTRUNI = New Global.System.Data.DataColumn("LTRUNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLTRUNI)
            Me.columnVALOR = New Global.System.Data.DataColumn("VALOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newrel_VenLitragemPorRow() As rel_VenLitragemPorRow
            Return CType(Me.NewRow,rel_VenLitragemPorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rel_VenLitragemPorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rel_VenLitragemPorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rel_VenLitragemPorRowChangedEvent) Is Nothing) Then
                RaiseEvent rel_VenLitragemPorRowChanged(Me, New rel_VenLitragemPorRowChangeEvent(CType(e.Row,rel_VenLitragemPorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rel_VenLitragemPorRowChangingEvent) Is Nothing) Then
                RaiseEvent rel_VenLitragemPorRowChanging(Me, New rel_VenLitragemPorRowChangeEvent(CType(e.Row,rel_VenLitragemPorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rel_VenLitragemPorRowDeletedEvent) Is Nothing) Then
                RaiseEvent rel_VenLitragemPorRowDeleted(Me, New rel_VenLitragemPorRowChangeEvent(CType(e.Row,rel_VenLitragemPorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rel_VenLitragemPorRowDeletingEvent) Is Nothing) Then
                RaiseEvent rel_VenLitragemPorRowDeleting(Me, New rel_VenLitragemPorRowChangeEvent(CType(e.Row,rel_VenLitragemPorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removerel_VenLitragemPorRow(ByVal row As rel_VenLitragemPorRow)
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
            attribute2.FixedValue = "rel_VenLitragemPorDataTable"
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
    Partial Public Class rel_VenAnaliseVendasReposicaoEstoqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_VenAnaliseVendasReposicaoEstoqueRow)
        
        Private columnCFICODLIS As Global.System.Data.DataColumn
        
        Private columnCFIDESLIS As Global.System.Data.DataColumn
        
        Private columnQTDVENLJ1 As Global.System.Data.DataColumn
        
        Private columnQTDVENLJ2 As Global.System.Data.DataColumn
        
        Private columnQTDVENLJ3 As Global.System.Data.DataColumn
        
        Private columnQTDVENLJ4 As Global.System.Data.DataColumn
        
        Private columnTOTAL_VENDIDO As Global.System.Data.DataColumn
        
        Private columnQTDESTLJ1 As Global.System.Data.DataColumn
        
        Private columnQTDESTLJ2 As Global.System.Data.DataColumn
        
        Private columnQTDESTLJ3 As Global.System.Data.DataColumn
        
        Private columnQTDESTLJ4 As Global.System.Data.DataColumn
        
        Private columnTOTAL_ESTOQUE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rel_VenAnaliseVendasReposicaoEstoque"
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
        Public ReadOnly Property CFICODLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFICODLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFIDESLISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFIDESLIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENLJ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVENLJ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTDVENLJ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTDVENLJ2
            End Get
        End Property
        
    End Class
    
End Class
