' Sends the text typed in Txtzeta as @zeta to the stored procedure SpBorraTraspaso, then shows a
' confirmation message; the Load handler does nothing.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmborrarDoc

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Using blocks close the command and connection even if ExecuteScalar throws, and in
        ' that case the message below is not shown.
        Using conn As SqlConnection = getConnection()

        Using comm As New SqlCommand("SpBorraTraspaso", conn)
        comm.CommandType = CommandType.StoredProcedure
        Dim param As SqlParameter = comm.Parameters.AddWithValue("@zeta", Txtzeta.Text)
        comm.ExecuteScalar()
        comm.Dispose()
        End Using
        End Using

        Dim mensaje As String = ""
        Dim titulo As String = "Renvalio-SVE"
        Dim style = MsgBoxStyle.Information

        mensaje = "Eliminación  Realizada"
        MsgBox(mensaje, style, titulo)

    End Sub

    Private Sub frmborrarDoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
