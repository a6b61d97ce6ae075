' Defines XML-serializable message classes: obtenerResultadoProcesoVisacion, holding a date range,
' lists of numbers and strings and an optional import number, and Respuesta, carrying a code,
' message and severity. Both classes keep each value in a private field behind a property whose
' setter raises PropertyChanged, so listeners see every assignment. The XmlSerializer attributes
' fix element order and namespaces, which the serializer needs to write and read these messages.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace Renvalio.WebResultadoVisacion
    
    ''' <summary>
    ''' AnonymousType means the schema defines this element's type inline rather than as a named
    ''' type, and its child elements belong to the namespace given here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerResultadoProcesoVisacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type, so this element is always written, holding Date.MinValue if it was
        ''' never set.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private numeroComercialField() As System.Nullable(Of Long)
        
        Private viaIngresoField() As String
        
        Private numeroImportacionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Controls whether numeroImportacion is written at all: the serializer recognises the
        ''' Specified suffix and skips that element while this is False, even when a number is set.
        ''' </summary>
        Private numeroImportacionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 6 fix the element sequence; once any member uses Order, every
        ''' serialized member needs one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                ' The field is stored before the event fires, so a handler that reads the property
                ' sees the new value; the event fires on every assignment, even when the value is
                ' unchanged.
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property fechaIngresoHasta() As Date
            Get
                Return Me.fechaIngresoHastaField
            End Get
            Set
                Me.fechaIngresoHastaField = value
                Me.RaisePropertyChanged("fechaIngresoHasta")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a numeroAtencion wrapper element with one JavaLanglong child per item, in
        ''' the item namespace given here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroComercial() As System.Nullable(Of Long)()
            Get
                Return Me.numeroComercialField
            End Get
            Set
                Me.numeroComercialField = value
                Me.RaisePropertyChanged("numeroComercial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property viaIngreso() As String()
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable lets Nothing be written as an explicit nil element, but only when
        ''' numeroImportacionSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property numeroImportacion() As System.Nullable(Of Long)
            Get
                Return Me.numeroImportacionField
            End Get
            Set
                ' Setting the value does not set numeroImportacionSpecified, so callers must set
                ' both for the number to be sent.
                Me.numeroImportacionField = value
                Me.RaisePropertyChanged("numeroImportacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML itself; it only steers whether numeroImportacion is written, and the
        ''' serializer sets it when it reads a message containing that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroImportacionSpecified() As Boolean
            Get
                Return Me.numeroImportacionFieldSpecified
            End Get
            Set
                Me.numeroImportacionFieldSpecified = value
                Me.RaisePropertyChanged("numeroImportacionSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no subscribers does nothing, so the setters also work when nothing
            ' is listening.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Respuesta's elements belong to the namespace on XmlType, which is separate from the request
    ''' class's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' All three strings are nullable, so Nothing is written as a nil element instead of being
        ''' omitted, keeping all three elements present and in order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                Me.RaisePropertyChanged("resCodigo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("resMensaje")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property resSeveridad() As String
            Get
                Return Me.resSeveridadField
            End Get
            Set
                Me.resSeveridadField = value
                Me.RaisePropertyChanged("resSeveridad")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
