Option Strict Off
Option Explicit On

Namespace Renvalio.WSLegalizarDocumentos
    
    ''' <summary>
    ''' ProcesarDocumentoClient implements this contract and sends each call through its channel;
    ''' ConfigurationName is the contract name an endpoint entry in configuration must give.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="WSLegalizarDocumentos.ProcesarDocumento")>  _
    Public Interface ProcesarDocumento
        
        ''' <summary>
        ''' The empty Action leaves the service to tell operations apart by their body element, and
        ''' ReplyAction "*" accepts a reply with any action; XmlSerializer makes the message
        ''' classes' Xml attributes govern the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function visarDocumento(ByVal request As Renvalio.WSLegalizarDocumentos.visarDocumentoRequest) As Renvalio.WSLegalizarDocumentos.visarDocumentoResponse1
        
        ''' <summary>
        ''' Like the other operations, the token travels as a header, and the reply carries
        ''' respuesta as a header beside the body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function legalizarDocumento(ByVal request As Renvalio.WSLegalizarDocumentos.legalizarDocumentoRequest) As Renvalio.WSLegalizarDocumentos.legalizarDocumentoResponse1
        
        ''' <summary>
        ''' The reply body's return element holds a RespuestaAnulacionEO.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDatosLegalizacion(ByVal request As Renvalio.WSLegalizarDocumentos.obtenerDatosLegalizacionRequest) As Renvalio.WSLegalizarDocumentos.obtenerDatosLegalizacionResponse1
        
        ''' <summary>
        ''' The reply body carries the generated document as base64 bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function generarDocumentoModificado(ByVal request As Renvalio.WSLegalizarDocumentos.generarDocumentoModificadoRequest) As Renvalio.WSLegalizarDocumentos.generarDocumentoModificadoResponse1
    End Interface
End Namespace
