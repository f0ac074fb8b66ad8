Partial Public Class wsDsFinanceiro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rel_FinBoletoBancarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of rel_FinBoletoBancarioRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EspecieDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecieDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AceiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAceite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataProcessamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataProcessamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NossoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNossoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsoBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsoBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CarteiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarteira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EspecieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AbatimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbatimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosMultaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosMulta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorCobradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorCobrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pagadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpagador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sacadorAvalistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsacadorAvalista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfCnpjPagadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfCnpjPagador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoBaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoBaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property outrosAcrescimosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutrosAcrescimos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cpfCnpjBeneficiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpfCnpjBeneficiario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property enderecoBenefAvalistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenderecoBenefAvalista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property instrucao1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columninstrucao1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Instrucao2e3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrucao2e3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Instrucao4e5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrucao4e5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Instrucao6e7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrucao6e7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Instrucao8e9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstrucao8e9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InfoBanco1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfoBanco1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QrCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQrCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rel_FinBoletoBancarioRow
            Get
                Return CType(Me.Rows(index),rel_FinBoletoBancarioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinBoletoBancarioRowChanging As rel_FinBoletoBancarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinBoletoBancarioRowChanged As rel_FinBoletoBancarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinBoletoBancarioRowDeleting As rel_FinBoletoBancarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rel_FinBoletoBancarioRowDeleted As rel_FinBoletoBancarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addrel_FinBoletoBancarioRow(ByVal row As rel_FinBoletoBancarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addrel_FinBoletoBancarioRow( _
                    ByVal logo() As Byte,  _
                    ByVal CodigoBancoDestinatario As String,  _
                    ByVal LinhaDigitavel As String,  _
                    ByVal LocalPagamento As String,  _
                    ByVal Vencimento As Date,  _
                    ByVal Cedente As String,  _
                    ByVal AgenciaCodigo As String,  _
                    ByVal DataDocumento As Date,  _
                    ByVal NumeroDocumento As String,  _
                    ByVal EspecieDocumento As String,  _
                    ByVal Aceite As String,  _
                    ByVal DataProcessamento As Date,  _
                    ByVal NossoNumero As String,  _
                    ByVal UsoBanco As String,  _
                    ByVal Carteira As String,  _
                    ByVal Especie As String,  _
                    ByVal Quantidade As Decimal,  _
                    ByVal Valor As Decimal,  _
                    ByVal ValorDocumento As Decimal,  _
                    ByVal Desconto As Decimal,  _
                    ByVal Abatimento As Decimal,  _
                    ByVal JurosMulta As Decimal,  _
                    ByVal valorCobrado As Decimal,  _
                    ByVal pagador As String,  _
                    ByVal sacadorAvalista As String,  _
                    ByVal cpfCnpjPagador As String,  _
                    ByVal codigoBaixa As String,  _
                    ByVal codigoBarras() As Byte,  _
                    ByVal outrosAcrescimos As Decimal,  _
                    ByVal cpfCnpjBeneficiario As String,  _
                    ByVal enderecoBenefAvalista As String,  _
                    ByVal instrucao1 As String,  _
                    ByVal Instrucao2e3 As String,  _
                    ByVal Instrucao4e5 As String,  _
                    ByVal Instrucao6e7 As String,  _
                    ByVal Instrucao8e9 As String,  _
                    ByVal InfoBanco1 As String,  _
                    ByVal QrCode() As Byte) As rel_FinBoletoBancarioRow
            Dim rel_FinBoletoBancarioRow As rel_FinBoletoBancarioRow = CType(Me.NewRow,rel_FinBoletoBancarioRow)
            Dim columnValuesArray() As Object = New Object() {logo, CodigoBancoDestinatario, LinhaDigitavel, LocalPagamento, Vencimento, Cedente, AgenciaCodigo, DataDocumento, NumeroDocumento, EspecieDocumento, Aceite, DataProcessamento, NossoNumero, UsoBanco, Carteira, Especie, Quantidade, Valor, ValorDocumento, Desconto, Abatimento, JurosMulta, valorCobrado, pagador, sacadorAvalista, cpfCnpjPagador, codigoBaixa, codigoBarras, outrosAcrescimos, cpfCnpjBeneficiario, enderecoBenefAvalista, instrucao1, Instrucao2e3, Instrucao4e5, Instrucao6e7, Instrucao8e9, InfoBanco1, QrCode}
            rel_FinBoletoBancarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rel_FinBoletoBancarioRow)
            Return rel_FinBoletoBancarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rel_FinBoletoBancarioDataTable = CType(MyBase.Clone,rel_FinBoletoBancarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rel_FinBoletoBancarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlogo = MyBase.Columns("logo")
            Me.columnCodigoBancoDestinatario = MyBase.Columns("CodigoBancoDestinatario")
            Me.columnLinhaDigitavel = MyBase.Columns("LinhaDigitavel")
            Me.columnLocalPagamento = MyBase.Columns("LocalPagamento")
            Me.columnVencimento = MyBase.Columns("Vencimento")
            Me.columnCedente = MyBase.Columns("Cedente")
            Me.columnAgenciaCodigo = MyBase.Columns("AgenciaCodigo")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnEspecieDocumento = MyBase.Columns("EspecieDocumento")
            Me.columnAceite = MyBase.Columns("Aceite")
            Me.columnDataProcessamento = MyBase.Columns("DataProcessamento")
            Me.columnNossoNumero = MyBase.Columns("NossoNumero")
            Me.columnUsoBanco = MyBase.Columns("UsoBanco")
            Me.columnCarteira = MyBase.Columns("Carteira")
            Me.columnEspecie = MyBase.Columns("Especie")
            Me.columnQuantidade = MyBase.Columns("Quantidade")
            Me.columnValor = MyBase.Columns("Valor")
            Me.columnValorDocumento = MyBase.Columns("ValorDocumento")
            Me.columnDesconto = MyBase.Columns("Desconto")
            Me.columnAbatimento = MyBase.Columns("Abatimento")
            Me.columnJurosMulta = MyBase.Columns("JurosMulta")
            Me.columnvalorCobrado = MyBase.Columns("valorCobrado")
            Me.columnpagador = MyBase.Columns("pagador")
            Me.columnsacadorAvalista = MyBase.Columns("sacadorAvalista")
            Me.columncpfCnpjPagador = MyBase.Columns("cpfCnpjPagador")
            Me.columncodigoBaixa = MyBase.Columns("codigoBaixa")
            Me.columncodigoBarras = MyBase.Columns("codigoBarras")
            Me.columnoutrosAcrescimos = MyBase.Columns("outrosAcrescimos")
            Me.columncpfCnpjBeneficiario = MyBase.Columns("cpfCnpjBeneficiario")
            Me.columnenderecoBenefAvalista = MyBase.Columns("enderecoBenefAvalista")
            Me.columninstrucao1 = MyBase.Columns("instrucao1")
            Me.columnInstrucao2e3 = MyBase.Columns("Instrucao2e3")
            Me.columnInstrucao4e5 = MyBase.Columns("Instrucao4e5")
            Me.columnInstrucao6e7 = MyBase.Columns("Instrucao6e7")
            Me.columnInstrucao8e9 = MyBase.Columns("Instrucao8e9")
            Me.columnInfoBanco1 = MyBase.Columns("InfoBanco1")
            Me.columnQrCode = MyBase.Columns("QrCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlogo = New Global.System.Data.DataColumn("logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo)
            Me.columnCodigoBancoDestinatario = New Global.System.Data.DataColumn("CodigoBancoDestinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBancoDestinatario)
            Me.columnLinhaDigitavel = New Global.System.Data.DataColumn("LinhaDigitavel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinhaDigitavel)
            Me.columnLocalPagamento = New Global.System.Data.DataColumn("LocalPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalPagamento)
            Me.columnVencimento = New Global.System.Data.DataColumn("Vencimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimento)
            Me.columnCedente = New Global.System.Data.DataColumn("Cedente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedente)
            Me.columnAgenciaCodigo = New Global.System.Data.DataColumn("AgenciaCodigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenciaCodigo)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnEspecieDocumento = New Global.System.Data.DataColumn("EspecieDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspecieDocumento)
            Me.columnAceite = New Global.System.Data.DataColumn("Aceite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAceite)
            Me.columnDataProcessamento = New Global.System.Data.DataColumn("DataProcessamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProcessamento)
            Me.columnNossoNumero = New Global.System.Data.DataColumn("NossoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNossoNumero)
            Me.columnUsoBanco = New Global.System.Data.DataColumn("UsoBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoBanco)
            Me.columnCarteira = New Global.System.Data.DataColumn("Carteira", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarteira)
            Me.columnEspecie = New Global.System.Data.DataColumn("Especie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspecie)
            Me.columnQuantidade = New Global.System.Data.DataColumn("Quantidade", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantidade)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.columnValorDocumento = New Global.System.Data.DataColumn("ValorDocumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorDocumento)
            Me.columnDesconto = New Global.System.Data.DataColumn("Desconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesconto)
            Me.columnAbatimento = New Global.System.Data.DataColumn("Abatimento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbatimento)
            Me.columnJurosMulta = New Global.System.Data.DataColumn("JurosMulta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosMulta)
            Me.columnvalorCobrado = New Global.System.Data.DataColumn("valorCobrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorCobrado)
            Me.columnpagador = New Global.System.Data.DataColumn("pagador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpagador)
            Me.columnsacadorAvalista = New Global.System.Data.DataColumn("sacadorAvalista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsacadorAvalista)
            Me.columncpfCnpjPagador = New Global.System.Data.DataColumn("cpfCnpjPagador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfCnpjPagador)
            Me.columncodigoBaixa = New Global.System.Data.DataColumn("codigoBaixa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoBaixa)
            Me.columncodigoBarras = New Global.System.Data.DataColumn("codigoBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoBarras)
            Me.columnoutrosAcrescimos = New Global.System.Data.DataColumn("outrosAcrescimos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutrosAcrescimos)
            Me.columncpfCnpjBeneficiario = New Global.System.Data.DataColumn("cpfCnpjBeneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpfCnpjBeneficiario)
            Me.columnenderecoBenefAvalista = New Global.System.Data.DataColumn("enderecoBenefAvalista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenderecoBenefAvalista)
            Me.columninstrucao1 = New Global.System.Data.DataColumn("instrucao1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstrucao1)
            Me.columnInstrucao2e3 = New Global.System.Data.DataColumn("Instrucao2e3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrucao2e3)
            Me.columnInstrucao4e5 = New Global.System.Data.DataColumn("Instrucao4e5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrucao4e5)
            Me.columnInstrucao6e7 = New Global.System.Data.DataColumn("Instrucao6e7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrucao6e7)
            Me.columnInstrucao8e9 = New Global.System.Data.DataColumn("Instrucao8e9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrucao8e9)
            Me.columnInfoBanco1 = New Global.System.Data.DataColumn("InfoBanco1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfoBanco1)
            Me.columnQrCode = New Global.System.Data.DataColumn("QrCode", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQrCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newrel_FinBoletoBancarioRow() As rel_FinBoletoBancarioRow
            Return CType(Me.NewRow,rel_FinBoletoBancarioRow)
        End Function
        
    End Class
    
End Class
