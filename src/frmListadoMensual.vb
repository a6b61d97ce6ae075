' Runs the SpMensual stored procedure for the year in Txtanio, either binding the rows to the grid
' or feeding them to a monthly sales report shown in a modal preview. Both buttons build the same
' command with the text as an integer @anio parameter, and the keypress handler passes that box's
' input through ValidaTexts.
Imports System.Data
Imports System.Data.SqlClient
Imports ClValidacion

Namespace Renvalio
Public Class frmListadoMensual
    Dim cvalidar As New ValidaTexts
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim da As SqlDataAdapter
        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpMensual", cnn)
        cmd.Parameters.Add("@anio", SqlDbType.Int)
        ' The text becomes an Int only when Fill runs the command, so an empty box fails there.
        cmd.Parameters("@anio").Value = Txtanio.Text
        cmd.CommandType = CommandType.StoredProcedure
        da = New SqlDataAdapter(cmd)
        Dim dst As New DataSet
        da.Fill(dst, "meses")
        With Dgmensual
            .DataSource = dst.Tables("meses")
        End With
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmListadoMensual_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Preloads the current year so either button works without typing.
        Txtanio.Text = Year(Date.Now)
    End Sub

    Private Sub Txtanio_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txtanio.KeyPress
        cvalidar.NumeroEnt(e, Txtanio)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim da As SqlDataAdapter
        Dim cnn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpMensual", cnn)

        cmd.Parameters.Add("@anio", SqlDbType.Int)
        cmd.Parameters("@anio").Value = Txtanio.Text
        cmd.CommandType = CommandType.StoredProcedure
        da = New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds, "SpMensual")
        Dim rpt As New reportVentasMensuales
        Dim valor As Integer
        valor = Txtanio.Text
        rpt.SetDataSource(ds)
        rpt.SetParameterValue("anio", valor)
        ' The single quotes make the formula a string literal holding the image file name.
        rpt.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
        ' Detaches the report from the shared viewer before the report is closed and disposed.
        frmImprimirVista.ReportVista.ReportSource = Nothing
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
End Namespace
