Option Strict Off
Option Explicit On

Namespace Renvalio.WSEnviaravisar
    
    ''' <summary>
    ''' ProcesarDocumentoClient implements this contract and sends each message through its channel;
    ''' its unpacking overloads send the token header and return the reply's Respuesta header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="WSEnviaravisar.ProcesarDocumento")>  _
    Public Interface ProcesarDocumento
        
        ''' <summary>
        ''' The empty Action gives an empty SOAP action, and ReplyAction * accepts any reply action,
        ''' as for every operation of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function visarDocumento(ByVal request As Renvalio.WSEnviaravisar.visarDocumentoRequest) As Renvalio.WSEnviaravisar.visarDocumentoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function legalizarDocumento(ByVal request As Renvalio.WSEnviaravisar.legalizarDocumentoRequest) As Renvalio.WSEnviaravisar.legalizarDocumentoResponse1
        
        ''' <summary>
        ''' The request carries codigoLegalizacion in its body. The reply's token and Respuesta
        ''' arrive as headers, which FormatoSve fills in when deserialization leaves them Nothing on
        ''' an endpoint that names MensajesSve.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDatosLegalizacion(ByVal request As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionRequest) As Renvalio.WSEnviaravisar.obtenerDatosLegalizacionResponse1
        
        ''' <summary>
        ''' The reply body returns the modified document as base64 bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function generarDocumentoModificado(ByVal request As Renvalio.WSEnviaravisar.generarDocumentoModificadoRequest) As Renvalio.WSEnviaravisar.generarDocumentoModificadoResponse1
    End Interface
End Namespace
