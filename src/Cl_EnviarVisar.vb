Imports System.Data.SqlClient
Imports System.IO

Namespace Renvalio
''' <summary>
''' Sends to SVE, to be approved, the document that CrearDocumentoXML wrote (and FirmarXML signed,
''' when firmado is 1), and records SVE's answer for the document through ing_enviados.
''' </summary>
Public Class Cl_EnviarVisar
    ''' <summary>
    ''' This state is shared by EnviarDocumento, Registrar and the Valor getters, and it persists
    ''' across calls on the same instance. A send that returns no detailed answer leaves the two
    ''' numbers from the previous call (0 on a new instance), and Registrar stores those numbers.
    ''' </summary>
    Dim Mensaje As String = ""
    Dim Codmenssaje As String = ""
    Dim numero_atencion As Long = 0
    Dim numeroprovisorio As Long = 0

    Public Sub EnviarDocumento(ByVal Documento As String, ByVal tipo As Integer, ByVal firmado As Integer)
        Dim env As New WSEnviaravisar.visarDocumento
        Dim respu As WSEnviaravisar.visarDocumentoResponse = Nothing
        Dim enviarDocto As New WSEnviaravisar.ProcesarDocumentoClient
        env.documentoXML = File.ReadAllText(Archivo(Documento, tipo, firmado))
        ' The token is fetched before the request that passes mtoken.
        funciones.obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)
        Dim respuestas As WSEnviaravisar.Respuesta = enviarDocto.visarDocumento(mtoken, env, respu)
        enviarDocto.Close()
        ' The top-level code and message are kept as the result unless a detailed answer follows.
        Codmenssaje = respuestas.resCodigo
        Mensaje = respuestas.resMensaje
        ' respu can still be Nothing after the call, so each level is checked before it is read.
        ' Only the first RespuestaVisacionEO entry is used.
        If respu IsNot Nothing AndAlso respu.return IsNot Nothing AndAlso respu.return.RespuestasVisacionEO IsNot Nothing Then
            Dim _respuesta As WSEnviaravisar.RespuestaVisacionEO = respu.return.RespuestasVisacionEO(0)
            numero_atencion = _respuesta.NumeroAtencion
            numeroprovisorio = _respuesta.NumeroProvisorio
            Codmenssaje = _respuesta.ResCodigo
            Mensaje = _respuesta.ResMensaje
        End If
        ' Only code "0" records ENVIADO. Any other code, "" included, records PENDIENTE, for
        ' example "12" gives PENDIENTE.
        Registrar(Documento, tipo, If(Codmenssaje = "0", "ENVIADO", "PENDIENTE"))
    End Sub

    ''' <summary>
    ''' Leaves the document waiting, in state POR FIRMAR, for frmDocumentosFirmar to sign and send.
    ''' </summary>
    Public Sub Enviar_A_Firmar(ByVal Documento As String, ByVal tipo As Integer, ByVal estado As Integer)
        ' Only the message is cleared. The attention and provisional numbers keep whatever an
        ' earlier send on this instance set.
        Mensaje = ""
        Registrar(Documento, tipo, "POR FIRMAR")
    End Sub

    ''' <summary>
    ''' Read these getters after EnviarDocumento. Before any send they return 0, 0 and "".
    ''' </summary>
    Public Function ValorNumeroAtencion() As Long
        Return numero_atencion
    End Function

    Public Function ValorNumeroProvisorio() As Long
        Return numeroprovisorio
    End Function

    Public Function ValorMensaje() As String
        Return Mensaje
    End Function

    ''' <summary>
    ''' The names CrearDocumentoXML and FirmarXML give the files; 101 and 201 send the joined file
    ''' when unir_documento made one, else the SVE part.
    ''' </summary>
    Private Function Archivo(ByVal Documento As String, ByVal tipo As Integer, ByVal firmado As Integer) As String
        Dim nombre As String = ""
        Select Case tipo
            Case 101 : nombre = "DocIngreso"
            Case 104 : nombre = "DocInforme"
            Case 201 : nombre = "DocSalida"
            Case 203 : nombre = "DocTraspaso"
            Case 301 : nombre = "DocCambio"
            ' Type 401 uses a different name for the signed file ("DocActasDes") than for the
            ' unsigned one ("DocActaDes"). An unlisted tipo leaves nombre as "".
            Case 401 : nombre = If(firmado = 1, "DocActasDes", "DocActaDes")
            Case 402 : nombre = "DocConsumo"
        End Select
        Dim carpeta As String = "C:/xml/" & If(firmado = 1, "firmados/", "")
        ' For example, tipo 201, Documento "57" and firmado 0 give "C:/xml/DocSalida57.xml" when
        ' that file exists, else "C:/xml/DocSalida_sve_57.xml". The _sve_ file is not checked, so
        ' File.ReadAllText throws if neither file exists.
        If (tipo = 101 Or tipo = 201) And Not File.Exists(carpeta & nombre & Documento & ".xml") Then nombre = nombre & "_sve_"
        Return carpeta & nombre & Documento & ".xml"
    End Function

    Private Sub Registrar(ByVal Documento As String, ByVal tipo As Integer, ByVal estado As String)
        Dim cn As SqlConnection = getConnection()
        Dim cm As New SqlCommand("ing_enviados", cn)
        cm.CommandType = CommandType.StoredProcedure
        ' Documento must be numeric text, or CInt throws before the procedure runs.
        cm.Parameters.AddWithValue("@xnumdoc", CInt(Documento))
        cm.Parameters.AddWithValue("@tipodoc", tipo)
        cm.Parameters.AddWithValue("@numeroat", numero_atencion)
        cm.Parameters.AddWithValue("@numeropr", numeroprovisorio)
        cm.Parameters.AddWithValue("@estado", estado)
        cm.Parameters.AddWithValue("@msg", Mensaje)
        cm.ExecuteNonQuery()
        cn.Close()
    End Sub
End Class
End Namespace
