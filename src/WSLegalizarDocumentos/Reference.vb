' Declares two XML payload types: visarDocumento, which carries one XML document as a string, and
' RespuestaAnulacionEO, a result record made of a legalization number, a date and a result code,
' message and severity. Both keep their values in private fields and raise PropertyChanged on
' every property assignment.
Option Strict On
Option Explicit On

Namespace Renvalio.WSLegalizarDocumentos
    
    ''' <summary>
    ''' Anonymous type in the wsn namespace, serialized as an element named after the class with
    ''' documentoXML as its only child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class visarDocumento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private documentoXMLField As String
        
        ''' <summary>
        ''' The XML text is sent as string content, so its markup is escaped on the wire and comes
        ''' back unchanged after deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                Me.documentoXMLField = value
                ' Fires on every assignment, including one that repeats the current value.
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result record. Its elements are read and written in the "java:cl.garsaro.sve.prd.eo"
    ''' namespace, unlike the operation elements, which use the wsn namespace. A reply using any
    ''' other namespace leaves every property Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaAnulacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private numeroLegalizacionField As String
        
        Private fechaLegalizacionField As String
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumeroLegalizacion() As String
            Get
                Return Me.numeroLegalizacionField
            End Get
            Set
                Me.numeroLegalizacionField = value
                Me.RaisePropertyChanged("NumeroLegalizacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text; no date parsing happens here, so the format is whatever the reply holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaLegalizacion() As String
            Get
                Return Me.fechaLegalizacionField
            End Get
            Set
                Me.fechaLegalizacionField = value
                Me.RaisePropertyChanged("FechaLegalizacion")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable true writes a Nothing value as an empty element marked xsi:nil, whereas
        ''' NumeroLegalizacion and FechaLegalizacion are simply left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ResCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                Me.RaisePropertyChanged("ResCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ResMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("ResMensaje")
            End Set
        End Property
        
        ''' <summary>
        ''' Severity is a plain string with no fixed set of values in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ResSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("ResSeveridad")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name here as a literal, which must be updated if a
        ''' property is renamed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
