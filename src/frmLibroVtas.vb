' Shows a sales-book report for a chosen date range. The print button runs the stored procedure
' Libro_Ventas with both date-picker values and fills a dataset table named libro_ventas. It binds
' that dataset to a ReportLibroVtas report, sets its date and tax parameters, and shows it modally
' in the shared frmImprimirVista viewer. The close button only closes this form.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmLibroVtas

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub BtoImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprime.Click
        Dim cn As SqlConnection
        Dim cms As SqlCommand

        cn = getConnection()

        cms = New SqlCommand("Libro_Ventas", cn)

        cms.Parameters.Add("@d", SqlDbType.DateTime)
        ' The procedure receives the full picker values, time of day included, while the report's
        ' desde and hasta parameters get only the date part.
        cms.Parameters("@d").Value = DateDesde.Value

        cms.Parameters.Add("@h", SqlDbType.DateTime)
        cms.Parameters("@h").Value = DateHasta.Value

        cms.CommandType = CommandType.StoredProcedure
        Dim da = New SqlDataAdapter(cms)
        Dim ds = New DataSet
        da.Fill(ds, "libro_ventas")

        If True Then
            Dim crystalRpt As ReportLibroVtas
            crystalRpt = New ReportLibroVtas
            crystalRpt.SetDataSource(ds)

            crystalRpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
            crystalRpt.SetParameterValue("desde", DateDesde.Value.Date)
            crystalRpt.SetParameterValue("hasta", DateHasta.Value.Date)
            crystalRpt.SetParameterValue("impuesto", impuesto)
            frmImprimirVista.ReportVista.ReportSource = crystalRpt
            frmImprimirVista.ShowDialog()
            ' The shared viewer's source is cleared after the modal dialog returns and before the
            ' report is closed and disposed, so the viewer keeps no reference to a disposed
            ' report.
            frmImprimirVista.ReportVista.ReportSource = Nothing
            crystalRpt.Close()
            crystalRpt.Dispose()
        End If

    End Sub
End Class
End Namespace
