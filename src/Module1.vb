Imports System.Data.SqlClient
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Renvalio.Tests")>
Namespace Renvalio
Module Module1
    ' Sentencia SQL que arman las pantallas antes de llamar a execQuery
    Public Sql As String
    ' Cliente elegido en frmBuscaClientes
    Public codcli, mrut As Integer
    Public mdig, mnombre, mdir As String
    ' Bultos del documento, que deja buscarBultos
    Public idbultos As Integer
    Public cantidaBultos, pesoBultos As Decimal

    ''' <summary>
    ''' Cadena de conexion a la base de datos de la empresa.
    ''' </summary>
    Public Function leer() As String
        Return My.Settings.DB_KayserConnectionString
    End Function

    Public Function getConnection() As SqlConnection
        Dim cn As New SqlConnection(leer())
        cn.Open()
        Return cn
    End Function

    Public Function execQuery(ByVal consulta As String, ByVal cn As SqlConnection) As SqlDataReader
        Dim cmd As New SqlCommand(consulta, cn)
        Return cmd.ExecuteReader()
    End Function

    ''' <summary>
    ''' Deja en mdolar el dolar observado guardado para el dia (0 si no hay) y lo devuelve.
    ''' </summary>
    Public Function BuscarDolar(ByVal fecha As Date) As Decimal
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select valor From dolar where fecha = @fecha", cn)
        cmd.Parameters.AddWithValue("@fecha", fecha.Date)
        Dim valor As Object = cmd.ExecuteScalar()
        cn.Close()
        mdolar = If(valor Is Nothing OrElse IsDBNull(valor), 0D, CDec(valor))
        Return mdolar
    End Function

    ''' <summary>
    ''' Guarda el dolar observado del dia, reemplazando el que hubiera.
    ''' </summary>
    Public Sub grabarDolar(ByVal fecha As Date, ByVal valor As Decimal)
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Update dolar set valor = @valor where fecha = @fecha", cn)
        cmd.Parameters.AddWithValue("@fecha", fecha.Date)
        cmd.Parameters.AddWithValue("@valor", valor)
        If cmd.ExecuteNonQuery() = 0 Then
            cmd.CommandText = "Insert into dolar (fecha, valor) values (@fecha, @valor)"
            cmd.ExecuteNonQuery()
        End If
        cn.Close()
    End Sub

    ''' <summary>
    ''' Pone el dolar del dia en las ventas del modulo de esa fecha.
    ''' </summary>
    Public Sub ModificaVtasModulo(ByVal fecha As Date, ByVal valor As Decimal, ByVal bodega As Integer)
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("UPDATE MOD_DOCVTA SET USD_DOC = @USD_DOC WHERE CODIGO_BODEGA = @BODEGA AND FECHA_DOC >= @DESDE AND FECHA_DOC < @HASTA", cn)
        cmd.Parameters.AddWithValue("@USD_DOC", valor)
        cmd.Parameters.AddWithValue("@BODEGA", bodega)
        cmd.Parameters.AddWithValue("@DESDE", fecha.Date)
        cmd.Parameters.AddWithValue("@HASTA", fecha.Date.AddDays(1))
        cmd.ExecuteNonQuery()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Deja en idbultos, cantidaBultos y pesoBultos los bultos registrados del documento.
    ''' </summary>
    Public Sub buscarBultos(ByVal numero As Integer, ByVal tipo As Integer)
        Dim dt As DataTable = Buscadatos.CantidadBultos(numero, tipo)
        idbultos = 0 : cantidaBultos = 0 : pesoBultos = 0
        If dt.Rows.Count > 0 Then
            idbultos = dt.Rows(0)("idbultos")
            cantidaBultos = dt.Rows(0)("cantidad")
            pesoBultos = dt.Rows(0)("peso")
        End If
    End Sub

    ''' <summary>
    ''' Lineas del documento que salen de la bodega dada y aun no estan en un grupo de registro.
    ''' </summary>
    Public Function DetalleGrupo(ByVal numero As Integer, ByVal tipo As Integer, ByVal bodega As Integer) As DataTable
        Dim cmd As SqlCommand = CrearMetodo.CrearComando()
        cmd.CommandText = "SpDetalleGrupo"
        cmd.Parameters.AddWithValue("@numdoc", numero)
        cmd.Parameters.AddWithValue("@tipodoc", tipo)
        cmd.Parameters.AddWithValue("@bodega", bodega)
        Return CrearMetodo.EjecutarComandoSelect(cmd)
    End Function

    ''' <summary>
    ''' Escribe el archivo de envio al modulo: las lineas de la salida como saldos de bodega,
    ''' para que el modulo las cargue.
    ''' </summary>
    Public Sub CreaEnvioModulo(ByVal numero As Integer, ByVal tipo As Integer)
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("imprimir_Decdetalle", cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@x_factura", numero)
        Dim dt As New DataTable
        dt.Load(cmd.ExecuteReader)
        cn.Close()
        Dim lista As New List(Of SaldoBodega)
        For Each r As DataRow In dt.Rows
            lista.Add(New SaldoBodega With {.Zeta = r("zeta"), .CodigoBodega = r("bodega"), .CodigoProducto = r("codigo"),
                .UnidadMedida = r("umed"), .CifUnitario = r("cifuni"), .Cantidad = r("cantidad"), .Descripcion = r("descrip"),
                .NroDoc = numero, .Tipdoc = tipo, .Fecha = r("fecha"), .Costo = r("costo"), .ItemZeta = r("item")})
        Next
        archivo_traspaso = "C:\XML\EnvioModulo" & numero & ".xml"
        Dim escritor As New System.IO.StreamWriter(archivo_traspaso)
        Dim serializador As New System.Xml.Serialization.XmlSerializer(GetType(List(Of SaldoBodega)))
        serializador.Serialize(escritor, lista)
        escritor.Close()
    End Sub
End Module
End Namespace
