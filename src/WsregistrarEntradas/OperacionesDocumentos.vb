Option Strict Off
Option Explicit On

Namespace Renvalio.WsregistrarEntradas
    
    ''' <summary>
    ''' Client-side WCF contract for a second service. Its Namespace differs from the query
    ''' contract's, so the two cannot share attributes or endpoint configuration. ConfigurationName
    ''' must match an endpoint's contract entry in the configuration file for a proxy to be created.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="WsregistrarEntradas.OperacionesDocumentos")>  _
    Public Interface OperacionesDocumentos
        
        ''' <summary>
        ''' Same attribute pattern as every operation of this interface: empty request action, any
        ''' reply action accepted, XmlSerializer for messages and declared faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function actualizarCodigosPDM(ByVal request As Renvalio.WsregistrarEntradas.actualizarCodigosPDMRequest) As Renvalio.WsregistrarEntradas.actualizarCodigosPDMResponse1
        
        ''' <summary>
        ''' A timeout on this synchronous call does not tell whether the service already processed
        ''' the request. Retrying after a timeout can therefore deliver the same request twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function eliminarDocumento(ByVal request As Renvalio.WsregistrarEntradas.eliminarDocumentoRequest) As Renvalio.WsregistrarEntradas.eliminarDocumentoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelarTraspasos(ByVal request As Renvalio.WsregistrarEntradas.cancelarTraspasosRequest) As Renvalio.WsregistrarEntradas.cancelarTraspasosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function importarRechazoTraspaso(ByVal request As Renvalio.WsregistrarEntradas.importarRechazoTraspasoRequest) As Renvalio.WsregistrarEntradas.importarRechazoTraspasoResponse1
        
        ''' <summary>
        ''' Each operation takes exactly one request object and returns exactly one response object.
        ''' Only these types change when the payload changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function registrarDINDUS(ByVal request As Renvalio.WsregistrarEntradas.registrarDINDUSRequest) As Renvalio.WsregistrarEntradas.registrarDINDUSResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function importarRegistracionNumeroFactura(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaRequest) As Renvalio.WsregistrarEntradas.importarRegistracionNumeroFacturaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function importarRegistracionEntradaEnUbicacion(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionRequest) As Renvalio.WsregistrarEntradas.importarRegistracionEntradaEnUbicacionResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function importarRegistracionSalidaDeUbicacion(ByVal request As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionRequest) As Renvalio.WsregistrarEntradas.importarRegistracionSalidaDeUbicacionResponse1
        
        ''' <summary>
        ''' Final operation of the contract. A fault returned by the service is raised as a
        ''' FaultException from this call, not returned inside the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function cancelarProcesoVisacion(ByVal request As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionRequest) As Renvalio.WsregistrarEntradas.cancelarProcesoVisacionResponse1
    End Interface
End Namespace
