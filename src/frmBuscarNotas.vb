' Lets the user pick a pending sales note. On load, the stored procedure Spbuscanotapendiente
' fills dvw, which is bound to the grid. Typing narrows that shared view, and a double-click
' copies the row's first cell into mnota and closes the form.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmBuscarNotas
    Dim empresa, direccion_empresa, rut_empresa As String
    Dim ley18211 As Decimal
    Private dvw As DataView
    Private Sub frmBuscarNotas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checked first so typing filters by default.
        Rbnombre.Checked = True
        detalle()
    End Sub
    Sub detalle()
        Try
            Dim ds As New DataSet
            Dim cn As SqlConnection = getConnection()
            Dim resul As New DataTable
            Dim dta As SqlDataAdapter
            Dim dt As New DataTable
            Dim cmd As New SqlCommand("Spbuscanotapendiente", cn)
            cmd.CommandType = CommandType.StoredProcedure
            dta = New SqlDataAdapter(cmd)
            dta.Fill(ds, "detalle")
            ' Kept so that typing can refilter these rows without querying again.
            dvw = ds.Tables(0).DefaultView
            Datanotaspen.DataSource = dvw
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Auxiliares Pendientes")
        End Try
    End Sub
    Private Sub Datanotaspen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Datanotaspen.DoubleClick
        Try
            Dim fila As Integer
            ' This is -1 when there is no current cell, which leads to the message branch.
            fila = Datanotaspen.CurrentCellAddress.Y
            If fila >= 0 Then
                mnota = Datanotaspen.Item(0, fila).Value
            Else
                MsgBox("Debe Seleccionar Nota de Venta Válido", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Notas de Ventas")
            End If
        Catch w As Exception
            MsgBox(w.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Notas de Ventas")
        End Try
        ' Runs on every path, so mnota stays unchanged after an error or when nothing is selected.
        Me.Close()
    End Sub
    Private Sub Txtbuscar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtbuscar.TextChanged
        ' Or lets emptied text reapply the filter as '%%', which shows the rows again.
        If Txtbuscar.Text <> "" Or dvw.Count > 0 Then


            If Rbnombre.Checked Then
                If Txtbuscar.Text.Trim = "'" Then
                    MsgBox("Caracter no Valido", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dato no Valido")
                    Exit Sub
                End If
                ' Doubling quotes keeps the literal closed, e.g. O'K becomes 'O''K'.
                dvw.RowFilter = "iso Like '%" & Txtbuscar.Text.Replace("'", "''") & "%'"
            End If

            Datanotaspen.DataSource = dvw
        End If

    End Sub
End Class
End Namespace
