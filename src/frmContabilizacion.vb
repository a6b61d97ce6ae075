' Loads accounting rows for a date range and sends them one by one to a posting procedure.
' BuscarRegistros fills the shared DataSet table "contabiliza" from SpContabilizacion, binds it to
' the grid, and enables the send button only when rows came back. BtoEnviadbs_Click reads that
' same table, so it must follow a successful search. When every row has been posted, it unbinds
' the grid and drops the table.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmContabilizacion
    Dim dst As New DataSet
    Dim dvw As DataView

    Private Sub BtoBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoBuscar.Click
        ' Fill appends to an existing table, so all tables are cleared first. Otherwise a repeated
        ' search would stack old and new rows.
        If dst.Tables.Count > 0 Then
            dst.Tables.Clear()
            BuscarRegistros()
        Else
            BuscarRegistros()
        End If
    End Sub

    Sub BuscarRegistros()
        Try
            Dim conectar As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("SpContabilizacion", conectar)
            cmd.Parameters.Add("@d", SqlDbType.DateTime)
            cmd.Parameters.Item("@d").Value = DateDesde.Value
            cmd.Parameters.Add("@h", SqlDbType.DateTime)
            cmd.Parameters.Item("@h").Value = DateHasta.Value
            cmd.CommandType = CommandType.StoredProcedure
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dst, "contabiliza")
            ' An empty result disables sending and clears the grid, so stale rows from an earlier
            ' search cannot be posted.
            If dst.Tables("contabiliza").Rows.Count > 0 Then
                BtoEnviadbs.Enabled = True
                With Dataconta
                    .DataSource = dst.Tables("contabiliza")
                End With
            Else
                BtoEnviadbs.Enabled = False
                Dataconta.DataSource = Nothing
                MsgBox("No Existen datos a Contabilizar...", MsgBoxStyle.Exclamation, "Contabilización IAS")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Contabilización IAS")
        End Try
    End Sub

    Private Sub BtoEnviadbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoEnviadbs.Click
        Dim dr As DataRow
        Try
            ' If one row fails, the loop stops; each row is removed from the table once sent,
            ' so retrying sends only the rows still pending.
            For Each dr In dst.Tables("contabiliza").Select()
                Dim conectar As SqlConnection = getConnection()
                Dim cmd As New SqlCommand("Sp_ContabiliazarDBS", conectar)
                cmd.CommandType = CommandType.StoredProcedure
                Dim paramold As SqlParameter
                paramold = cmd.Parameters.AddWithValue("@vTipoCuenta", dr("cTipCompCtble"))
                paramold = cmd.Parameters.AddWithValue("@vNumDocVenta", dr("iNumDocVenta"))
                paramold = cmd.Parameters.AddWithValue("@vCuenta", dr("cEle1_CtaCble"))
                paramold = cmd.Parameters.AddWithValue("@vElemento2", dr("cEle2_Sucursal"))
                paramold = cmd.Parameters.AddWithValue("@vElemento3", dr("cEle3_CodMU_DBS"))
                paramold = cmd.Parameters.AddWithValue("@vElemento4", dr("cEle4_Marca"))
                paramold = cmd.Parameters.AddWithValue("@vTipoEntrada", dr("cCargaDebCre"))
                paramold = cmd.Parameters.AddWithValue("@vMonto", dr("mciftotal"))
                paramold = cmd.Parameters.AddWithValue("@vMonedaDBS", dr("cCodMonedaDBS"))
                ' @vValor is sent as the fixed text "0" for every row.
                paramold = cmd.Parameters.AddWithValue("@vValor", "0")
                paramold = cmd.Parameters.AddWithValue("@vFechaVenta", dr("iFecha"))
                paramold = cmd.Parameters.AddWithValue("@xnumdoc", dr("docu"))
                cmd.ExecuteScalar()
                ' A row leaves the table only after its procedure call returns without an
                ' exception.
                dst.Tables("contabiliza").Rows.Remove(dr)
                cmd.Dispose()
            Next
            MsgBox("Contabilización Terminada...", MsgBoxStyle.Exclamation, "Contabilización IAS")
            BtoEnviadbs.Enabled = False
            Dataconta.DataSource = Nothing
            ' Dropping the table leaves the DataSet empty, so the next search starts from a fresh
            ' fill.
            dst.Tables.Remove("contabiliza")
        Catch ex As Exception
            MsgBox("Error al Contabilizar Intentelo Nuevamente...", MsgBoxStyle.Exclamation, "Contabilización IAS")
        End Try
    End Sub

    Private Sub frmContabilizacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
End Class
End Namespace
