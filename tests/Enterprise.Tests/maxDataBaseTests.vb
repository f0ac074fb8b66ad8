Imports Xunit

Public Class maxDataBaseTests
    <Fact>
    Public Sub ToCreateAndToDropListTheScriptsInOrder()
        ' The Using block disposes the resource reader once the checks are done.
        Using oRes As New maxDataBase.Get_EmbeddedResource
            Dim lCreate = oRes.ToCreate()
            Assert.Equal("Date_Time", lCreate(0).Item1)
            ' Each entry is a name, its script text and two order keys (Item3, Item4). Date_Time
            ' comes first with (1, 1), ahead of Make_PLPGSQL (2, 1) and Preco_Item (2, 2).
            Assert.Equal(Tuple.Create(1, 1), Tuple.Create(lCreate(0).Item3, lCreate(0).Item4))
            Dim oTypes = lCreate.Find(Function(t) t.Item1 = "Make_PLPGSQL")
            Assert.Equal(Tuple.Create(2, 1), Tuple.Create(oTypes.Item3, oTypes.Item4))
            Dim oFunc = lCreate.Find(Function(t) t.Item1 = "Preco_Item")
            Assert.Equal(Tuple.Create(2, 2), Tuple.Create(oFunc.Item3, oFunc.Item4))
            ' A procedure with its script: its text and the order [Get] leaves; one without: empty, 0.
            Dim oProc = lCreate.Find(Function(t) t.Item1 = "cs_imp_Reserva")
            Assert.Contains("cs_imp_Reserva", oProc.Item2.ToString, StringComparison.OrdinalIgnoreCase)
            Assert.Equal(3, oProc.Item3)
            ' A procedure with no embedded script has empty text and a first order key of 0.
            Dim oNone = lCreate.Find(Function(t) t.Item1 = "cs_bi_MetaVendas_LOJ")
            Assert.Equal(Tuple.Create(0, 0, 2), Tuple.Create(oNone.Item2.Length, oNone.Item3, oNone.Item4))
            Dim lDrop = oRes.ToDrop()
            Assert.Equal(lCreate.Count, lDrop.Count)
            ' ToDrop holds the same entry objects as ToCreate in reverse order, so the last one
            ' created is dropped first.
            Assert.Same(lCreate(0), lDrop(lDrop.Count - 1))
            Assert.Same(lCreate(lCreate.Count - 1), lDrop(0))
        End Using
    End Sub
End Class
