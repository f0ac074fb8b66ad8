Imports System.Data
Imports System.IO
Imports Xunit
Imports sybeRel

Public Class sybeRelTests
    ' Writes the dataset as XML with its inline schema and reads it into a new typed dataset.
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim sw As New StringWriter()
        ds.WriteXml(sw, XmlWriteMode.WriteSchema)
        Dim back As New T()
        ' ReadSchema rebuilds the tables from the inline schema that WriteSchema wrote, so the
        ' copy keeps its column types. T needs a parameterless constructor to create the empty
        ' target.
        back.ReadXml(New StringReader(sw.ToString()), XmlReadMode.ReadSchema)
        Return back
    End Function

    <Fact>
    Public Sub ComprasEspelhoPedidoParametersRoundTrip()
        Dim ds As New wsDsCompras()
        ' The typed Add method builds and attaches the row from positional values. The second
        ' value lands in CFIDC2CTR, which is checked before and after the round trip.
        Dim row = ds.rel_ComEspelhoPedidoParameters.Addrel_ComEspelhoPedidoParametersRow("Loja 1", 7, "PED-1")
        Assert.Equal(7, row.CFIDC2CTR)
        Dim back = RoundTrip(ds)
        Assert.Equal(1, back.rel_ComEspelhoPedidoParameters.Count)
        Assert.Equal(7, back.rel_ComEspelhoPedidoParameters(0).CFIDC2CTR)
        Assert.Equal("PED-1", back.rel_ComEspelhoPedidoParameters(0).HeaderCodigo)
    End Sub

    <Fact>
    Public Sub FinanceiroImpBORRoundTrip()
        Dim ds As New wsDsFinanceiro()
        ' The first two values are the date and Long columns read back below, so both types must
        ' survive the schema written into the XML.
        ds.rel_FinImpBOR.Addrel_FinImpBORRow(#12/14/2026#, 341L, "Banco", "0001", "12345-6", 99L, "Portador", "A")
        Dim back = RoundTrip(ds)
        Dim row = back.rel_FinImpBOR(0)
        Assert.Equal(#12/14/2026#, row.CFIDCFBOR)
        Assert.Equal(341L, row.CFIPORBOR)
        Assert.Equal("12345-6", row.Conta)
    End Sub

    <Fact>
    Public Sub ProdutoDiferencasAuditoriaRoundTrip()
        Dim ds As New wsDsProduto()
        ' The typed dataset must declare exactly 26 tables; adding or removing one breaks this
        ' assertion.
        Assert.Equal(26, ds.Tables.Count)
        ' The new row stays detached until it is passed to the typed Add method.
        Dim row = ds.rel_ProDiferencasAuditoria.Newrel_ProDiferencasAuditoriaRow()
        row.CFIPROITA = "000123"
        row.DIFERENCA = "-2"
        ds.rel_ProDiferencasAuditoria.Addrel_ProDiferencasAuditoriaRow(row)
        Dim back = RoundTrip(ds)
        Assert.Equal(1, back.rel_ProDiferencasAuditoria.Count)
        Assert.Equal("000123", back.rel_ProDiferencasAuditoria(0).CFIPROITA)
        Assert.Equal("-2", back.rel_ProDiferencasAuditoria(0).DIFERENCA)
    End Sub

    <Fact>
    Public Sub VendasImpPedParametersRoundTripAsServicePayload()
        Dim ds As New wsDsVendas()
        Dim row = ds.relImpPedParameters.NewrelImpPedParametersRow()
        row.DCP = 2
        row.IDS = "S"
        row.lImpEndereco = True
        ' Rows.Add attaches the row just as the typed Add method does.
        ds.relImpPedParameters.Rows.Add(row)
        Dim back = RoundTrip(ds)
        Assert.Equal(2, back.relImpPedParameters(0).DCP)
        Assert.True(back.relImpPedParameters(0).lImpEndereco)
        ' The report service hands the dataset over through XmlSerializer (ReadXmlSerializable).
        Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(wsDsVendas))
        Dim sw As New StringWriter()
        ' The original dataset is serialized here, not the round-tripped copy.
        xs.Serialize(sw, ds)
        Dim fromService = CType(xs.Deserialize(New StringReader(sw.ToString())), wsDsVendas)
        Assert.Equal("S", fromService.relImpPedParameters(0).IDS)
    End Sub

    <Fact>
    Public Sub NullColumnsThrowStrongTypingExceptionOrGiveEmpty()
        Dim ds As New wsDsCompras()
        Dim row = ds.rel_ComEspelhoPedidoParameters.Addrel_ComEspelhoPedidoParametersRow("Loja 1", 7, "PED-1")
        Assert.False(row.IsCFIDC2CTRNull())
        row.SetCFIDC2CTRNull()
        Assert.True(row.IsCFIDC2CTRNull())
        ' The lambda defers the typed read, so Assert.Throws sees the StrongTypingException raised
        ' for the null column.
        Assert.Throws(Of StrongTypingException)(Function() row.CFIDC2CTR)
        ' relImpPed gives an empty text for a null CFIDESTES instead of throwing.
        Dim ped = New wsDsVendas().relImpPed
        Dim item = ped.NewrelImpPedRow()
        ' No column is set on the added row, so CFIDESTES starts out null.
        ped.Rows.Add(item)
        Assert.True(item.IsCFIDESTESNull())
        Assert.Equal(String.Empty, item.CFIDESTES)
    End Sub
End Class
