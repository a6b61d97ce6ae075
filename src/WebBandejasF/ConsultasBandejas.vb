Option Strict Off
Option Explicit On

Namespace Renvalio.WebBandejasF
    
    ''' <summary>
    ''' Client-side WCF service contract. ConfigurationName has to equal the contract attribute of
    ''' an endpoint in the application configuration, or no proxy or channel can be built for it.
    ''' Namespace is the XML namespace the service expects on this contract's messages. Renaming
    ''' either one compiles cleanly but breaks calls at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", ConfigurationName:="WebBandejasF.ConsultasBandejas")>  _
    Public Interface ConsultasBandejas
        
        ''' <summary>
        ''' Every operation in this interface carries this same pair of attributes. The empty Action
        ''' sends requests with an empty SOAP action. ReplyAction "*" accepts a reply whatever its
        ''' action value. XmlSerializerFormat with SupportFaults sends the messages and any declared
        ''' faults through XmlSerializer rather than DataContractSerializer. An operation added here
        ''' needs the same attributes to be serialized the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerVentasPendientes(ByVal request As Renvalio.WebBandejasF.obtenerVentasPendientesRequest) As Renvalio.WebBandejasF.obtenerVentasPendientesResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultarBandejaDocumentosRetenidos(ByVal request As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosRequest) As Renvalio.WebBandejasF.consultarBandejaDocumentosRetenidosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerVistosBuenosPendientes(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosPendientesResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosBorradores(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosBorradoresRequest) As Renvalio.WebBandejasF.obtenerDocumentosBorradoresResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerVistosBuenosAutorizados(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosAutorizadosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerComprasRechazadas(ByVal request As Renvalio.WebBandejasF.obtenerComprasRechazadasRequest) As Renvalio.WebBandejasF.obtenerComprasRechazadasResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosTerminados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosTerminadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosTerminadosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosVisados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosVisadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosVisadosResponse1
        
        ''' <summary>
        ''' Request and response types are matched to the operation one-to-one. Passing a request
        ''' type that belongs to another operation does not compile, which keeps the pairing from
        ''' being mixed up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultarBandejaDocumentosConExcepciones(ByVal request As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesRequest) As Renvalio.WebBandejasF.consultarBandejaDocumentosConExcepcionesResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerComprasFirmar(ByVal request As Renvalio.WebBandejasF.obtenerComprasFirmarRequest) As Renvalio.WebBandejasF.obtenerComprasFirmarResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerVistosBuenosRechazados(ByVal request As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosRequest) As Renvalio.WebBandejasF.obtenerVistosBuenosRechazadosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerVentasRechazadas(ByVal request As Renvalio.WebBandejasF.obtenerVentasRechazadasRequest) As Renvalio.WebBandejasF.obtenerVentasRechazadasResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosControlados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosControladosRequest) As Renvalio.WebBandejasF.obtenerDocumentosControladosResponse1
        
        ''' <summary>
        ''' Follows the identical attribute pattern. Because the reply action is not checked, any
        ''' reply that deserializes into the declared response type is accepted as this operation's
        ''' answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consultarBandejaPersonalizada(ByVal request As Renvalio.WebBandejasF.consultarBandejaPersonalizadaRequest) As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosEliminados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosEliminadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerPendientesCertificacion(ByVal request As Renvalio.WebBandejasF.obtenerPendientesCertificacionRequest) As Renvalio.WebBandejasF.obtenerPendientesCertificacionResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosPendientesVisacion(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionRequest) As Renvalio.WebBandejasF.obtenerDocumentosPendientesVisacionResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosPendientesFirma(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaRequest) As Renvalio.WebBandejasF.obtenerDocumentosPendientesFirmaResponse1
        
        ''' <summary>
        ''' Last operation of the contract. Its attributes are the same as the ones above, so adding
        ''' operations after it only needs the same pattern and a matching request/response pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerDocumentosRechazados(ByVal request As Renvalio.WebBandejasF.obtenerDocumentosRechazadosRequest) As Renvalio.WebBandejasF.obtenerDocumentosRechazadosResponse1
    End Interface
End Namespace
