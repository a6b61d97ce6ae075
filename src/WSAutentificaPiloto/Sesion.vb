Option Strict Off
Option Explicit On

Namespace Renvalio.WSAutentificaPiloto
    
    ''' <summary>
    ''' This namespace ends in prf/wsn, not the prd/wsn of the other SVE contracts;
    ''' ConfigurationName is the contract name that app.config endpoints use to find this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prf/wsn", ConfigurationName:="WSAutentificaPiloto.Sesion")>  _
    Public Interface Sesion
        
        ''' <summary>
        ''' Action empty sends the request with an empty SOAP action, and ReplyAction * accepts a
        ''' reply with any action; faults are read through XmlSerializer too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function login(ByVal request As Renvalio.WSAutentificaPiloto.loginRequest) As Renvalio.WSAutentificaPiloto.loginResponse1
        
        ''' <summary>
        ''' Same message shape as login, with its own request and reply contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cambiarContrasenia(ByVal request As Renvalio.WSAutentificaPiloto.cambiarContraseniaRequest) As Renvalio.WSAutentificaPiloto.cambiarContraseniaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cerrarSesion(ByVal request As Renvalio.WSAutentificaPiloto.cerrarSesionRequest) As Renvalio.WSAutentificaPiloto.cerrarSesionResponse1
    End Interface
End Namespace
