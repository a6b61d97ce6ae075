' Runs two named database commands keyed by a number and a document type. Each command is built by
' CrearMetodo.CrearComando and run through CrearMetodo.EjecutarComandoSelect, whose DataTable is
' returned.
Namespace Renvalio
Public Class BuscaDatos

    Public Shared Function VerificaEnvios(ByVal num, ByVal tipodocumento) As DataTable
        Dim sql As SqlClient.SqlCommand
        sql = CrearMetodo.CrearComando()

        sql.Parameters.Clear()
        sql.CommandText = "SpverificaEnviados"
        ' The untyped arguments are Object, so AddWithValue infers each SQL type from the runtime
        ' value.
        sql.Parameters.AddWithValue("@num", num)
        sql.Parameters.AddWithValue("@tipodoc", tipodocumento)
        Return CrearMetodo.EjecutarComandoSelect(sql)

    End Function

    Public Shared Function CantidadBultos(ByVal num, ByVal mtipo) As DataTable
        Dim Sql As SqlClient.SqlCommand
        Sql = CrearMetodo.CrearComando()
        Sql.Parameters.Clear()
        Sql.CommandText = "SpCantidadBultos"
        Sql.Parameters.AddWithValue("@num", num)
        Sql.Parameters.AddWithValue("@tipodoc", mtipo)
        Return CrearMetodo.EjecutarComandoSelect(Sql)

    End Function

End Class
End Namespace
