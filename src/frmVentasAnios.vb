Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' Loads sales grouped by year through the SpVanios stored procedure and previews them in the
''' shared print-preview window.
''' </summary>
Public Class frmVentasAnios
    ''' <summary>
    ''' Fill opens the connection itself if it is closed, then closes it again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'the first statement declares a connection object
        Dim sqlCon As SqlConnection = getConnection()

        'the second statement declares a command object and takes SP name and connection object as parameter
        Dim sqlCmd As SqlCommand = New SqlCommand("SpVanios", sqlCon)

        'the command type property sets the type to stored procedure
        sqlCmd.CommandType = CommandType.StoredProcedure

        'the data adapter runs the command
        Dim SqlAd As SqlDataAdapter = New SqlDataAdapter(sqlCmd)

        'dataset object where the results are saved
        Dim ds As DataSet = New DataSet

        'fill the dataset object with the stored procedure results
        SqlAd.Fill(ds, "Spvanios")

        'report object designed beforehand
        Dim Report As reportListadoAnios = New reportListadoAnios

        'set the stored procedure results as the report's data source
        Report.SetDataSource(ds)

        'show the report in the Crystal Reports viewer
        frmImprimirVista.ReportVista.ReportSource = Report
        ' ShowDialog blocks this handler until the preview window closes.
        frmImprimirVista.ShowDialog()
    End Sub
End Class
End Namespace
