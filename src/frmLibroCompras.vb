' Loads purchase records between two chosen dates from the stored procedure libro_compra, shows
' them in a grid, and prints them as a report. A search fills the grid and enables the print
' button only when rows come back. Printing, or double-clicking a row for its detail, builds a
' report and shows it modally in the shared preview form. The report is then detached from that
' form and disposed.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmLibroCompras

    Private Sub BtoImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprime.Click
        Dim con As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("libro_compra", con)

        ' The procedure gets the full DateTime values, time of day included, while the report's
        ' desde and hasta parameters get only the date part.
        cmd.Parameters.Add("@d", SqlDbType.DateTime)
        cmd.Parameters("@d").Value = DateDesde.Value

        cmd.Parameters.Add("@h", SqlDbType.DateTime)
        cmd.Parameters("@h").Value = DateHasta.Value

        cmd.CommandType = CommandType.StoredProcedure
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds, "libro_compra")
        Dim rp As New reportLibroCom
        rp.SetDataSource(ds)
        ' The single quotes make the file name a text constant inside the report formula.
        rp.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        rp.SetParameterValue("desde", DateDesde.Value.Date)
        rp.SetParameterValue("hasta", DateHasta.Value.Date)

        frmImprimirVista.ReportVista.ReportSource = rp
        frmImprimirVista.ShowDialog()
        ' Detaching before Close and Dispose keeps the shared viewer from holding a disposed
        ' report when the form is shown again.
        frmImprimirVista.ReportVista.ReportSource = Nothing
        rp.Close()
        rp.Dispose()
    End Sub
    Public Sub buscar()

        Dim con As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("libro_compra", con)

        cmd.Parameters.Add("@d", SqlDbType.DateTime)
        cmd.Parameters("@d").Value = DateDesde.Value

        cmd.Parameters.Add("@h", SqlDbType.DateTime)
        cmd.Parameters("@h").Value = DateHasta.Value

        cmd.CommandType = CommandType.StoredProcedure
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds, "libro_compra")

        ' With no rows, the grid keeps its previous data and the print button keeps its current
        ' state.
        If ds.Tables("libro_compra").Rows.Count > 0 Then
            With Datadetalle
                .DataSource = ds.Tables("libro_compra")
            End With

            BtoImprime.Enabled = True
        Else
            MsgBox("No Existen Datos para Rango solicitado", MsgBoxStyle.Exclamation, "Libro compras")
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub BtoBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoBuscar.Click
        buscar()
    End Sub

    Private Sub Datadetalle_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datadetalle.CellDoubleClick

        Try

            Dim fila As Integer
            ' Column 3 is read as the number and column 1 as a date whose year becomes @ano. For
            ' example, a row dated 15/03/2021 with number 120 sends @num=120 and @ano=2021.
            fila = Datadetalle.CurrentCellAddress.Y
            Dim num As Integer = CInt(Datadetalle.Item(3, fila).Value)
            Dim annio As Integer = Year(CDate(Datadetalle.Item(1, fila).Value))

            Dim con As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("detalle_compra", con)

            cmd.Parameters.Add("@num", SqlDbType.Int)
            cmd.Parameters("@num").Value = num

            cmd.Parameters.Add("@ano", SqlDbType.Int)
            cmd.Parameters("@ano").Value = annio

            cmd.CommandType = CommandType.StoredProcedure
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "detalle_compra")


            Dim rp As New reportDetalleCompra
            rp.SetDataSource(ds)

            frmImprimirVista.ReportVista.ReportSource = rp
            frmImprimirVista.ShowDialog()
            frmImprimirVista.ReportVista.ReportSource = Nothing
            rp.Close()
            rp.Dispose()

        Catch ex As Exception
            ' A failure here, such as an empty or non-numeric cell in CInt or CDate, shows a
            ' message box instead of ending the handler unhandled.
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try


    End Sub

 
End Class
End Namespace
