' Defines the XML-serializable request and response bodies for one service query, plus a
' three-string status record. The request carries a date range, three lists of nullable longs, a
' list of strings and an optional single long. The response carries one string. XmlSerializer
' writes each type's members as child elements in the sequence fixed by their Order values, and
' reads them back through the public setters. Every setter also raises PropertyChanged with its
' own property name, so listeners can see changes made by callers and by the serializer while it
' fills an object.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Renvalio.WSResultadoLegalizacion
    
    ''' <summary>
    ''' Request body. AnonymousType means the XML type has no name of its own and takes its identity
    ''' from the element that wraps it. Every serialized member here carries an Order, and
    ''' XmlSerializer rejects a type that mixes ordered and unordered members, so any member added
    ''' later needs an Order too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerResultadoProcesoVisacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type with no Specified companion, so this element is always written; an
        ''' unset field goes out as Date.MinValue rather than being omitted.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        ''' <summary>
        ''' Nothing in this class relates this value to fechaIngresoDesde, so any rule about the two
        ''' dates' order is left to the caller or the service.
        ''' </summary>
        Private fechaIngresoHastaField As Date
        
        ''' <summary>
        ''' The three number lists start as Nothing. XmlArray without IsNullable leaves a Nothing
        ''' array out of the XML entirely, while an empty array produces an empty wrapper element,
        ''' and the service may treat those two cases differently.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private numeroComercialField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Strings sent inside the viaIngreso wrapper. They use their own item element name, which
        ''' differs from the item name of the number lists.
        ''' </summary>
        Private viaIngresoField() As String
        
        ''' <summary>
        ''' A single optional long, paired with numeroImportacionFieldSpecified through the
        ''' XxxSpecified naming convention that XmlSerializer recognises.
        ''' </summary>
        Private numeroImportacionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Defaults to False, so numeroImportacion is left out of the XML until a caller sets this
        ''' to True. Assigning the number alone does not make it appear.
        ''' </summary>
        Private numeroImportacionFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property numeroImportacion() As System.Nullable(Of Long)
            Get
                Return Me.numeroImportacionField
            End Get
            Set
                ' With IsNullable true, a Specified of True combined with a Nothing value is
                ' written as an element marked xsi:nil instead of being skipped.
                Me.numeroImportacionField = value
                Me.RaisePropertyChanged("numeroImportacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroImportacionSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. On reading, XmlSerializer sets
                ' it to True when the numeroImportacion element is present.
                Return Me.numeroImportacionFieldSpecified
            End Get
            Set
                Me.numeroImportacionFieldSpecified = value
                Me.RaisePropertyChanged("numeroImportacionSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB stores the subscribers in a hidden field named PropertyChangedEvent, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that a handler removed on another thread
            ' between the test and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the notification is skipped. Setters call this on every
            ' assignment, even when the new value equals the old one.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' IsNullable on each of the three properties below means a Nothing string is written as an
        ''' xsi:nil element rather than dropped. The order on the wire is resCodigo, resMensaje,
        ''' resSeveridad.
        ''' </summary>
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerResultadoProcesoVisacionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The entire reply content is one string. The property is bracketed as [return] because
        ''' return is a VB keyword, while the XML element and the change notification both use the
        ''' plain name.
        ''' </summary>
        Private returnField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
