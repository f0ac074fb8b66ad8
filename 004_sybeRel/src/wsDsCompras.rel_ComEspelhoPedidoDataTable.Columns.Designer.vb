Option Strict Off
Option Explicit On

Partial Public Class wsDsCompras
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_ComEspelhoPedidoDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_ComEspelhoPedidoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_CODIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_CODIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ITC_VALORIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITC_VALORIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_VALORPRODUTOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_VALORPRODUTOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_VALORIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_VALORIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_VALORSUBSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_VALORSUBST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_VALORDESCONTOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_VALORDESCONTOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_TOTALPEDIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_TOTALPEDIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_TOTALPESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_TOTALPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_TOTALLITROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_TOTALLITROS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_PAGAMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_PAGAMENTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_PAGAMENTOOBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_PAGAMENTOOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_IMPRESSAOPADRAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_IMPRESSAOPADRAO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_ENTREGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_ENTREGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_ENTREGALOCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_ENTREGALOCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_OBSPEDIDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_OBSPEDIDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_CORDIALMENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_CORDIALMENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_COMPRADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_COMPRADOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_ENDERECO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_ENDERECO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_FONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_FONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOJ_HOMEPAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOJ_HOMEPAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_BAIRROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_BAIRRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_UFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_UF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_CEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_CEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_FONE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_FONE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_IEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_IE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_FORMAT_CONTATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_FORMAT_CONTATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOR_FORMAT_CNPJIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOR_FORMAT_CNPJIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_FRETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_FRETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_SEGUROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_SEGURO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COM_OUTROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOM_OUTROS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_ComEspelhoPedidoRow
            Get
                Return CType(Me.Rows(index),rel_ComEspelhoPedidoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_ComEspelhoPedidoRow(ByVal row As rel_ComEspelhoPedidoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_ComEspelhoPedidoRow( _
                    ByVal LOJ_RAZAO As String,  _
                    ByVal LOJ_EMISSAO As Date,  _
                    ByVal LOJ_ENDERECO_COMPLETO As String,  _
                    ByVal LOJ_ENDERECO As String,  _
                    ByVal LOJ_CNPJ As String,  _
                    ByVal LOJ_PEDIDO As String,  _
                    ByVal LOJ_LOJA As String,  _
                    ByVal LOJ_IE As String,  _
                    ByVal LOJ_DADOS_COMPLETO As String,  _
                    ByVal FOR_NOME As String,  _
                    ByVal FOR_CNPJ As String,  _
                    ByVal FOR_ENDERECO_COMPLETO As String,  _
                    ByVal FOR_ENDERECO As String,  _
                    ByVal FOR_CIDADE As String,  _
                    ByVal FOR_FONE As String,  _
                    ByVal COM_VENDEDOR As String,  _
                    ByVal ITC_DISCRIMINACAO As String,  _
                    ByVal ITC_EMBALAGEM As String,  _
                    ByVal ITC_QUANTIDADE As Decimal,  _
                    ByVal ITC_PRECOUNITARIO As Decimal,  _
                    ByVal ITC_PRECOCUSTO As Decimal,  _
                    ByVal ITC_DESCONTO1 As Decimal,  _
                    ByVal ITC_DESCONTO2 As Decimal,  _
                    ByVal ITC_DESCONTO3 As Decimal,  _
                    ByVal ITC_VALORTOTAL As Decimal,  _
                    ByVal ITC_ICMS As Decimal,  _
                    ByVal ITC_IPI As Decimal,  _
                    ByVal ITC_CODIGO As String,  _
                    ByVal ITC_VALORIPI As Decimal,  _
                    ByVal COM_VALORPRODUTOS As Decimal,  _
                    ByVal COM_VALORIPI As Decimal,  _
                    ByVal COM_VALORSUBST As Decimal,  _
                    ByVal COM_VALORDESCONTOS As Decimal,  _
                    ByVal COM_TOTALPEDIDO As Decimal,  _
                    ByVal COM_TOTALPESO As Decimal,  _
                    ByVal COM_TOTALLITROS As Decimal,  _
                    ByVal COM_PAGAMENTO As String,  _
                    ByVal COM_PAGAMENTOOBS As String,  _
                    ByVal COM_IMPRESSAOPADRAO As String,  _
                    ByVal COM_ENTREGA As String,  _
                    ByVal COM_ENTREGALOCAL As String,  _
                    ByVal COM_OBSPEDIDO As String,  _
                    ByVal COM_CORDIALMENTE As String,  _
                    ByVal COM_COMPRADOR As String,  _
                    ByVal LOJ_ENDERECO2 As String,  _
                    ByVal LOJ_FONE As String,  _
                    ByVal LOJ_HOMEPAGE As String,  _
                    ByVal FOR_BAIRRO As String,  _
                    ByVal FOR_UF As String,  _
                    ByVal FOR_CEP As String,  _
                    ByVal FOR_FONE2 As String,  _
                    ByVal FOR_FAX As String,  _
                    ByVal FOR_EMAIL As String,  _
                    ByVal FOR_IE As String,  _
                    ByVal FOR_FORMAT_CONTATO As String,  _
                    ByVal FOR_FORMAT_CNPJIE As String,  _
                    ByVal COM_FRETE As Decimal,  _
                    ByVal COM_SEGURO As Decimal,  _
                    ByVal COM_OUTROS As Decimal) As rel_ComEspelhoPedidoRow
            Dim rowrel_ComEspelhoPedidoRow As rel_ComEspelhoPedidoRow = CType(Me.NewRow,rel_ComEspelhoPedidoRow)
            Dim columnValuesArray() As Object = New Object() {LOJ_RAZAO, LOJ_EMISSAO, LOJ_ENDERECO_COMPLETO, LOJ_ENDERECO, LOJ_CNPJ, LOJ_PEDIDO, LOJ_LOJA, LOJ_IE, LOJ_DADOS_COMPLETO, FOR_NOME, FOR_CNPJ, FOR_ENDERECO_COMPLETO, FOR_ENDERECO, FOR_CIDADE, FOR_FONE, COM_VENDEDOR, ITC_DISCRIMINACAO, ITC_EMBALAGEM, ITC_QUANTIDADE, ITC_PRECOUNITARIO, ITC_PRECOCUSTO, ITC_DESCONTO1, ITC_DESCONTO2, ITC_DESCONTO3, ITC_VALORTOTAL, ITC_ICMS, ITC_IPI, ITC_CODIGO, ITC_VALORIPI, COM_VALORPRODUTOS, COM_VALORIPI, COM_VALORSUBST, COM_VALORDESCONTOS, COM_TOTALPEDIDO, COM_TOTALPESO, COM_TOTALLITROS, COM_PAGAMENTO, COM_PAGAMENTOOBS, COM_IMPRESSAOPADRAO, COM_ENTREGA, COM_ENTREGALOCAL, COM_OBSPEDIDO, COM_CORDIALMENTE, COM_COMPRADOR, LOJ_ENDERECO2, LOJ_FONE, LOJ_HOMEPAGE, FOR_BAIRRO, FOR_UF, FOR_CEP, FOR_FONE2, FOR_FAX, FOR_EMAIL, FOR_IE, FOR_FORMAT_CONTATO, FOR_FORMAT_CNPJIE, COM_FRETE, COM_SEGURO, COM_OUTROS}
            rowrel_ComEspelhoPedidoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrel_ComEspelhoPedidoRow)
            Return rowrel_ComEspelhoPedidoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_ComEspelhoPedidoDataTable = CType(MyBase.Clone,rel_ComEspelhoPedidoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_ComEspelhoPedidoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLOJ_RAZAO = MyBase.Columns("LOJ_RAZAO")
            Me.columnLOJ_EMISSAO = MyBase.Columns("LOJ_EMISSAO")
            Me.columnLOJ_ENDERECO_COMPLETO = MyBase.Columns("LOJ_ENDERECO_COMPLETO")
            Me.columnLOJ_ENDERECO = MyBase.Columns("LOJ_ENDERECO")
            Me.columnLOJ_CNPJ = MyBase.Columns("LOJ_CNPJ")
            Me.columnLOJ_PEDIDO = MyBase.Columns("LOJ_PEDIDO")
            Me.columnLOJ_LOJA = MyBase.Columns("LOJ_LOJA")
            Me.columnLOJ_IE = MyBase.Columns("LOJ_IE")
            Me.columnLOJ_DADOS_COMPLETO = MyBase.Columns("LOJ_DADOS_COMPLETO")
            Me.columnFOR_NOME = MyBase.Columns("FOR_NOME")
            Me.columnFOR_CNPJ = MyBase.Columns("FOR_CNPJ")
            Me.columnFOR_ENDERECO_COMPLETO = MyBase.Columns("FOR_ENDERECO_COMPLETO")
            Me.columnFOR_ENDERECO = MyBase.Columns("FOR_ENDERECO")
            Me.columnFOR_CIDADE = MyBase.Columns("FOR_CIDADE")
            Me.columnFOR_FONE = MyBase.Columns("FOR_FONE")
            Me.columnCOM_VENDEDOR = MyBase.Columns("COM_VENDEDOR")
            Me.columnITC_DISCRIMINACAO = MyBase.Columns("ITC_DISCRIMINACAO")
            Me.columnITC_EMBALAGEM = MyBase.Columns("ITC_EMBALAGEM")
            Me.columnITC_QUANTIDADE = MyBase.Columns("ITC_QUANTIDADE")
            Me.columnITC_PRECOUNITARIO = MyBase.Columns("ITC_PRECOUNITARIO")
            Me.columnITC_PRECOCUSTO = MyBase.Columns("ITC_PRECOCUSTO")
            Me.columnITC_DESCONTO1 = MyBase.Columns("ITC_DESCONTO1")
            Me.columnITC_DESCONTO2 = MyBase.Columns("ITC_DESCONTO2")
            Me.columnITC_DESCONTO3 = MyBase.Columns("ITC_DESCONTO3")
            Me.columnITC_VALORTOTAL = MyBase.Columns("ITC_VALORTOTAL")
            Me.columnITC_ICMS = MyBase.Columns("ITC_ICMS")
            Me.columnITC_IPI = MyBase.Columns("ITC_IPI")
            Me.columnITC_CODIGO = MyBase.Columns("ITC_CODIGO")
            Me.columnITC_VALORIPI = MyBase.Columns("ITC_VALORIPI")
            Me.columnCOM_VALORPRODUTOS = MyBase.Columns("COM_VALORPRODUTOS")
            Me.columnCOM_VALORIPI = MyBase.Columns("COM_VALORIPI")
            Me.columnCOM_VALORSUBST = MyBase.Columns("COM_VALORSUBST")
            Me.columnCOM_VALORDESCONTOS = MyBase.Columns("COM_VALORDESCONTOS")
            Me.columnCOM_TOTALPEDIDO = MyBase.Columns("COM_TOTALPEDIDO")
            Me.columnCOM_TOTALPESO = MyBase.Columns("COM_TOTALPESO")
            Me.columnCOM_TOTALLITROS = MyBase.Columns("COM_TOTALLITROS")
            Me.columnCOM_PAGAMENTO = MyBase.Columns("COM_PAGAMENTO")
            Me.columnCOM_PAGAMENTOOBS = MyBase.Columns("COM_PAGAMENTOOBS")
            Me.columnCOM_IMPRESSAOPADRAO = MyBase.Columns("COM_IMPRESSAOPADRAO")
            Me.columnCOM_ENTREGA = MyBase.Columns("COM_ENTREGA")
            Me.columnCOM_ENTREGALOCAL = MyBase.Columns("COM_ENTREGALOCAL")
            Me.columnCOM_OBSPEDIDO = MyBase.Columns("COM_OBSPEDIDO")
            Me.columnCOM_CORDIALMENTE = MyBase.Columns("COM_CORDIALMENTE")
            Me.columnCOM_COMPRADOR = MyBase.Columns("COM_COMPRADOR")
            Me.columnLOJ_ENDERECO2 = MyBase.Columns("LOJ_ENDERECO2")
            Me.columnLOJ_FONE = MyBase.Columns("LOJ_FONE")
            Me.columnLOJ_HOMEPAGE = MyBase.Columns("LOJ_HOMEPAGE")
            Me.columnFOR_BAIRRO = MyBase.Columns("FOR_BAIRRO")
            Me.columnFOR_UF = MyBase.Columns("FOR_UF")
            Me.columnFOR_CEP = MyBase.Columns("FOR_CEP")
            Me.columnFOR_FONE2 = MyBase.Columns("FOR_FONE2")
            Me.columnFOR_FAX = MyBase.Columns("FOR_FAX")
            Me.columnFOR_EMAIL = MyBase.Columns("FOR_EMAIL")
            Me.columnFOR_IE = MyBase.Columns("FOR_IE")
            Me.columnFOR_FORMAT_CONTATO = MyBase.Columns("FOR_FORMAT_CONTATO")
            Me.columnFOR_FORMAT_CNPJIE = MyBase.Columns("FOR_FORMAT_CNPJIE")
            Me.columnCOM_FRETE = MyBase.Columns("COM_FRETE")
            Me.columnCOM_SEGURO = MyBase.Columns("COM_SEGURO")
            Me.columnCOM_OUTROS = MyBase.Columns("COM_OUTROS")
        End Sub
        
    End Class
    
End Class
