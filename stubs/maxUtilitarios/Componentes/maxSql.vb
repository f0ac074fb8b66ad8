' Stand-in for maxUtilitarios.Componentes.maxSql (the maker's framework): builds the text of a
' SELECT from its parts.
Imports System.Globalization

Namespace maxUtilitarios.Componentes
    Public Class maxSql
        Implements IDisposable

        Public Enum eJoin
            Inner
            Left
            LeftOUT
        End Enum

        Public Enum eTipo
            [And]
            Texto
            Branco
            Igual
            Entre
            Livre
        End Enum

        Public Property From As String = ""
        Public Property OrderBy As String = ""
        Public Property GroupBy As String = ""
        ''' <summary>Columns of a DISTINCT ON (...).</summary>
        Public Property mxDistincao As String = ""
        Public Property Limit As Integer

        Private ReadOnly _joins As New List(Of String)
        Private ReadOnly _fields As New List(Of String)
        Private ReadOnly _where As New List(Of String)

        Public Sub AddJoin(cTable As String, cOn As String, Optional nJoin As eJoin = eJoin.Left)
            Dim cKind = If(nJoin = eJoin.Left, "LEFT JOIN", If(nJoin = eJoin.LeftOUT, "LEFT OUTER JOIN", "INNER JOIN"))
            _joins.Add($"{cKind} {cTable} ON {cOn}")
        End Sub

        Public Sub AddFields(cField As String, Optional cAs As String = "", Optional oX As Object = Nothing)
            _fields.Add(If(String.IsNullOrEmpty(cAs), cField, $"{cField} AS {cAs}"))
        End Sub

        ''' <summary>
        ''' A condition joined with AND: the text itself; with values, field = value (Igual, the
        ''' default when values are given) or field BETWEEN two values (Entre); with a list
        ''' (Livre), text IN (list).
        ''' </summary>
        Public Sub AddWhere(cExpr As String, Optional xValues As Object = Nothing, Optional nTipo As eTipo = eTipo.And, Optional aList As Object() = Nothing)
            Dim aValues As Object() = If(xValues Is Nothing, Nothing, If(TypeOf xValues Is Object(), DirectCast(xValues, Object()), {xValues}))
            If aList IsNot Nothing Then
                _where.Add($"{cExpr} IN ({String.Join(", ", aList.Select(AddressOf Literal))})")
            ElseIf aValues IsNot Nothing AndAlso nTipo = eTipo.Entre Then
                _where.Add($"{cExpr} BETWEEN {Literal(aValues(0))} AND {Literal(aValues(1))}")
            ElseIf aValues IsNot Nothing Then
                _where.Add($"{cExpr} = {Literal(aValues(0))}")
            Else
                _where.Add(cExpr)
            End If
        End Sub

        ''' <summary>A value as SQL text: quoted text, ISO date, invariant number.</summary>
        Public Shared Function Literal(xValue As Object) As String
            If xValue Is Nothing OrElse IsDBNull(xValue) Then Return "NULL"
            If TypeOf xValue Is Date Then Return $"'{CDate(xValue):yyyy-MM-dd HH:mm:ss}'"
            If TypeOf xValue Is String OrElse TypeOf xValue Is Char Then Return $"'{xValue.ToString.Replace("'", "''")}'"
            If TypeOf xValue Is Boolean Then Return If(CBool(xValue), "TRUE", "FALSE")
            Return Convert.ToString(xValue, CultureInfo.InvariantCulture)
        End Function

        Public Function Result(Optional lX As Boolean = True) As String
            Dim sb As New Text.StringBuilder("SELECT ")
            If Not String.IsNullOrWhiteSpace(mxDistincao) Then sb.Append($"DISTINCT ON ({mxDistincao}) ")
            sb.Append(If(_fields.Count = 0, "*", String.Join(", ", _fields)))
            sb.Append(" FROM ").Append(From)
            For Each j In _joins
                sb.Append(" ").Append(j)
            Next
            If _where.Count > 0 Then sb.Append(" WHERE ").Append(String.Join(" AND ", _where.Select(Function(w) $"({w})")))
            If Not String.IsNullOrWhiteSpace(GroupBy) Then sb.Append(" GROUP BY ").Append(GroupBy)
            If Not String.IsNullOrWhiteSpace(OrderBy) Then sb.Append(" ORDER BY ").Append(OrderBy)
            If Limit > 0 Then sb.Append(" LIMIT ").Append(Limit)
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' The condition (in parentheses) that the code in cField is one the ERP keeps for its own
        ''' use: it starts with one of the ';'-separated prefixes, e.g. "PDV;8;9;IV".
        ''' </summary>
        Public Function sqlInvalidCod(cPrefixos As String, cField As String) As String
            Return "(" & String.Join(" OR ", cPrefixos.Split(";"c).Where(Function(c) c.Trim <> "").Select(Function(c) $"{cField} LIKE {Literal(c.Trim & "%")}")) & ")"
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
