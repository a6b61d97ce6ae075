' Helpers for stored-procedure calls: CrearComando builds a StoredProcedure command on the
' connection from Module1.getConnection. The caller sets its name and parameters, then passes the
' command to one of the execute helpers.
Imports System.Windows.Forms
Imports System.Data

Namespace Renvalio
Public Class CrearMetodo


    Public Shared Function CrearComando() As SqlClient.SqlCommand
        Dim comando As SqlClient.SqlCommand
        Dim conexion As New SqlClient.SqlConnection
        conexion = Module1.getConnection
        comando = New SqlClient.SqlCommand
        comando = conexion.CreateCommand
        comando.CommandType = CommandType.StoredProcedure
        Return comando
    End Function
    Public Shared Function EjecutarComandoSelect(ByVal comando As SqlClient.SqlCommand) As DataTable
        Dim tabla As DataTable
        tabla = New DataTable

        Try
            Dim adaptador As New SqlClient.SqlDataAdapter
            adaptador.SelectCommand = comando
            adaptador.Fill(tabla)
        Finally
            ' Runs even when Fill throws, so the connection is closed after every call.
            comando.Connection.Close()
        End Try
        Return tabla
    End Function
    ''' <summary>
    ''' Returns an adapter whose SelectCommand is already set, with the connection closed. A later
    ''' Fill opens the connection again if it is closed.
    ''' </summary>
    Public Shared Function EjecutarComandoSelectAdapter(ByVal comando As SqlClient.SqlCommand) As SqlClient.SqlDataAdapter
        Dim adaptador As New SqlClient.SqlDataAdapter

        Try
            Dim adaptador2 As New SqlClient.SqlDataAdapter
            adaptador.SelectCommand = comando
        Catch ex As Exception
        Finally
            comando.Connection.Close()
        End Try
        Return adaptador
    End Function


End Class
End Namespace
