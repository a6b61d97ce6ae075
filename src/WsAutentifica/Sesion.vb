' Declares a WCF contract with three request-reply operations, each taking and returning wrapper
' message types handled by XmlSerializer. The contract itself fixes no order among the calls.
' Clients bind through the WsAutentifica.Sesion configuration entry.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WsAutentifica
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://cl/garsaro/sve/prf/wsn", ConfigurationName:="WsAutentifica.Sesion")>  _
    Public Interface Sesion
        
        ''' <summary>
        ''' Empty Action and ReplyAction "*" apply to all three operations, so no operation-specific
        ''' SOAP action is sent or required in replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function login(ByVal request As Renvalio.WsAutentifica.loginRequest) As Renvalio.WsAutentifica.loginResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cambiarContrasenia(ByVal request As Renvalio.WsAutentifica.cambiarContraseniaRequest) As Renvalio.WsAutentifica.cambiarContraseniaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cerrarSesion(ByVal request As Renvalio.WsAutentifica.cerrarSesionRequest) As Renvalio.WsAutentifica.cerrarSesionResponse1
    End Interface
End Namespace
