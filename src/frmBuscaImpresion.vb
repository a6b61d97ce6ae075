' Lists documents of the type in tiposal, fetched through the Vista_doctos stored procedure, in
' the Dataprueba grid when the form loads; double-clicking a row stores that row's first-column
' value in mnumint and closes the form.
Imports System.Data.SqlClient

Namespace Renvalio
Public Class frmBuscaImpresion

    Private Sub frmBuscaImpresion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        listar()
    End Sub
    Sub listar()
        Dim ds = New DataSet
        Dim cn As SqlConnection
        cn = getConnection
        Dim da As SqlDataAdapter
        Dim cmd = New SqlCommand("Vista_doctos", cn)
        cmd.Parameters.Add("@tipodoc", SqlDbType.Int)
        cmd.Parameters("@tipodoc").Value = tiposal
        Dim dt = New DataTable
        cmd.Connection = cn
        cmd.CommandType = CommandType.StoredProcedure
        dt.TableName = "envios"
        Try
            ' ExecuteReader needs the connection already open, so getConnection has to return it
            ' open; the Finally block closes it.
            dt.Load(cmd.ExecuteReader)
            da = New SqlDataAdapter(cmd)
            Dataprueba.DataSource = dt
            da.Fill(ds, "envios")
        Catch ex As Exception
            ' Only the message is kept; the original exception type and stack trace are dropped.
            Throw New ApplicationException(ex.Message.ToString)
        Finally
            cn.Close()
        End Try
    End Sub


    Private Sub Dataprueba_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataprueba.CellDoubleClick
        Try
            ' Row of the current cell, so a double-click anywhere in a row selects that row.
            Dim j = Dataprueba.CurrentCellAddress.Y
            mnumint = Dataprueba.Item(0, j).Value
            Me.Close()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Zona Franca")
        End Try
    End Sub
End Class
End Namespace
