' Loads the rows from stored procedure SpPendienteDetalle into the Datanotaspen grid when the form
' opens. Double-clicking a row copies that row's first column into mnota, then closes the form.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmpendientesDetalle

    Private Sub frmpendientesDetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn1 As SqlConnection = Nothing
        Try
            Dim da As SqlDataAdapter
            Dim cm As SqlCommand
            cn1 = getConnection()
            Dim dt1 As DataTable
            Dim dt2 As DataTable
            Dim dtnotas As New DataTable
            Dim dtitem As New DataTable

            cm = New SqlCommand("SpPendienteDetalle", cn1)
            cm.CommandType = CommandType.StoredProcedure

            dtnotas.TableName = "detallenota"
            dtitem.TableName = "deitem"

            dtnotas.Load(cm.ExecuteReader())
            dtitem.Load(cm.ExecuteReader())

            da = New SqlDataAdapter(cm)
            dt1 = dtnotas
            dt2 = dtnotas
            ' Only the detallenota table is bound to the grid.
            Datanotaspen.DataSource = dtnotas

            cn1.Close()

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "Auxiliares Pendientes")
        Finally
            ' Repeating Close here also covers the error path; closing an already closed
            ' SqlConnection does nothing.
            If cn1 IsNot Nothing Then cn1.Close()
        End Try
    End Sub

    Private Sub Datanotaspen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datanotaspen.DoubleClick
        Dim intnotas As Integer
        Try
            ' Y is the current row index, or -1 when the grid has no current cell, which leads to
            ' the warning below.
            intnotas = Datanotaspen.CurrentCellAddress.Y
            If intnotas >= 0 Then
                mnota = CStr(Datanotaspen.Item(0, intnotas).Value)
            Else
                MsgBox("Debe Seleccinar N°Auxiliar Valido", vbExclamation + vbOKOnly, "Auxiliares Pendientes")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "Auxiliares Pendientes")
        End Try
        ' The form closes in every case, even after the warning or an exception, leaving mnota
        ' unchanged then.
        Me.Close()
    End Sub

    Private Sub Btocerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btocerrar.Click
        Me.Close()
    End Sub
End Class
End Namespace
