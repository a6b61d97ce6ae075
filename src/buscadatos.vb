' Buscadatos wraps database lookups in shared functions, and each one follows the same steps. It
' gets a command from CrearMetodo.CrearComando, clears its parameters, sets the command text to a
' name such as SpverificaEnviados, adds the arguments as named parameters, and returns the
' DataTable from CrearMetodo.EjecutarComandoSelect. No state is kept between calls.
Namespace Renvalio
Public Class Buscadatos
    Public Shared Function VerificaEnvios(num, tipodocumento) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        ' Clearing first means only the parameters added below are sent, even if the command
        ' already carries some.
        micommand.Parameters.Clear()
        micommand.CommandText = "SpverificaEnviados"
        micommand.Parameters.AddWithValue("@num", num)
        micommand.Parameters.AddWithValue("@tipodoc", tipodocumento)
        Return CrearMetodo.EjecutarComandoSelect(micommand)
    End Function
    Public Shared Function CantidadBultos(num, mtipo) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        micommand.Parameters.Clear()
        micommand.CommandText = "SpCantidadBultos"
        micommand.Parameters.AddWithValue("@num", num)
        micommand.Parameters.AddWithValue("@tipodoc", mtipo)
        Return CrearMetodo.EjecutarComandoSelect(micommand)
    End Function
    Public Shared Function BuscaDireccionCliente(idcliente) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        micommand.Parameters.Clear()
        micommand.CommandText = "SpBuscaClienteDirec"
        micommand.Parameters.AddWithValue("@idcliente", idcliente)
        Return CrearMetodo.EjecutarComandoSelect(micommand)
    End Function

    Public Shared Function BuscaUbicacioncliente(idcliente) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        micommand.Parameters.Clear()
        micommand.CommandText = "SpBuscaUbicacion"
        ' This lookup sends @id rather than @idcliente, so the parameter name must stay as written
        ' to match what the command expects.
        micommand.Parameters.AddWithValue("@id", idcliente)
        Return CrearMetodo.EjecutarComandoSelect(micommand)

    End Function

    Public Shared Function SelecUbicacioncliente(idcliente) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        micommand.Parameters.Clear()
        micommand.CommandText = "SpSeleUbicacion"
        micommand.Parameters.AddWithValue("@id", idcliente)
        Return CrearMetodo.EjecutarComandoSelect(micommand)
    End Function

    Public Shared Function BuscaCifItem(num, item) As DataTable
        Dim micommand = CrearMetodo.CrearComando
        micommand.Parameters.Clear()
        micommand.CommandText = "SpVistaTotalInformeItem"
        micommand.Parameters.AddWithValue("@num", num)
        micommand.Parameters.AddWithValue("@item", item)
        Return CrearMetodo.EjecutarComandoSelect(micommand)
    End Function

End Class
End Namespace
