Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmCambiarZeta

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim conn As SqlConnection = getConnection()
        Dim comm As New SqlCommand("SpCambioTraspaso", conn)
        comm.CommandType = CommandType.StoredProcedure
        Dim param As SqlParameter = comm.Parameters.AddWithValue("@zeta", Txtzeta.Text)
        ' @tipo gets the box's text, a list entry picked or typed, a string such as "103", not a number.
        param = comm.Parameters.AddWithValue("@tipo", Cbotipotraspaso.Text)
        Try
            comm.ExecuteScalar()
        Finally
            comm.Dispose()
            conn.Close()
        End Try
        MsgBox("Cambio Realizado", MsgBoxStyle.Information, "Renvalio-SVE")
    End Sub

    Private Sub frmCambiarZeta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This sets only the editable text (no list entry is picked); @tipo takes it unless a type is picked or typed.
        Cbotipotraspaso.SelectedText = "Seleccione"
    End Sub
End Class
End Namespace
