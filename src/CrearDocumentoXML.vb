' Holds per-instance state for a partial class: numeric counters, message and path strings, a file
' dialog, and request, response and client objects from the WSEnviaravisar service reference.
Imports System.Windows.Forms

Namespace Renvalio
Partial Public Class CrearDocumentoXML
    Dim cod As Integer
    Dim Mensaje As String
    Dim Codmenssaje As String
    Dim enviarxml As String = ""
    Dim mensajes As String = ""
    Dim archivo As String = ""
    Dim NumeroAtencion As String
    Dim numero_atencion As Long = 0
    Dim idrespuestaimp As Long
    Dim numeroprovisorio As Long = 0
    ''' <summary>
    ''' The dialog is created once with the instance, so settings applied to it carry over between
    ''' uses.
    ''' </summary>
    Dim openFileDialog1 As New OpenFileDialog
    Dim env As New WSEnviaravisar.visarDocumento
    Dim respuestas As New WSEnviaravisar.Respuesta
    ''' <summary>
    ''' Declared without a size, the array stays Nothing until assigned, so check it before
    ''' indexing.
    ''' </summary>
    Dim _respuesta() As WSEnviaravisar.RespuestaVisacionEO
    Dim visar As New WSEnviaravisar.visarDocumentoRequest
    Dim respu As New WSEnviaravisar.visarDocumentoResponse
    Dim respuestaimp As New WSEnviaravisar.RespuestaImportacionEO
    ''' <summary>
    ''' One client object per instance is shared by all code in this partial class.
    ''' </summary>
    Dim enviarDocto As New WSEnviaravisar.ProcesarDocumentoClient
    '-------------Para Enviar Importaciones--------------------------------
    Dim textruta_sve As String
    Dim textruta_adu As String
    Dim textruta_fil As String
   
#Region "Enviar_Permiso_Circulacion_Chile"

#End Region
#Region "Enviar_Permiso_Circulacion_Peru"


#End Region
#Region "Enviar_Permiso_Circulacion_Colombia"

#End Region
End Class
End Namespace
