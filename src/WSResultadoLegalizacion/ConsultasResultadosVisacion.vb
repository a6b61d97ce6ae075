' Declares a WCF service contract with two request-reply operations that take and return wrapper
' message types. Clients built on it read endpoint settings from the configuration entry named by
' ConfigurationName.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WSResultadoLegalizacion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", ConfigurationName:="WSResultadoLegalizacion.ConsultasResultadosVisacion")>  _
    Public Interface ConsultasResultadosVisacion
        
        ''' <summary>
        ''' An empty Action sends no operation-specific SOAP action, and ReplyAction "*" accepts any
        ''' reply action. XmlSerializerFormat serializes message bodies with XmlSerializer, and
        ''' SupportFaults makes faults go through XmlSerializer too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerResultadoProcesoVisacion(ByVal request As Renvalio.WSResultadoLegalizacion.obtenerResultadoProcesoVisacionRequest) As Renvalio.WSResultadoLegalizacion.obtenerResultadoProcesoVisacionResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerCausalesRechazo(ByVal request As Renvalio.WSResultadoLegalizacion.obtenerCausalesRechazoRequest) As Renvalio.WSResultadoLegalizacion.obtenerCausalesRechazoResponse1
    End Interface
End Namespace
