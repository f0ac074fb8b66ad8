' Stand-in for maxUtilitarios.Extensoes.maxDataBase (the maker's framework): data helpers.
Namespace maxUtilitarios.Extensoes
    Public Module maxDataBase

        ''' <summary>The fields of MXLISCFI sent to e-Connex.</summary>
        Public ReadOnly aCamposEConnex As String() = {"CFICODLIS", "CFIDECLIS", "CFIBARLIS", "CFIPRCLIS", "CFIUPDLIS"}

        ''' <summary>True when a row of dt has the values in the fields.</summary>
        Public Function dtSeek(dt As DataTable, aFields As Object(), aValues As Object()) As Boolean
            If dt Is Nothing Then Return False
            Return dt.Rows.Cast(Of DataRow).Any(Function(r) aFields.Select(Function(f, i) r(CStr(f)).ToString.Trim = aValues(i).ToString.Trim).All(Function(l) l))
        End Function

        ''' <summary>
        ''' The upload sequence last sent for (cArq, cRef), kept in MXSQCCFI (CFIARQSQC, CFIREFSQC,
        ''' CFICODSQC); with nValor it is first stored. 0 when none was kept.
        ''' </summary>
        Public Function SequenciaUpload(cArq As String, cRef As String, Optional nValor As Long = Long.MinValue, Optional oConn As Componentes.BancoDados.maxConexao = Nothing) As Long
            If oConn Is Nothing Then
                Using oOwn As New Componentes.BancoDados.maxConexao(, NameOf(SequenciaUpload))
                    Return SequenciaUpload(cArq, cRef, nValor, oOwn)
                End Using
            End If
            If nValor <> Long.MinValue Then
                Using cmd = oConn.NewCommand("UPDATE MXSQCCFI SET CFICODSQC = @v WHERE CFIARQSQC = @a AND CFIREFSQC = @r")
                    cmd.Parameters.AddWithValue("v", CDec(nValor))
                    cmd.Parameters.AddWithValue("a", cArq)
                    cmd.Parameters.AddWithValue("r", cRef)
                    If cmd.ExecuteNonQuery() = 0 Then
                        cmd.CommandText = "INSERT INTO MXSQCCFI (CFIARQSQC, CFIREFSQC, CFICODSQC) VALUES (@a, @r, @v)"
                        cmd.ExecuteNonQuery()
                    End If
                End Using
            End If
            Using cmd = oConn.NewCommand("SELECT CFICODSQC FROM MXSQCCFI WHERE CFIARQSQC = @a AND CFIREFSQC = @r LIMIT 1")
                cmd.Parameters.AddWithValue("a", cArq)
                cmd.Parameters.AddWithValue("r", cRef)
                Dim o = cmd.ExecuteScalar()
                Return If(o Is Nothing OrElse IsDBNull(o), 0L, Convert.ToInt64(o))
            End Using
        End Function

        Public Function dbSchemaExists(cSchema As String, Optional oX As Object = Nothing, Optional oConn As Componentes.BancoDados.maxConexao = Nothing) As Boolean
            Using cmd = oConn.NewCommand("SELECT COUNT(*) FROM information_schema.schemata WHERE schema_name = @s")
                cmd.Parameters.AddWithValue("s", cSchema.ToLower)
                Return CLng(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        Public Function dbTableExists(cTable As String, Optional oX As Object = Nothing, Optional oY As Object = Nothing, Optional oConn As Componentes.BancoDados.maxConexao = Nothing) As Boolean
            Using cmd = oConn.NewCommand("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'public' AND table_name = @t")
                cmd.Parameters.AddWithValue("t", cTable.ToLower)
                Return CLng(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        ''' <summary>True for a table with rows, a row, or a non-empty collection.</summary>
        Public Function ContemDados(oData As Object) As Boolean
            If oData Is Nothing OrElse IsDBNull(oData) Then Return False
            If TypeOf oData Is DataTable Then Return DirectCast(oData, DataTable).Rows.Count > 0
            If TypeOf oData Is ICollection Then Return DirectCast(oData, ICollection).Count > 0
            Return True
        End Function

        ''' <summary>True for a table with rows (called as dt.ContemDados).</summary>
        <System.Runtime.CompilerServices.Extension>
        Public Function ContemDados(dt As DataTable) As Boolean
            Return dt IsNot Nothing AndAlso dt.Rows.Count > 0
        End Function

        ''' <summary>A field of a row; DBNull gives the column's empty value ("", 0, the empty date, False).</summary>
        Public Function mxFieldValue(oRow As DataRow, cField As String) As Object
            Dim xValue = oRow(cField)
            Return If(IsDBNull(xValue), EmptyValue(oRow.Table.Columns(cField).DataType), xValue)
        End Function

        ''' <summary>The empty value of a column type: "", the empty date, False or 0.</summary>
        Friend Function EmptyValue(t As Type) As Object
            If t Is GetType(String) Then Return ""
            If t Is GetType(Date) OrElse t Is GetType(Boolean) Then Return Activator.CreateInstance(t)
            Return 0
        End Function

        ''' <summary>Removes from dt the rows that meet fWhere (all are tested before any is removed).</summary>
        Public Sub dtDeleteRow(dt As DataTable, fWhere As Func(Of DataRow, Boolean))
            For Each oRow In dt.Rows.Cast(Of DataRow).Where(fWhere).ToList()
                dt.Rows.Remove(oRow)
            Next
        End Sub

        ''' <summary>Copies the fields of oSource into the fields of the same name of oTarget.</summary>
        Public Sub Repl_Field(oSource As DataRow, oTarget As DataRow)
            For Each oCol As DataColumn In oSource.Table.Columns
                If oTarget.Table.Columns.Contains(oCol.ColumnName) Then oTarget(oCol.ColumnName) = oSource(oCol)
            Next
        End Sub

        ''' <summary>True for a DataSet with a table that has rows (called as ds.ContemDados).</summary>
        <System.Runtime.CompilerServices.Extension>
        Public Function ContemDados(ds As DataSet) As Boolean
            Return ds IsNot Nothing AndAlso ds.Tables.Cast(Of DataTable).Any(Function(dt) dt.Rows.Count > 0)
        End Function
    End Module
End Namespace
