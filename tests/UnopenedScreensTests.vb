Imports Renvalio
Imports CrystalDecisions.CrystalReports.Engine

' The forms that nothing opened, where the program has a place for them, with the
' helpers of OtherScreensTests.
<Collection("WinForms")>
Public Class UnopenedScreensTests
    Public Sub New()
        Conexion.Preparar()
    End Sub

    ' Informe Ventas, Agrupados por Marcas (frmAnalisis): a brand's sales of the range; an annulled invoice counts for none.
    <Fact>
    Public Sub AnalisisSumaLasVentasDeCadaMarca()
        OtherScreensTests.Sql("DELETE FROM detfactura WHERE numdoc IN (9501, 9502); DELETE FROM factura WHERE numdoc IN (9501, 9502); DELETE FROM productos WHERE codigo = 'PANT-M1'; DELETE FROM marcas WHERE codigo = 951")
        OtherScreensTests.Sql("INSERT INTO marcas (codigo, descrip) VALUES (951, 'MARCA PANTALLAS'); INSERT INTO productos (codigo, codmar) VALUES ('PANT-M1', 951)")
        OtherScreensTests.Sql("INSERT INTO factura (numdoc, fechadoc, estado) VALUES (9501, @p0, 'TERMINADO'), (9502, @p0, 'ANULADA')", #3/10/2031#)
        OtherScreensTests.Sql("INSERT INTO detfactura (numdoc, numite, codigo, cantidad, costo, vtatot) VALUES (9501, 1, 'PANT-M1', 3, 2, 30), (9501, 2, 'PANT-M1', 1, 2, 12), (9502, 1, 'PANT-M1', 5, 2, 50)")
        Dim rpt As ReportDocument = Nothing
        Using menu As New frmMenu
            menu.Show()
            OtherScreensTests.Clic(AddressOf menu.AgrupadosPorMarcasToolStripMenuItem.PerformClick,
                Sub(f)
                    If TypeOf f Is frmImprimirVista Then
                        rpt = CType(f, frmImprimirVista).ReportVista.ReportSource
                        f.Close()
                    Else
                        Dim a = CType(f, frmAnalisis)
                        a.DateDesde.Value = #3/1/2031#
                        a.DateHasta.Value = #3/31/2031#
                        a.Rmarcas.Checked = True
                        a.BeginInvoke(Sub()
                                          a.BtoImprimir.PerformClick()
                                          a.Close()
                                      End Sub)
                    End If
                End Sub)
        End Using
        Dim r = rpt.Data.Tables("SpVentasMarcas").Select("codigo = 951").Single()
        Assert.Equal("MARCA PANTALLAS", r("descrip"))
        Assert.Equal(4D, CDec(r("Cantidad")))
        Assert.Equal(42D, CDec(r("VentaTotal")))
        Assert.Equal("VENTAS POR MARCAS", rpt.DataDefinition.ParameterFields("TITULO").Value)
    End Sub

    ' Informar Salida de Mercancías (frmRegsitroSalidas): the search of visaed documents gives the
    ' document's number, not its SVE attention number.
    <Fact>
    Public Sub RegistroSalidasTomaElNumeroDelDocumentoVisado()
        Using f As New frmRegsitroSalidas
            f.Show()
            OtherScreensTests.Sql("DELETE FROM enviados WHERE numint = 9601; INSERT INTO enviados (numint, tipodoc, estado, numeroat) VALUES (9601, @p0, 'VISADO', 777001)", f.cbodocumentos.SelectedValue)
            OtherScreensTests.Clic(AddressOf f.Button1.PerformClick,
                Sub(e)
                    Dim g = CType(e, frmConsultaEnvios).Dataenvios
                    OtherScreensTests.DobleClic(g, OtherScreensTests.Fila(g, "numint", 9601))
                End Sub)
            Assert.Equal("9601", f.DecIDGlobal.Text)
        End Using
    End Sub

    ' cargadescripcion: a typed description stores each label's value as that descriptor of the
    ' product its COD.PROD part names.
    <Fact>
    Public Sub CargaDescripcionGuardaLosDescriptoresDelProducto()
        OtherScreensTests.Sql("DELETE FROM prod_descriptor WHERE codigo = 'DESC-P1'")
        Using f As New cargadescripcion
            f.Show()
            f.Txttexto.Text = "COD.PROD: DESC-P1, NOMBRE: SUJETADOR PARA HI-HAT"
            f.Button1.PerformClick()
        End Using
        Assert.Equal("SUJETADOR PARA HI-HAT", FacturasTests.Valor("SELECT descrip FROM prod_descriptor WHERE codigo = 'DESC-P1' AND descriptor = 1"))
    End Sub
End Class
