' Builds a print preview of an auxiliary document. The typed number feeds two stored procedures
' whose rows fill one shared DataSet as the cabecera and detalle tables, and the Imprimir_Auxiliar
' report binds to that DataSet. The report is shown modally in frmImprimirVista, then detached and
' disposed once the dialog closes.
Namespace Renvalio
Public Class frmImprimeAuxiliar

    ''' <summary>
    ''' Prints the auxiliary document whose number is typed. The text is converted to Int before
    ''' the commands are built; empty or non-numeric input shows a message and prints nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cnx As SqlClient.SqlConnection = getConnection()
        Dim cmd As SqlClient.SqlCommand
        Dim cmd1 As SqlClient.SqlCommand
        Dim cmd2 As SqlClient.SqlCommand
        Dim numero As Integer

        If Not Integer.TryParse(Txtnumero.Text, numero) Then
            MsgBox("Número inválido", MsgBoxStyle.Exclamation, "Sistema")
            Exit Sub
        End If

        ' The header and detail procedures get the same @x_factura value, so both tables describe
        ' one document.
        cmd = New SqlClient.SqlCommand("imprimir_Decsalida", cnx)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@x_factura", SqlDbType.Int)
        cmd.Parameters("@x_factura").Value = numero

        Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd)

        cmd1 = New SqlClient.SqlCommand("imprimir_Decdetalle", cnx)
        cmd1.CommandType = CommandType.StoredProcedure
        cmd1.Parameters.Add("@x_factura", SqlDbType.Int)
        cmd1.Parameters("@x_factura").Value = numero

        Dim da1 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd1)

        cmd2 = New SqlClient.SqlCommand("datos_empresa", cnx)
        cmd2.CommandType = CommandType.StoredProcedure

        Dim da2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd2)


        Dim ds As DataSet = New DataSet

        ' The report's data source sees the table names passed to Fill, and a data adapter opens
        ' and closes a closed connection itself during Fill.
        da.Fill(ds, "cabecera")
        da1.Fill(ds, "detalle")

        Dim rpt As Imprimir_Auxiliar = New Imprimir_Auxiliar()

        rpt.SetDataSource(ds)

        frmImprimirVista.ReportVista.ReportSource = rpt
        frmImprimirVista.ShowDialog()
        ' Clearing the viewer's source before Dispose stops the shared viewer form from keeping a
        ' reference to the disposed report.
        frmImprimirVista.ReportVista.ReportSource = Nothing
        rpt.Dispose()


    End Sub
End Class
End Namespace
