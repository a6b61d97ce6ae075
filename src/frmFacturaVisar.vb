' Shows the rows returned by the buscar_docto stored procedure in a grid, and on a double-click
' saves the current row's first-column value in variables.mnumint and closes the form.
Namespace Renvalio
Public Class frmFacturaVisar
    Private Sub frmFacturaVisar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim motdset As New DataSet
        Dim mconn As SqlClient.SqlConnection = Module1.getConnection
        Dim mcomand As New SqlClient.SqlCommand("buscar_docto", mconn)
        Dim mdtable As New DataTable
        mcomand.Connection = mconn
        ' The command text is used as a procedure name, and no parameters are added.
        mcomand.CommandType = CommandType.StoredProcedure

        mdtable.TableName = "visar"
        Try
            ' This runs inside the Try, so a failure here still closes the connection.
            mdtable.Load(mcomand.ExecuteReader)
            Dim rdr As New SqlClient.SqlDataAdapter(mcomand)
            Datafacturas.DataSource = mdtable
            rdr.Fill(motdset, "visar")
        Finally
            mconn.Close()
        End Try
    End Sub

    Private Sub Datafacturas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datafacturas.CellDoubleClick
        Dim linea As Integer
        ' The row is read from the grid's current cell, not from the event arguments.
        linea = Datafacturas.CurrentCellAddress.Y
        ' CInt throws on an empty or non-numeric cell, so the form then stays open.
        variables.mnumint = CInt(Datafacturas.Item(0, linea).Value)
        Me.Close()
    End Sub
End Class
End Namespace
