' Lets the user pick a warehouse, a date range and a positive number, then runs the SpMaximos
' stored procedure and shows the result in a report preview. On load, the warehouse combo is
' filled from the "modulos" procedure, and its selected bodega value is later sent as @bodega.
' Keystrokes in the number box pass through clValida.NumeroEnt, and the box warns when it is left
' empty.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmProductosMaximo
    Dim clValida As New ClValidacion.ValidaTexts
    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click

        ' Val gives 0 for blank or non-numeric text, so "", "abc" and "-3" all stop here, while
        ' "5" passes.
        If Val(Txtmaximo.Text) <= 0 Then
            MsgBox("Debe Ingresar Valor Mayor a 0", MsgBoxStyle.Exclamation, "Renvalio-SVe")
            Txtmaximo.Focus()
            Return
        End If

        Dim myConnection As SqlConnection = getConnection()
        Dim SqlCmd As New SqlCommand("SpMaximos", myConnection)
        SqlCmd.Parameters.Add("@bodega", SqlDbType.Int)
        SqlCmd.Parameters.Add("@d", SqlDbType.DateTime)
        SqlCmd.Parameters.Add("@h", SqlDbType.DateTime)
        SqlCmd.Parameters.Add("@numero", SqlDbType.Int)

        SqlCmd.Parameters("@bodega").Value = CboDestino.SelectedValue
        SqlCmd.Parameters("@d").Value = DateDesde.Value
        SqlCmd.Parameters("@h").Value = DateHasta.Value
        ' An empty box or a value not above zero is rejected above. The text is converted to Int
        ' when the command runs.
        SqlCmd.Parameters("@numero").Value = Txtmaximo.Text
        SqlCmd.CommandType = CommandType.StoredProcedure

        Dim da As SqlDataAdapter
        Dim ds As DataSet
        da = New SqlDataAdapter(SqlCmd)
        ds = New DataSet
        da.Fill(ds, "SpCostoVentasMarcas")

        Dim cr As New reportVestasMarcas
        cr.SetDataSource(ds)


        cr.DataDefinition.FormulaFields.Item("empresa").Text = "'empresa.JPG'"
        ' The report parameters get only the date part, while the procedure received the full
        ' DateTime values, time of day included.
        cr.SetParameterValue("d", DateDesde.Value.Date)
        cr.SetParameterValue("h", DateHasta.Value.Date)

        frmImprimirVista.ReportVista.ReportSource = cr

        ' ShowDialog blocks until the preview window is closed.
        frmImprimirVista.ShowDialog()

    End Sub

    Private Sub frmInformeVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myConnection As SqlConnection = getConnection()
        Dim dt As New DataTable
        Dim sql As New SqlClient.SqlCommand("modulos", myConnection)
        sql.Parameters.Add("@xbusq", SqlDbType.Int)
        ' @xbusq = 1 selects the rows that fill the warehouse list, shown by descrip and keyed by
        ' bodega.
        sql.Parameters("@xbusq").Value = 1
        sql.Connection = myConnection
        sql.CommandType = CommandType.StoredProcedure
        dt.TableName = "recintos"
        dt.Load(sql.ExecuteReader)
        With Me.CboDestino
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()


    End Sub

    Private Sub Txtmaximo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtmaximo.KeyPress
        clValida.NumeroEnt(e, Txtmaximo)

    End Sub

    Private Sub Txtmaximo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtmaximo.Validating
        ' Only a blank box raises this warning, and e.Cancel is left unset. A "0" is caught later,
        ' when printing.
        If Txtmaximo.Text = "" Then
            MsgBox("Debe Ingresar Valor Mayor a 0", MsgBoxStyle.Exclamation, "Renvalio-SVe")
            Txtmaximo.Focus()
            Return
        End If
    End Sub
End Class
End Namespace
