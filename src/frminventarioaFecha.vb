Imports System.Data.SqlClient

Namespace Renvalio
Public Class frminventarioaFecha

    ''' <summary>
    ''' Runs the stored procedure with the cutoff date and the selected warehouse, then binds the
    ''' result to the report and shows it modally; only the cutoff date filters the query, while the
    ''' from date only reaches the report.
    ''' </summary>
    Private Sub BtoImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprime.Click

        Dim cnn = getConnection()

        Dim cms = New SqlClient.SqlCommand("Invertario_a", cnn)
        cms.Parameters.Add("@h", SqlDbType.DateTime)
        cms.Parameters.Add("@bodega", SqlDbType.Int)
        cms.Parameters("@h").Value = DateHasta.Value
        ' This is the "bodega" value bound to the combo when the form loads.
        cms.Parameters("@bodega").Value = CboDestino.SelectedValue
        cms.CommandType = CommandType.StoredProcedure
        Dim ad = New SqlClient.SqlDataAdapter(cms)
      

        Dim ds1 = New DataSet
        ad.Fill(ds1, "Invertario_a")
        Dim report = New reportInventarioA()
        report.SetDataSource(ds1)
        ' The quotes inside the text make the formula evaluate to a string literal.
        report.DataDefinition.FormulaFields("empresa").Text = "'empresa.JPG'"
        report.SetParameterValue("desde", DateDesde.Value.Date)
        report.SetParameterValue("hasta", DateHasta.Value.Date)
        frmImprimirVista.ReportVista.ReportSource = report
        frmImprimirVista.ShowDialog()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frminventarioaFecha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cnn = getConnection()
        Dim table = New DataTable


        Dim cmd As New SqlCommand("modulos", cnn)
        cmd.Parameters.Add("@xbusq", SqlDbType.Int)
        cmd.Parameters("@xbusq").Value = 1
        cmd.Connection = cnn
        cmd.CommandType = CommandType.StoredProcedure

        table.TableName = "recintos"
        ' ExecuteReader needs an already open connection, so this relies on getConnection
        ' returning one open.
        table.Load(cmd.ExecuteReader)


        ' The combo shows each row's descrip but yields its bodega, which the print handler sends
        ' as @bodega.
        With CboDestino
            .DataSource = table
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With
    End Sub

End Class
End Namespace
