' Defines the SOAP message shapes that a WCF client uses for several registration calls, and each
' call follows the same pattern. A request class puts a string token in a SOAP header and carries
' one body object, whose only property holds XML as a string. The matching Response1 class reads a
' token and a Respuesta back from headers and wraps a body object whose return property holds an
' array of result items. Every message contract is unwrapped, so each body object is the direct
' child of the SOAP Body, and its element name and namespace must match the wire exactly. Body
' objects raise PropertyChanged on every set, so observers see values set by deserialization as
' well as by code.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml


Namespace Renvalio.WsregistrarEntradas
    
    ''' <summary>
    ''' Reply envelope for registrarDINDUS, with two headers and one body part. IsWrapped false
    ''' means WCF adds no element around the body member, so the registrarDINDUSResponse element
    ''' must sit directly under the SOAP Body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class registrarDINDUSResponse1
        
        ''' <summary>
        ''' Headers use a namespace that differs from the body namespace. A token header arriving
        ''' under another name or namespace is not bound here, and the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The status object comes back in a header, not in the body, so reading only the body part
        ''' would miss it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Order 0 places this as the first and only body part. Adding a second body member would
        ''' need its own Order value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public registrarDINDUSResponse As registrarDINDUSResponse
        
        ''' <summary>
        ''' Leaves all three fields Nothing. The caller or the WCF formatter fills them in
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three references as given, with no checks, so a Nothing argument stays
        ''' Nothing in the field.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal registrarDINDUSResponse As registrarDINDUSResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.registrarDINDUSResponse = registrarDINDUSResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body object for the importarRegistracionNumeroFactura request. With AnonymousType true, the
    ''' serializer writes no xsi:type, and the element name comes from the message contract member
    ''' rather than from a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionNumeroFactura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for documentosXML. It is Nothing until the property is set.
        ''' </summary>
        Private documentosXMLField As String
        
        ''' <summary>
        ''' The XML travels as a plain string, so the serializer escapes it as text rather than
        ''' nesting it as child elements; for example, "&lt;a/&gt;" is sent as "&amp;lt;a/&amp;gt;".
        ''' The element name documentosXML is plural here, unlike the other requests.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentosXML() As String
            Get
                Return Me.documentosXMLField
            End Get
            Set
                ' Stores first and then notifies, so a handler that reads the property already
                ' sees the new value. The event fires even when the value is unchanged.
                Me.documentosXMLField = value
                Me.RaisePropertyChanged("documentosXML")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged, which lets data binding track changes to the
        ''' body object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. Being
        ''' Protected, it can be called from subclasses.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionNumeroFacturaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the deserialized result items. It stays Nothing when the reply carries no return
        ''' element.
        ''' </summary>
        Private returnField() As RespuestaEO
        
        ''' <summary>
        ''' The array element is in the service namespace, but each item element is in
        ''' "java:cl.garsaro.sve.prd.eo". Both namespaces must match for the items to be read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaEO()
            Get
                ' Returns the stored array itself, so changes a caller makes to its elements are
                ' seen through this property.
                Return Me.returnField
            End Get
            Set
                ' The property name passed to the event is "return", without brackets. The
                ' brackets only escape the keyword in source.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for importarRegistracionNumeroFactura: a token header plus one unwrapped
    ''' body object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionNumeroFacturaRequest
        
        ''' <summary>
        ''' The token goes only in a header, in the header namespace, and the body object carries
        ''' none.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body part in the service namespace. Its field name becomes the element name under the
        ''' SOAP Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionNumeroFactura As importarRegistracionNumeroFactura
        
        ''' <summary>
        ''' Empty constructor. Both fields stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor. It stores the token and body object without checking either.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal importarRegistracionNumeroFactura As importarRegistracionNumeroFactura)
            MyBase.New
            Me.token = token
            Me.importarRegistracionNumeroFactura = importarRegistracionNumeroFactura
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for importarRegistracionNumeroFactura. The headers come back alongside the
    ''' body part, which wraps the array of RespuestaEO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionNumeroFacturaResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Read from a header in the same namespace as token. It is Nothing when the reply carries
        ''' no such header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionNumeroFacturaResponse As importarRegistracionNumeroFacturaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three references unchanged, matching the shape of the other Response1
        ''' classes.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal importarRegistracionNumeroFacturaResponse As importarRegistracionNumeroFacturaResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.importarRegistracionNumeroFacturaResponse = importarRegistracionNumeroFacturaResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body object for importarRegistracionEntradaEnUbicacion, in the same anonymous XML type form
    ''' as the other request bodies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionEntradaEnUbicacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for documentoXML. It is Nothing until the property is set.
        ''' </summary>
        Private documentoXMLField As String
        
        ''' <summary>
        ''' The element is named documentoXML, in the singular. Renaming the property changes the
        ''' element name, and the service would no longer find the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                ' Assigns the value and then notifies listeners under the exact property name.
                Me.documentoXMLField = value
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the reply for importarRegistracionEntradaEnUbicacion. Its return array holds
    ''' RespuestaRegistroEntradaUbicacionEO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionEntradaEnUbicacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When the return element is missing this stays Nothing, and when the element is present
        ''' but empty it holds a zero-length array, so callers must handle both cases.
        ''' </summary>
        Private returnField() As RespuestaRegistroEntradaUbicacionEO
        
        ''' <summary>
        ''' XmlArray with no name uses the property name, so the wrapper element is "return". Each
        ''' child item is then read in the item namespace given here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaRegistroEntradaUbicacionEO()
            Get
                Return Me.returnField
            End Get
            Set
                ' Replaces the whole array reference and notifies once, however many items it
                ' holds.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for importarRegistracionEntradaEnUbicacion: a token header and one body
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionEntradaEnUbicacionRequest
        
        ''' <summary>
        ''' Header field. A Nothing token is still stored and handed to WCF as is.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body part. Its field name fixes the element name expected under the SOAP Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionEntradaEnUbicacion As importarRegistracionEntradaEnUbicacion
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments directly, with no validation.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal importarRegistracionEntradaEnUbicacion As importarRegistracionEntradaEnUbicacion)
            MyBase.New
            Me.token = token
            Me.importarRegistracionEntradaEnUbicacion = importarRegistracionEntradaEnUbicacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for importarRegistracionEntradaEnUbicacion, with two headers and one
    ''' unwrapped body part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionEntradaEnUbicacionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The status travels as a header, separate from the per-item results in the body array.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Body part whose return array carries the per-item results.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionEntradaEnUbicacionResponse As importarRegistracionEntradaEnUbicacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments into the public fields, which callers can still reassign
        ''' later.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal importarRegistracionEntradaEnUbicacionResponse As importarRegistracionEntradaEnUbicacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.importarRegistracionEntradaEnUbicacionResponse = importarRegistracionEntradaEnUbicacionResponse
        End Sub
    End Class
    
    ''' <summary>
    ''' Body object for importarRegistracionSalidaDeUbicacion. It has the same single-string shape
    ''' as the entry request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionSalidaDeUbicacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for documentoXML. It is Nothing until the property is set.
        ''' </summary>
        Private documentoXMLField As String
        
        ''' <summary>
        ''' Shares the element name documentoXML with the entry request. Only the enclosing body
        ''' element tells the two apart on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property documentoXML() As String
            Get
                Return Me.documentoXMLField
            End Get
            Set
                ' Stores and then raises PropertyChanged with "documentoXML".
                Me.documentoXMLField = value
                Me.RaisePropertyChanged("documentoXML")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body for exit registration. Its items are RespuestaRegistroSalidaUbicacionEO, read
    ''' from the "java:cl.garsaro.sve.prd.eo" namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class importarRegistracionSalidaDeUbicacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result items for the exit reply. They stay Nothing when the return element is missing.
        ''' </summary>
        Private returnField() As RespuestaRegistroSalidaUbicacionEO
        
        ''' <summary>
        ''' Items are read only when their elements use the item namespace. Items in the service
        ''' namespace are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo"),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property [return]() As RespuestaRegistroSalidaUbicacionEO()
            Get
                Return Me.returnField
            End Get
            Set
                ' Setting the property replaces the stored reference and raises one notification.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for importarRegistracionSalidaDeUbicacion: a token header plus one body
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionSalidaDeUbicacionRequest
        
        ''' <summary>
        ''' The token goes in a header, using the same header namespace as every other envelope
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' Body part. The name of this field becomes the body element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionSalidaDeUbicacion As importarRegistracionSalidaDeUbicacion
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the token and body object exactly as passed.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal importarRegistracionSalidaDeUbicacion As importarRegistracionSalidaDeUbicacion)
            MyBase.New
            Me.token = token
            Me.importarRegistracionSalidaDeUbicacion = importarRegistracionSalidaDeUbicacion
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for importarRegistracionSalidaDeUbicacion, carrying token and respuesta
    ''' headers with the exit results in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class importarRegistracionSalidaDeUbicacionResponse1
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        ''' <summary>
        ''' The respuesta header is Nothing when the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Respuesta
        
        ''' <summary>
        ''' Unwrapped body part. It must arrive directly under the SOAP Body in the service
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/prd/wsn", Order:=0)>  _
        Public importarRegistracionSalidaDeUbicacionResponse As importarRegistracionSalidaDeUbicacionResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all three references without checks, the same way as the other reply
        ''' constructors.
        ''' </summary>
        Public Sub New(ByVal token As String, ByVal respuesta As Respuesta, ByVal importarRegistracionSalidaDeUbicacionResponse As importarRegistracionSalidaDeUbicacionResponse)
            MyBase.New
            Me.token = token
            Me.respuesta = respuesta
            Me.importarRegistracionSalidaDeUbicacionResponse = importarRegistracionSalidaDeUbicacionResponse
        End Sub
    End Class
End Namespace
