' Declares a WCF contract with the same service namespace and the same two operations as the one
' in Renvalio.WSResultadoLegalizacion. It has its own message types and a different
' ConfigurationName, so each contract needs its own client configuration entry.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WebResultadoVisacion
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://cl/garsaro/sve/cns/wsn", ConfigurationName:="WebResultadoVisacion.ConsultasResultadosVisacion")>  _
    Public Interface ConsultasResultadosVisacion
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerResultadoProcesoVisacion(ByVal request As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionRequest) As Renvalio.WebResultadoVisacion.obtenerResultadoProcesoVisacionResponse1
        
        ''' <summary>
        ''' Requests go out with an empty SOAP action and any reply action is accepted; both bodies
        ''' and faults go through XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function obtenerCausalesRechazo(ByVal request As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoRequest) As Renvalio.WebResultadoVisacion.obtenerCausalesRechazoResponse1
    End Interface
End Namespace
