' Builds a sales analysis report from the SpVentasMarcas stored procedure and shows it in a
' preview dialog. The print handler takes a query mode from the radio buttons and passes it with
' the date range to the procedure. It fills a DataSet, binds it to the AnalisisMarca report and
' sets the report's formula and parameters. It then shows the preview form modally and releases
' the report once that dialog closes.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmAnalisis

    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click
        Dim tipo As Integer = 0
        Dim c_titulo As String = ""
        Dim conn As SqlConnection
        Dim cmd As SqlCommand
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Dim rpt As AnalisisMarca

        conn = getConnection()
        cmd = New SqlCommand("SpVentasMarcas", conn)
        cmd.Parameters.Add("@consulta", SqlDbType.Int)
        cmd.Parameters.Add("@d", SqlDbType.DateTime)
        cmd.Parameters.Add("@h", SqlDbType.DateTime)
        cmd.Parameters("@d").Value = DateDesde.Value
        cmd.Parameters("@h").Value = DateHasta.Value
        ' Each checked radio button sets the mode, title and tipo. If none is checked, @consulta
        ' gets no value, tipo stays 0 and the title stays empty.
        If Rmarcas.Checked = True Then
            cmd.Parameters("@consulta").Value = 1
            c_titulo = "VENTAS POR MARCAS"
            tipo = 1
        End If
        If Rcate.Checked = True Then
            cmd.Parameters("@consulta").Value = 2
            c_titulo = "VENTAS POR CATEGORIA"
            tipo = 2
        End If
        If Rcliente.Checked = True Then
            cmd.Parameters("@consulta").Value = 3
            c_titulo = "VENTAS POR CLIENTES"
            tipo = 3
        End If
        cmd.CommandType = CommandType.StoredProcedure
        da = New SqlDataAdapter(cmd)
        ds = New DataSet
        da.Fill(ds, "SpVentasMarcas")
        rpt = New AnalisisMarca

        rpt.SetDataSource(ds)
        ' The inner single quotes make the formula text a string literal naming the image file.
        Dim c_empresa As String = "'empresa.JPG'"

        rpt.DataDefinition.FormulaFields("empresa").Text = c_empresa

        rpt.SetParameterValue("TITULO", c_titulo)
        rpt.SetParameterValue("tipo", tipo)
        ' The report gets only the date parts, while the procedure received the full DateTime
        ' values including their time.
        rpt.SetParameterValue("desde", DateDesde.Value.Date)
        rpt.SetParameterValue("hasta", DateHasta.Value.Date)
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
        ' Clearing the source keeps the preview form, which outlives this call, from referring to
        ' the report that is closed and disposed next.
        frmImprimirVista.ReportVista.ReportSource = Nothing
        rpt.Close()
        rpt.Dispose()
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
