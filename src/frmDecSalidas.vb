' Lists the rows returned by the buscar_docto stored procedure in a grid. Double-clicking a row
' stores that row's sixth column in mnumint and closes the form, so code running after the form
' closes can read the choice there.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmDecSalidas

    Private Sub frmDecSalidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsrecepcion As New DataSet
        Dim conx As SqlConnection = getConnection()
        Dim cms As New SqlCommand("buscar_docto", conx)
        Dim tabla As New DataTable
        Dim adp As SqlDataAdapter
        cms.Connection = conx
        cms.CommandType = CommandType.StoredProcedure
        tabla.TableName = "visar"
        Try
            ' ExecuteReader needs an open connection, so the connection from getConnection must
            ' already be open; the table is filled from this reader and bound to the grid.
            tabla.Load(cms.ExecuteReader())
            adp = New SqlDataAdapter(cms)
            Datafacturas.DataSource = tabla
            adp.Fill(dsrecepcion, "visar")
        Catch ex As Exception
            ' Only the message is carried over, so the original exception type and stack trace are
            ' lost to the caller.
            Throw New ApplicationException(ex.Message.ToString)
        Finally
            ' Runs on success and on failure, so the connection is released either way.
            conx.Close()
        End Try
    End Sub

    Private Sub Datafacturas_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datafacturas.CellDoubleClick
        Dim reng As Integer = Datafacturas.CurrentCellAddress.Y
        ' Column 5 is read by index, so reordering the grid's columns changes what mnumint
        ' receives.
        mnumint = Datafacturas(5, reng).Value
        Me.Close()
    End Sub
End Class
End Namespace
