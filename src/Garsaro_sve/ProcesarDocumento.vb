Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.Garsaro_sve
    
    ''' <summary>
    ''' Document submission has a single operation. ConfigurationName Garsaro_sve.ProcesarDocumento
    ''' must match the endpoint contract in config.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="Garsaro_sve.ProcesarDocumento")>  _
    Public Interface ProcesarDocumento
        
        ''' <summary>
        ''' Sends the call with an empty SOAP action, and a ReplyAction of "*" accepts the reply
        ''' whatever its action header says. XmlSerializerFormat makes XmlSerializer, not
        ''' DataContractSerializer, handle the request and response types, and SupportFaults lets it
        ''' read fault details too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function visarDocumento(ByVal request As Renvalio.Garsaro_sve.visarDocumentoRequest) As Renvalio.Garsaro_sve.visarDocumentoResponse1
    End Interface
End Namespace
