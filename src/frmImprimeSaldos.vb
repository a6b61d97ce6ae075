' Lets the user pick a warehouse and print either a balance report or an accumulated-balance
' report for it. On load, the warehouse combo is filled from the "modulos" stored procedure. On
' print, the checked radio button selects the stored procedure and the Crystal report class, and
' the combo's value is passed as @bodega. The filled DataSet is then shown modally in the shared
' frmImprimirVista viewer, and the report is released afterwards.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmImprimeSaldos

    Private Sub frmImprimeSaldos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Rbozeta.Checked = True
        Dim cn As SqlConnection = getConnection()
        Dim dt As New DataTable
        ' @xbusq is fixed at 1, and the rows returned must carry the "descrip" and "bodega"
        ' columns that the combo binds to below.
        Dim cm As New SqlCommand("modulos", cn)
        cm.Parameters.Add("@xbusq", SqlDbType.Int)
        cm.Parameters("@xbusq").Value = 1
        cm.Connection = cn
        cm.CommandType = CommandType.StoredProcedure
        dt.TableName = "recintos"
        dt.Load(cm.ExecuteReader)
        With Me.CboDestino
            .DataSource = dt
            .DisplayMember = "descrip"
            .ValueMember = "bodega"
        End With
    End Sub
    Private Sub BtoImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImprimir.Click
        If Me.Rbozeta.Checked = True Then
            Dim conn2 As SqlConnection
            conn2 = getConnection()
            Dim cm As New SqlCommand("SpSaldos", conn2)
            cm.Parameters.Add("@bodega", SqlDbType.Int)
            ' SelectedValue holds the "bodega" column of the chosen row, because ValueMember was
            ' set to it on load.
            cm.Parameters("@bodega").Value = Me.CboDestino.SelectedValue
            cm.CommandType = CommandType.StoredProcedure
            Dim da As New SqlDataAdapter(cm)
            Dim dataset As New DataSet
            da.Fill(dataset, "SpSaldos")
            Dim reporte As New ReporSaldos
            reporte.SetDataSource(dataset)
            ' The single quotes make the Crystal formula a string literal, so the report receives
            ' the image file name as text.
            reporte.DataDefinition.FormulaFields.Item("empresa").Text = "'empresa.JPG'"
            frmImprimirVista.ReportVista.ReportSource = reporte
            frmImprimirVista.ShowDialog()
            ' The report is detached from the viewer before Close and Dispose, so the reused
            ' viewer form does not keep a disposed report for its next showing.
            frmImprimirVista.ReportVista.ReportSource = Nothing
            reporte.Close()
            reporte.Dispose()
        End If
        If Me.Rbocod.Checked = True Then
            Dim conn2 As SqlConnection
            conn2 = getConnection()
            Dim cm As New SqlCommand("SpSaldosAcumulados", conn2)
            cm.Parameters.Add("@bodega", SqlDbType.Int)
            cm.Parameters("@bodega").Value = Me.CboDestino.SelectedValue
            cm.CommandType = CommandType.StoredProcedure
            Dim da As New SqlDataAdapter(cm)
            Dim dataset As New DataSet
            da.Fill(dataset, "SpsaldosAcumulados")
            Dim reporte As New reporSaldosAcumulados
            reporte.SetDataSource(dataset)
            reporte.DataDefinition.FormulaFields.Item("empresa").Text = "'empresa.JPG'"
            frmImprimirVista.ReportVista.ReportSource = reporte
            frmImprimirVista.ShowDialog()
            frmImprimirVista.ReportVista.ReportSource = Nothing
            reporte.Close()
            reporte.Dispose()
        End If

    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
