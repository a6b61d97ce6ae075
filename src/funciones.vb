Imports System.Data.SqlClient
Namespace Renvalio
''' <summary>
''' Funciones comunes que llaman las pantallas: sesion en SVE, limpieza de controles y busquedas
''' de valores en la base de datos.
''' </summary>
Module funciones

    ''' <summary>
    ''' Inicia sesion en SVE y deja el token en mtoken. Un agente de aduana firma con su rut.
    ''' </summary>
    Public Sub obtenerToken(ByVal usuario As String, ByVal rut As Long, ByVal digito As String, ByVal clave As String, Optional ByVal rutAgente As Long = 0, Optional ByVal digitoAgente As String = "")
        Dim cliente As New WsAutentifica.SesionClient
        Dim datos As New WsAutentifica.login
        Dim respuesta As WsAutentifica.loginResponse = Nothing
        Dim token As String = ""
        datos.usuario = usuario
        datos.clave = clave
        datos.rutEmpresa = New WsAutentifica.RutEO With {.Nro = rut, .Dv = digito}
        If rutAgente <> 0 Then datos.rutAgencia = New WsAutentifica.RutEO With {.Nro = rutAgente, .Dv = digitoAgente}
        Dim res As WsAutentifica.Respuesta = cliente.login(token, datos, respuesta)
        cliente.Close()
        mtoken = token
        If mtoken = "" AndAlso res IsNot Nothing Then
            MsgBox("Error de Autentificación SVE: " & res.resMensaje, MsgBoxStyle.Critical, "Renvalio-SVE")
        End If
    End Sub

    ''' <summary>
    ''' Deja en blanco las cajas de texto del formulario y de sus contenedores.
    ''' </summary>
    Public Sub clearControls(ByVal contenedor As Control)
        For Each c As Control In contenedor.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            ElseIf c.HasChildren Then
                clearControls(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Pasa el foco al control siguiente, para que se dispare LostFocus del que lo tenia.
    ''' </summary>
    Public Sub moverEnfoque()
        SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>
    ''' Consulta en SVE los datos de legalizacion del documento de codigo aduanero dado y deja su
    ''' numero en numeroLegal (Nothing si SVE no lo tiene legalizado).
    ''' </summary>
    Public Sub BuscarNumeroLegalizacion(ByVal tipoDoc As Integer, ByVal codigoAduanero As String)
        Dim cliente As New WSLegalizarDocumentos.ProcesarDocumentoClient
        Dim respuesta As WSLegalizarDocumentos.obtenerDatosLegalizacionResponse = Nothing
        numeroLegal = Nothing
        obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
        cliente.obtenerDatosLegalizacion(mtoken, New WSLegalizarDocumentos.obtenerDatosLegalizacion With {.codigoLegalizacion = codigoAduanero}, respuesta)
        cliente.Close()
        If respuesta IsNot Nothing AndAlso respuesta.return IsNot Nothing AndAlso respuesta.return.NumeroLegalizacion <> "" Then
            numeroLegal = respuesta.return.NumeroLegalizacion.Trim
        End If
    End Sub

    ''' <summary>
    ''' Deja en mdolar_aduana el dolar aduanero del mes en curso (0 si no esta ingresado).
    ''' </summary>
    Public Sub buscarDolarAduanero()
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("SpDatosIndicadores", cn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@mes", Month(Date.Now))
        cmd.Parameters.AddWithValue("@anio", Year(Date.Now))
        Dim dr As SqlDataReader = cmd.ExecuteReader
        mdolar_aduana = 0
        If dr.Read Then mdolar_aduana = dr("daduana")
        dr.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Cuenta los informes de ventas al detalle cuyo periodo se cruza con el rango dado.
    ''' </summary>
    Public Function VerificarFecha(ByVal desde As Date, ByVal hasta As Date) As Integer
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select count(*) From cab_detalle_vta where fecha_inicio <= @hasta and fecha_termino >= @desde", cn)
        cmd.Parameters.AddWithValue("@desde", desde.Date)
        cmd.Parameters.AddWithValue("@hasta", hasta.Date)
        VerificarFecha = CInt(cmd.ExecuteScalar())
        cn.Close()
    End Function

    ''' <summary>
    ''' Ultimo numero interno usado en los informes de ventas al detalle (0 si no hay).
    ''' </summary>
    Public Function ObtenerNumeroVentasalDetalle() As Integer
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select max(numero_interno) From cab_detalle_vta", cn)
        Dim valor As Object = cmd.ExecuteScalar()
        cn.Close()
        If IsDBNull(valor) Then Return 0
        Return CInt(valor)
    End Function

    ''' <summary>
    ''' Imagen del producto guardada en la base de datos, o Nothing si no tiene.
    ''' </summary>
    Public Function ObtenerBitmapdeBDD(ByVal codigo As String) As Image
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select imagen From productos where codigo = @codigo", cn)
        cmd.Parameters.AddWithValue("@codigo", codigo)
        Dim valor As Object = cmd.ExecuteScalar()
        cn.Close()
        If valor Is Nothing OrElse IsDBNull(valor) Then Return Nothing
        Return New Bitmap(New System.IO.MemoryStream(CType(valor, Byte())))
    End Function

    ''' <summary>
    ''' Tipo de la bodega: 1 recinto de zona franca, 2 modulo de venta.
    ''' </summary>
    Public Function FtipoBodega(ByVal bodega As Integer) As Integer
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select tipo From modulo where bodega = @bodega", cn)
        cmd.Parameters.AddWithValue("@bodega", bodega)
        Dim valor As Object = cmd.ExecuteScalar()
        cn.Close()
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Return CInt(valor)
    End Function

    ''' <summary>
    ''' Codigo del descriptor cuyo nombre es la etiqueta dada (0 si no existe).
    ''' </summary>
    Public Function BuscarValorDescriptor(ByVal etiqueta As String) As Integer
        Dim cn As SqlConnection = getConnection()
        Dim cmd As New SqlCommand("Select codigo From descriptor where upper(descrip) = @descrip", cn)
        cmd.Parameters.AddWithValue("@descrip", etiqueta.ToUpper)
        Dim valor As Object = cmd.ExecuteScalar()
        cn.Close()
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Return CInt(valor)
    End Function

    ''' <summary>
    ''' Runs SQL with its values as @p0, @p1 ... (Nothing goes as NULL); a Select comes back as a
    ''' table. A name without spaces is a stored procedure and takes its values as name, value pairs.
    ''' </summary>
    Public Function consulta(ByVal sql As String, ByVal ParamArray v() As Object) As DataTable
        Dim cn As SqlClient.SqlConnection = getConnection()
        Dim cmd As New SqlClient.SqlCommand(sql, cn)
        Dim dt As New DataTable
        If sql.Contains(" ") Then
            For i As Integer = 0 To v.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(v(i), DBNull.Value))
            Next
        Else
            cmd.CommandType = CommandType.StoredProcedure
            For i As Integer = 0 To v.Length - 2 Step 2
                cmd.Parameters.AddWithValue(v(i), v(i + 1))
            Next
        End If
        If sql.StartsWith("Update") Or sql.StartsWith("Insert") Or sql.StartsWith("Delete") Then
            cmd.ExecuteNonQuery()
        Else
            dt.Load(cmd.ExecuteReader())
        End If
        cn.Close()
        Return dt
    End Function

    Public Function numero(ByVal caja As TextBox) As Decimal
        Return If(IsNumeric(caja.Text), CDec(caja.Text), 0D)
    End Function

    ''' <summary>
    ''' Makes typed text match literally inside a RowFilter LIKE: quotes are doubled and *, %, [ and
    ''' ] are bracketed, so "a'b*" becomes "a''b[*]".
    ''' </summary>
    Public Function EscaparFiltro(ByVal texto As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each ch As Char In texto
            Select Case ch
                Case "'"c
                    sb.Append("''")
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(ch).Append("]")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function
End Module
End Namespace
