' Fills two combos when the form loads: warehouses from "modulos", with value 2 preselected, and
' categories from SpSupraFamilias. Printing passes the selected warehouse, the date range and the
' selected category to SpUtilidadCategorias and binds the "Utilidades" table to a report. The
' category text and the dates are passed as report parameters, and the report opens in the modal
' preview form. The ValueMember of each combo supplies the integer parameter sent to the
' procedure.
Imports system.Data.SqlClient
Namespace Renvalio
Public Class frmUtilidadesCategorias

    Private Sub frmCategorias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim cnn As SqlConnection = getConnection()
        Dim dt As New DataTable
        Dim cmd As New SqlClient.SqlCommand("modulos", cnn)
        Dim dr As SqlDataReader
        cmd.Parameters.Add("@xbusq", SqlDbType.Int)
        cmd.Parameters("@xbusq").Value = 1
        cmd.Connection = cnn
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "recintos"
        dr = cmd.ExecuteReader
        dt.Load(dr)
        With CboDestino
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
            ' This selects the row whose "bodega" column equals 2, so it relies on the DataSource
            ' having been bound just above.
            .SelectedValue = 2
        End With
        ' Categories are loaded during Load, so cbomarca already has a SelectedValue for
        ' @categoria before printing.
        categorias()
    End Sub

    Private Sub BtoImprimir_Click(sender As System.Object, e As System.EventArgs) Handles BtoImprimir.Click
        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand("SpUtilidadCategorias", cnn)
        cmd.Parameters.Add("@bodega", SqlDbType.Int)
        cmd.Parameters.Add("@d", SqlDbType.DateTime)
        cmd.Parameters.Add("@h", SqlDbType.DateTime)
        cmd.Parameters.Add("@categoria", SqlDbType.Int)
        cmd.Parameters("@bodega").Value = CboDestino.SelectedValue
        ' DateTimePicker.Value keeps the time of day, so the procedure gets the full timestamps,
        ' for example 14:30 on each chosen day.
        cmd.Parameters("@d").Value = DateDesde.Value
        cmd.Parameters("@h").Value = DateHasta.Value
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters("@categoria").Value = cbomarca.SelectedValue
        Dim ad As New SqlClient.SqlDataAdapter(cmd)
        Dim ds As New DataSet
        ad.Fill(ds, "Utilidades")
        Dim rpt As New reportUtiludadesCategorias
        rpt.SetDataSource(ds)
        rpt.SetParameterValue("categoria", cbomarca.Text)
        ' The report parameters use only the date part, so the printed range drops the time of day
        ' sent to the query.
        rpt.SetParameterValue("d", DateDesde.Value.Date)
        rpt.SetParameterValue("h", DateHasta.Value.Date)
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
    End Sub
    Sub categorias()

        Dim cnn As SqlConnection = getConnection()
        Dim dt As New DataTable
        Dim cmd As New SqlClient.SqlCommand("SpSupraFamilias", cnn)
        Dim dr As SqlDataReader
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "Medidas"
        dr = cmd.ExecuteReader
        dt.Load(dr)
        With cbomarca
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "codigo"

        End With

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Close()

    End Sub
End Class
End Namespace
