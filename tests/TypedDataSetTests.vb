Imports Renvalio

Public Class TypedDataSetTests
    <Fact>
    Public Sub ImprimirdocSeLlenaPorFilasTipadasYSeLeePorColumnas()
        Dim ds As New Imprimirdoc
        Dim c As Imprimirdoc.cabeRow = ds.cabe.NewcabeRow
        c.numint = 7 : c.numdoc = 1501 : c.tipdoc = 33 : c.nMoneda = "DOLAR" : c.nombre = "Cliente"
        ds.cabe.AddcabeRow(c)
        Dim item = Sub(i As Integer)
                       Dim d As Imprimirdoc.detalleRow = ds.detalle.NewdetalleRow
                       d.numint = 7 : d.numdoc = 1501 : d.tipdoc = 33 : d.numite = i : d.descrip = "item " & i
                       d.moneda = "USD" : d.cantidad = 2.5D * i
                       ds.detalle.AdddetalleRow(d)
                   End Sub
        item(1) : item(2)
        ' Copy returns a plain DataSet reference, so it is cast back to reach the typed tables;
        ' rows and constraints travel with the copy.
        Dim copia As Imprimirdoc = CType(ds.Copy, Imprimirdoc)
        Assert.Equal(1501, copia.Tables("cabe").Rows(0)(copia.cabe.numdocColumn))
        Assert.Equal("Cliente", copia.cabe(0).nombre)
        ' FindBy searches on the detail key numdoc, tipdoc, numite, and item 2 holds 2.5 × 2 = 5.
        Assert.Equal(5D, copia.detalle.FindBynumdoctipdocnumite(1501, 33, 2).cantidad)
        ' glosa was never set, so its typed getter throws instead of returning DBNull.
        Assert.Throws(Of StrongTypingException)(Function() copia.cabe(0).glosa)
        ' Adding item 2 again repeats key 1501, 33, 2 in the original set and breaks the unique
        ' constraint.
        Assert.Throws(Of ConstraintException)(Sub() item(2))
    End Sub
End Class
