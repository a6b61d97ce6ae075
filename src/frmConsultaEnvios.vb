' On load, the form runs the stored procedure "resultados", filtered by the state and document
' type held in variables, and shows the rows in the Dataenvios grid. Double-clicking a row copies
' its first column into variables.mnumint and closes the form. The caller therefore reads the
' selection from that shared module after the form closes.
Imports System.Data.SqlClient
Namespace Renvalio
Public Class frmConsultaEnvios
    
    Private Sub frmConsultaEnvios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tblenvios As New DataSet
        Dim conn As SqlConnection = getConnection()
        Dim OCommand As New SqlCommand("resultados", conn)
        OCommand.Parameters.Add("@estado", SqlDbType.Char, 15)
        OCommand.Parameters("@estado").Value = variables.mestado

        OCommand.Parameters.Add("@tipdoc", SqlDbType.Int)
        OCommand.Parameters("@tipdoc").Value = variables.mtipdoc


        Dim tblenvio As New DataTable

        OCommand.Connection = conn
        OCommand.CommandType = CommandType.StoredProcedure

        tblenvio.TableName = "envios"

        Try
            ' ExecuteReader needs an already open connection, so getConnection must return one
            ' open.
            tblenvio.Load(OCommand.ExecuteReader())
            Dim ODataAdapter As New SqlDataAdapter(OCommand)
            Dataenvios.DataSource = tblenvio
            ODataAdapter.Fill(tblenvios, "envios")
        Catch Err As Exception
            ' Only the message is kept; the original exception type and stack trace are lost.
            Throw New ApplicationException(Err.Message.ToString)
        Finally
            conn.Close()
        End Try

    End Sub

    Private Sub Dataenvios_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Dataenvios.CellDoubleClick
        Dim r As Integer
        Try

            ' Y is the row index of the current cell, which the double-click has just set.
            r = Dataenvios.CurrentCellAddress.Y
            ' Column 0 is numint in the designer's column order; a null or non-numeric cell
            ' throws here.
            variables.mnumint = CInt(Dataenvios.Item(0, r).Value)
        Catch ex As Exception
            MsgBox("No existen datos para Busqueda", MsgBoxStyle.Critical, "Error")
        End Try
        ' The form closes even after an error, and mnumint then keeps its earlier value.
        Me.Close()
    End Sub
End Class
End Namespace
