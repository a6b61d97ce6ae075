' Lets the user choose a document type from the documentos table, then opens the Enviodocumentos
' dialog. Loading fills the combo box, and accepting stores the chosen id in variables.tiposal
' before the dialog is shown.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmtiposDocumentos

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tt As New DataTable
        Dim con As SqlClient.SqlConnection
        con = getConnection()
        Try
        Dim com As New SqlClient.SqlCommand
        com.Connection = con
        com.CommandText = ("select * from documentos ")
        tt.TableName = "vendedor"
        ' Every row and column is loaded. The binding below needs the nombre and documentos
        ' columns to exist in the result.
        tt.Load(com.ExecuteReader)
        With cbodocumentos
            .DataSource = tt
            .DisplayMember = "nombre"
            .ValueMember = "documentos"
        End With
        Finally
            ' The connection closes even when the query or the binding throws.
            con.Close()
        End Try
    End Sub

    Private Sub btocancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btocancelar.Click
        Me.Close()
    End Sub

    Private Sub btoaceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btoaceptar.Click
        ' If no item is selected, SelectedValue is Nothing and CInt turns it into 0.
        variables.tiposal = CInt(cbodocumentos.SelectedValue)

        Dim Enviidocu As New Enviodocumentos
        Enviidocu.ShowDialog()
        ' ShowDialog returns only when the dialog closes. A form shown modally is not disposed on
        ' close, so it is disposed here.
        Enviidocu.Dispose()

    End Sub

    Private Sub cbodocumentos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbodocumentos.SelectedIndexChanged

    End Sub
End Class
End Namespace
