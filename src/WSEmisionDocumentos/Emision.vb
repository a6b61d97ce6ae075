Option Strict Off
Option Explicit On

Namespace Renvalio.WSEmisionDocumentos
    
    ''' <summary>
    ''' Same namespace and operation set as WSEmisionDoctosADU.Emision, each operation naming this
    ''' namespace's request and reply types; app.config tells the two contracts apart by
    ''' ConfigurationName. An endpoint that names MensajesSve gets each operation's formatter
    ''' wrapped in FormatoSve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="WSEmisionDocumentos.Emision")>  _
    Public Interface Emision
        
        ''' <summary>
        ''' The empty Action means requests go out with an empty SOAP action, and ReplyAction * lets
        ''' a reply carry any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emitirInformeInventario(ByVal request As Renvalio.WSEmisionDocumentos.emitirInformeInventarioRequest) As Renvalio.WSEmisionDocumentos.emitirInformeInventarioResponse1
        
        ''' <summary>
        ''' SupportFaults true makes XmlSerializer, not the data contract serializer, read any fault
        ''' detail this operation returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emisionDocumento(ByVal request As Renvalio.WSEmisionDocumentos.emisionDocumentoRequest) As Renvalio.WSEmisionDocumentos.emisionDocumentoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function exportarBorradores(ByVal request As Renvalio.WSEmisionDocumentos.exportarBorradoresRequest) As Renvalio.WSEmisionDocumentos.exportarBorradoresResponse1
        
        ''' <summary>
        ''' Request and reply are message contracts, so the interface passes whole messages, and
        ''' header parts sit beside the body element instead of inside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emitirResumenInformeInventario(ByVal request As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioRequest) As Renvalio.WSEmisionDocumentos.emitirResumenInformeInventarioResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function exportarDocumento(ByVal request As Renvalio.WSEmisionDocumentos.exportarDocumentoRequest) As Renvalio.WSEmisionDocumentos.exportarDocumentoResponse1
        
        ''' <summary>
        ''' Changing a type here leaves the matching operation in WSEmisionDoctosADU.Emision
        ''' unchanged, since each namespace has its own types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emisionBorradores(ByVal request As Renvalio.WSEmisionDocumentos.emisionBorradoresRequest) As Renvalio.WSEmisionDocumentos.emisionBorradoresResponse1
    End Interface
End Namespace
