' Stand-in for maxLib.maxECommerce.maxECommerce: the e-commerce settings (Parametros), read from
' the ERP's module settings table MXCUNCFI (CFIMODCUN 'ECO', CFIVARCUN = the setting's name without
' "mx", e.g. 'EnderecoWebService', CFIVALCUN = its value), the category levels, the text format and
' the shops' sales lists.
Imports maxUtilitarios
Imports Newtonsoft.Json.Linq

Namespace maxLib.maxECommerce
    Public Class maxECommerce

        ''' <summary>Level name, LIS field, table alias, suffix of the table's CFINIV flag.</summary>
        Public Shared ReadOnly mxNiveisCompleto As String()() = {
            New String() {"DEPARTAMENTO", "CFIDEPLIS", "DEP", "DEP"},
            New String() {"CATEGORIA", "CFICT1LIS", "CTG", "CTG"},
            New String() {"SUBCATEGORIA", "CFICT2LIS", "CTG", "CTG"},
            New String() {"FABRICANTE", "CFICFALIS", "FAB", "FAB"}}

        ''' <summary>The settings as they stand now in MXCUNCFI.</summary>
        Public Shared ReadOnly Property Parametros As xParametros
            Get
                Return New xParametros
            End Get
        End Property

        Public Class xParametros
            Private ReadOnly hVal As Dictionary(Of String, String) = maxCUN.Valores("ECO")

            Private Function Valor(cNome As String, Optional cDef As String = "") As String
                Return maxCUN.Valor(hVal, cNome, cDef)
            End Function

            Public ReadOnly Property mxEnderecoWebService As String
                Get
                    Return Valor("EnderecoWebService")
                End Get
            End Property
            Public ReadOnly Property mxEndereco As String
                Get
                    Return Valor("Endereco")
                End Get
            End Property
            Public ReadOnly Property mxVersaoMagento As String
                Get
                    Return Valor("VersaoMagento")
                End Get
            End Property
            Public ReadOnly Property mxNivel1 As String
                Get
                    Return Valor("Nivel1")
                End Get
            End Property
            Public ReadOnly Property mxNivel2 As String
                Get
                    Return Valor("Nivel2")
                End Get
            End Property
            Public ReadOnly Property mxNivel3 As String
                Get
                    Return Valor("Nivel3")
                End Get
            End Property
            Public ReadOnly Property mxNivel4 As String
                Get
                    Return Valor("Nivel4")
                End Get
            End Property
            Public ReadOnly Property mxUploadNiveis As String
                Get
                    Return Valor("UploadNiveis", "N")
                End Get
            End Property
            Public ReadOnly Property mxUploadCliente As String
                Get
                    Return Valor("UploadCliente", "N")
                End Get
            End Property
            Public ReadOnly Property mxGerenciarEstoque As String
                Get
                    Return Valor("GerenciarEstoque", "S")
                End Get
            End Property
            Public ReadOnly Property mxLojaEstoque As Short
                Get
                    Return CShort(Val(Valor("LojaEstoque", "1")))
                End Get
            End Property
            Public ReadOnly Property mxTabelaEstoque As Short
                Get
                    Return CShort(Val(Valor("TabelaEstoque", "1")))
                End Get
            End Property
            Public ReadOnly Property mxListaPrecos As Integer
                Get
                    Return CInt(Val(Valor("ListaPrecos", "1")))
                End Get
            End Property
            Public ReadOnly Property mxMargemSegEstoque As Decimal
                Get
                    Return CDec(Val(Valor("MargemSegEstoque", "0")))
                End Get
            End Property
        End Class

        ''' <summary>A stored text as the shop shows it.</summary>
        Public Shared Function FormataDescricao(oTexto As Object, Optional cAlias As String = "", Optional cCampo As String = "", Optional nRecno As Object = Nothing, Optional oConn As Object = Nothing) As String
            Return If(IsDBNull(oTexto) OrElse oTexto Is Nothing, "", oTexto.ToString.Trim)
        End Function

        ''' <summary>
        ''' The shop's sales of vendas.json not yet reported back (ids sent in a "status" file),
        ''' each sale marked with the ERP's origin code; Nothing when the shop gave no answer.
        ''' Numbers are read as decimals, so a column's type is not that of its first row's value.
        ''' </summary>
        Friend Shared Function ListaVendas(cServico As String, cOrigem As String) As DataSet
            Dim oVendas As JObject = maxServicoWeb.Ler(Of JObject)(cServico, "vendas.json")
            If oVendas Is Nothing Then Return Nothing
            For Each v In oVendas.Descendants.OfType(Of JValue).Where(Function(x) x.Type = JTokenType.Integer OrElse x.Type = JTokenType.Float).ToList
                v.Value = CDec(v.Value)
            Next
            Dim ds As DataSet = oVendas.ToObject(Of DataSet)
            If Not ds.Tables.Contains("PED") Then Return Nothing
            Dim hInformados = maxServicoWeb.IdsEnviados(cServico, "status")
            Dim dtPed As DataTable = ds.Tables("PED")
            If Not dtPed.Columns.Contains("CFIORIPED") Then dtPed.Columns.Add("CFIORIPED", GetType(String))
            For Each r As DataRow In dtPed.Select()
                If hInformados.Contains(r("CFICODPED").ToString) Then
                    If ds.Tables.Contains("ITE") Then
                        For Each rIte In ds.Tables("ITE").Select().Where(Function(x) x("CFIPEDITE").ToString = r("CFICODPED").ToString)
                            rIte.Delete()
                        Next
                    End If
                    r.Delete()
                Else
                    r("CFIORIPED") = cOrigem
                End If
            Next
            ds.AcceptChanges()
            Return ds
        End Function
    End Class
End Namespace
