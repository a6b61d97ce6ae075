Option Strict Off
Option Explicit On

Namespace Renvalio.WSEmisionDoctosADU
    
    ''' <summary>
    ''' Same namespace and operation set as WSEmisionDocumentos.Emision, but with this namespace's
    ''' own message types; ConfigurationName keeps the two apart in app.config. Through an endpoint
    ''' that names MensajesSve, FormatoSve wraps each operation's formatter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", ConfigurationName:="WSEmisionDoctosADU.Emision")>  _
    Public Interface Emision
        
        ''' <summary>
        ''' Action empty sends an empty SOAP action, and ReplyAction * accepts any reply action;
        ''' XmlSerializer also reads the faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emitirInformeInventario(ByVal request As Renvalio.WSEmisionDoctosADU.emitirInformeInventarioRequest) As Renvalio.WSEmisionDoctosADU.emitirInformeInventarioResponse1
        
        ''' <summary>
        ''' Request and reply are whole message contracts, so any header parts travel beside the
        ''' body rather than inside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emisionDocumento(ByVal request As Renvalio.WSEmisionDoctosADU.emisionDocumentoRequest) As Renvalio.WSEmisionDoctosADU.emisionDocumentoResponse1
        
        ''' <summary>
        ''' With Action empty, nothing in the SOAP action tells these operations apart; only the
        ''' body element differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function exportarBorradores(ByVal request As Renvalio.WSEmisionDoctosADU.exportarBorradoresRequest) As Renvalio.WSEmisionDoctosADU.exportarBorradoresResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emitirResumenInformeInventario(ByVal request As Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioRequest) As Renvalio.WSEmisionDoctosADU.emitirResumenInformeInventarioResponse1
        
        ''' <summary>
        ''' Each of the six operations repeats the same attribute pair, and a new operation needs
        ''' both to go over the wire the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function exportarDocumento(ByVal request As Renvalio.WSEmisionDoctosADU.exportarDocumentoRequest) As Renvalio.WSEmisionDoctosADU.exportarDocumentoResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function emisionBorradores(ByVal request As Renvalio.WSEmisionDoctosADU.emisionBorradoresRequest) As Renvalio.WSEmisionDoctosADU.emisionBorradoresResponse1
    End Interface
End Namespace
