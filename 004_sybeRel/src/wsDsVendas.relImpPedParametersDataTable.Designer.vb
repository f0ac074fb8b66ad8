Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedParametersDataTable
        Inherits Global.System.Data.TypedTableBase(Of relImpPedParametersRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedParametersRowChanging As relImpPedParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedParametersRowChanged As relImpPedParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedParametersRowDeleting As relImpPedParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event relImpPedParametersRowDeleted As relImpPedParametersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpRecebimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpRecebimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpCnpjInscricaoEstadualLojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCnpjInscricaoEstadualLoja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpCnpjInscricaoEstadualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCnpjInscricaoEstadual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpVencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpVencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lClicsPantanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlClicsPantanal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IVRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lVeiculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlVeiculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IVPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lConsumidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlConsumidor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpCliCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCliCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESTDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESTDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSMDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSMDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PagueMaxFpgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagueMaxFpg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpNCMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpNCM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpICMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpICMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lImpCSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlImpCST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As relImpPedParametersRow
            Get
                Return CType(Me.Rows(index),relImpPedParametersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrelImpPedParametersRow(ByVal row As relImpPedParametersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrelImpPedParametersRow(ByVal TipoImpressao As String, ByVal DCP As Integer, ByVal lImpAssinatura As String, ByVal impAssinatura As String, ByVal IDS As String, ByVal IDG As String, ByVal CEE As String, ByVal lImpEndereco As Boolean, ByVal lImpTelefone As Boolean, ByVal lImpFax As Boolean, ByVal lImpRecebimento As String, ByVal ImpCnpjInscricaoEstadualLoja As Boolean, ByVal ImpCnpjInscricaoEstadual As Boolean, ByVal lImpVencimento As Boolean, ByVal lClicsPantanal As Boolean, ByVal IVR As String, ByVal lVeiculo As Boolean, ByVal ITO As String, ByVal IVP As String, ByVal lConsumidor As Boolean, ByVal ImpCliCS As String, ByVal DESTDO As String, ByVal OBSMDO As String, ByVal STAPED As String, ByVal NCL As String, ByVal PagueMaxFpg As String, ByVal lImpNCM As String, ByVal lImpICMS As String, ByVal lImpCST As String, ByVal IDI As Boolean, ByVal IMU As Boolean) As relImpPedParametersRow
            Dim rowrelImpPedParametersRow As relImpPedParametersRow = CType(Me.NewRow,relImpPedParametersRow)
            Dim columnValuesArray() As Object = New Object() {TipoImpressao, DCP, lImpAssinatura, impAssinatura, IDS, IDG, CEE, lImpEndereco, lImpTelefone, lImpFax, lImpRecebimento, ImpCnpjInscricaoEstadualLoja, ImpCnpjInscricaoEstadual, lImpVencimento, lClicsPantanal, IVR, lVeiculo, ITO, IVP, lConsumidor, ImpCliCS, DESTDO, OBSMDO, STAPED, NCL, PagueMaxFpg, lImpNCM, lImpICMS, lImpCST, IDI, IMU}
            rowrelImpPedParametersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrelImpPedParametersRow)
            Return rowrelImpPedParametersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As relImpPedParametersDataTable = CType(MyBase.Clone,relImpPedParametersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New relImpPedParametersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipoImpressao = MyBase.Columns("TipoImpressao")
            Me.columnDCP = MyBase.Columns("DCP")
            Me.columnlImpAssinatura = MyBase.Columns("lImpAssinatura")
            Me.columnimpAssinatura = MyBase.Columns("impAssinatura")
            Me.columnIDS = MyBase.Columns("IDS")
            Me.columnIDG = MyBase.Columns("IDG")
            Me.columnCEE = MyBase.Columns("CEE")
            Me.columnlImpEndereco = MyBase.Columns("lImpEndereco")
            Me.columnlImpTelefone = MyBase.Columns("lImpTelefone")
            Me.columnlImpFax = MyBase.Columns("lImpFax")
            Me.columnlImpRecebimento = MyBase.Columns("lImpRecebimento")
            Me.columnImpCnpjInscricaoEstadualLoja = MyBase.Columns("ImpCnpjInscricaoEstadualLoja")
            Me.columnImpCnpjInscricaoEstadual = MyBase.Columns("ImpCnpjInscricaoEstadual")
            Me.columnlImpVencimento = MyBase.Columns("lImpVencimento")
            Me.columnlClicsPantanal = MyBase.Columns("lClicsPantanal")
            Me.columnIVR = MyBase.Columns("IVR")
            Me.columnlVeiculo = MyBase.Columns("lVeiculo")
            Me.columnITO = MyBase.Columns("ITO")
            Me.columnIVP = MyBase.Columns("IVP")
            Me.columnlConsumidor = MyBase.Columns("lConsumidor")
            Me.columnImpCliCS = MyBase.Columns("ImpCliCS")
            Me.columnDESTDO = MyBase.Columns("DESTDO")
            Me.columnOBSMDO = MyBase.Columns("OBSMDO")
            Me.columnSTAPED = MyBase.Columns("STAPED")
            Me.columnNCL = MyBase.Columns("NCL")
            Me.columnPagueMaxFpg = MyBase.Columns("PagueMaxFpg")
            Me.columnlImpNCM = MyBase.Columns("lImpNCM")
            Me.columnlImpICMS = MyBase.Columns("lImpICMS")
            Me.columnlImpCST = MyBase.Columns("lImpCST")
            Me.columnIDI = MyBase.Columns("IDI")
            Me.columnIMU = MyBase.Columns("IMU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipoImpressao = New Global.System.Data.DataColumn("TipoImpressao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImpressao)
            Me.columnDCP = New Global.System.Data.DataColumn("DCP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCP)
            Me.columnlImpAssinatura = New Global.System.Data.DataColumn("lImpAssinatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpAssinatura)
            Me.columnimpAssinatura = New Global.System.Data.DataColumn("impAssinatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpAssinatura)
            Me.columnIDS = New Global.System.Data.DataColumn("IDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDS)
            Me.columnIDG = New Global.System.Data.DataColumn("IDG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDG)
            Me.columnCEE = New Global.System.Data.DataColumn("CEE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE)
            Me.columnlImpEndereco = New Global.System.Data.DataColumn("lImpEndereco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpEndereco)
            Me.columnlImpTelefone = New Global.System.Data.DataColumn("lImpTelefone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpTelefone)
            Me.columnlImpFax = New Global.System.Data.DataColumn("lImpFax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpFax)
            Me.columnlImpRecebimento = New Global.System.Data.DataColumn("lImpRecebimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpRecebimento)
            Me.columnImpCnpjInscricaoEstadualLoja = New Global.System.Data.DataColumn("ImpCnpjInscricaoEstadualLoja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCnpjInscricaoEstadualLoja)
            Me.columnImpCnpjInscricaoEstadual = New Global.System.Data.DataColumn("ImpCnpjInscricaoEstadual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCnpjInscricaoEstadual)
            Me.columnlImpVencimento = New Global.System.Data.DataColumn("lImpVencimento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpVencimento)
            Me.columnlClicsPantanal = New Global.System.Data.DataColumn("lClicsPantanal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlClicsPantanal)
            Me.columnIVR = New Global.System.Data.DataColumn("IVR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVR)
            Me.columnlVeiculo = New Global.System.Data.DataColumn("lVeiculo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlVeiculo)
            Me.columnITO = New Global.System.Data.DataColumn("ITO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITO)
            Me.columnIVP = New Global.System.Data.DataColumn("IVP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVP)
            Me.columnlConsumidor = New Global.System.Data.DataColumn("lConsumidor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlConsumidor)
            Me.columnImpCliCS = New Global.System.Data.DataColumn("ImpCliCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCliCS)
            Me.columnDESTDO = New Global.System.Data.DataColumn("DESTDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESTDO)
            Me.columnOBSMDO = New Global.System.Data.DataColumn("OBSMDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSMDO)
            Me.columnSTAPED = New Global.System.Data.DataColumn("STAPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAPED)
            Me.columnNCL = New Global.System.Data.DataColumn("NCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCL)
            Me.columnPagueMaxFpg = New Global.System.Data.DataColumn("PagueMaxFpg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagueMaxFpg)
            Me.columnlImpNCM = New Global.System.Data.DataColumn("lImpNCM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpNCM)
            Me.columnlImpICMS = New Global.System.Data.DataColumn("lImpICMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpICMS)
            Me.columnlImpCST = New Global.System.Data.DataColumn("lImpCST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlImpCST)
            Me.columnIDI = New Global.System.Data.DataColumn("IDI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDI)
            Me.columnIMU = New Global.System.Data.DataColumn("IMU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMU)
            Me.columnlConsumidor.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrelImpPedParametersRow() As relImpPedParametersRow
            Return CType(Me.NewRow,relImpPedParametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New relImpPedParametersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(relImpPedParametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.relImpPedParametersRowChangedEvent) Is Nothing) Then
                RaiseEvent relImpPedParametersRowChanged(Me, New relImpPedParametersRowChangeEvent(CType(e.Row,relImpPedParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.relImpPedParametersRowChangingEvent) Is Nothing) Then
                RaiseEvent relImpPedParametersRowChanging(Me, New relImpPedParametersRowChangeEvent(CType(e.Row,relImpPedParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.relImpPedParametersRowDeletedEvent) Is Nothing) Then
                RaiseEvent relImpPedParametersRowDeleted(Me, New relImpPedParametersRowChangeEvent(CType(e.Row,relImpPedParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.relImpPedParametersRowDeletingEvent) Is Nothing) Then
                RaiseEvent relImpPedParametersRowDeleting(Me, New relImpPedParametersRowChangeEvent(CType(e.Row,relImpPedParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverelImpPedParametersRow(ByVal row As relImpPedParametersRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
