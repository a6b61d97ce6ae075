' A Windows form whose load handler fills a warehouse combo box from the modulos stored procedure.
' Its print button runs SpCostoVentas for the chosen warehouse and date range, binds the result to
' a reportCostoVentas report and shows that report modally in frmImprimirVista. The combo must be
' filled before printing, because its selected value becomes the @bodega parameter.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmInformeVentas
    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click

        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("SpCostoVentas", cn)
        cm.Parameters.Add("@bodega", SqlDbType.Int)
        cm.Parameters.Add("@d", SqlDbType.DateTime)
        cm.Parameters.Add("@h", SqlDbType.DateTime)
        cm.Parameters("@bodega").Value = CboDestino.SelectedValue
        cm.Parameters("@d").Value = DateDesde.Value
        cm.Parameters("@h").Value = DateHasta.Value
        cm.CommandType = CommandType.StoredProcedure
        Dim da As New SqlDataAdapter(cm)
        Dim ds As New DataSet
        ' Fill opens a closed connection itself and closes it afterwards.
        da.Fill(ds, "CostoVentas")

        Dim informe As New reportCostoVentas()
        informe.SetDataSource(ds)
        informe.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        ' The .Date values drop the time of day for the report parameters, while the procedure
        ' gets the full picker values.
        informe.SetParameterValue("d", DateDesde.Value.Date)
        informe.SetParameterValue("h", DateHasta.Value.Date)
        frmImprimirVista.ReportVista.ReportSource = informe
        frmImprimirVista.ShowDialog()

    End Sub

    Private Sub frmInformeVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As SqlConnection = getConnection()
        Dim tb As New DataTable
        Dim cm As New SqlCommand("modulos", cn)
        cm.Parameters.Add("@xbusq", SqlDbType.Int)
        cm.Parameters("@xbusq").Value = 1
        cm.Connection = cn
        cm.CommandType = CommandType.StoredProcedure
        tb.TableName = "recintos"
        tb.Load(cm.ExecuteReader())
        With CboDestino
            .DataSource = tb
            .DisplayMember = "descrip"
            ' The bodega column, not descrip, is what the print handler sends as @bodega.
            .ValueMember = "bodega"
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
End Namespace
