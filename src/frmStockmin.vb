' Lists warehouses from the "modulos" stored procedure in CboDestino when the form loads. Printing
' runs SpStockCritico for the selected warehouse, binds the result to a stock report and opens it
' in a modal preview. The combo's "bodega" value is the integer sent to the procedure, and its
' display text is used in the report.
Imports system.Data.SqlClient
Namespace Renvalio
Public Class frmStockmin

    Private Sub frmStockmin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim cnn As SqlConnection = getConnection()
        Dim dt As New DataTable
        Dim cmd As New SqlClient.SqlCommand("modulos", cnn)
        Dim dr As SqlDataReader
        cmd.Parameters.Add("@xbusq", SqlDbType.Int)
        cmd.Parameters("@xbusq").Value = 1
        cmd.Connection = cnn
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "recintos"
        ' ExecuteReader needs an open connection, so getConnection must hand one back already
        ' opened.
        dr = cmd.ExecuteReader
        dt.Load(dr)
        dr.Close()
        cnn.Close()
        ' The result set must have "descrip" and "bodega" columns, and BtoImprimir_Click reads
        ' "bodega" as SelectedValue.
        With CboDestino
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With

    End Sub

    Private Sub BtoImprimir_Click(sender As System.Object, e As System.EventArgs) Handles BtoImprimir.Click

        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpStockCritico", cnn)
        cmd.Parameters.Add("@bodega", SqlDbType.Int)
        cmd.Parameters("@bodega").Value = CboDestino.SelectedValue
        cmd.CommandType = CommandType.StoredProcedure
        Dim ad As New SqlClient.SqlDataAdapter(cmd)
        Dim ds As New DataSet
        ' Fill leaves an already open connection open, which is why cnn is closed explicitly
        ' afterwards.
        ad.Fill(ds, "StockCritico")
        cnn.Close()
        Dim rpt As New reportStockMinimo
        rpt.SetDataSource(ds)
        ' Formula text uses report formula syntax, so the single quotes make it a string literal.
        rpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        ' Passes the warehouse display name, not its number, so the report shows a readable label.
        rpt.SetParameterValue("bodega", CboDestino.Text)

        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Close()

    End Sub
End Class
End Namespace
