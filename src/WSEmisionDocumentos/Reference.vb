' Defines the XML shapes used in the emission service's messages. The inventory report request
' carries fourteen elements in a fixed sequence. One of those elements is a RutEO value in its own
' namespace. Respuesta holds the status text the service returns. Every setter raises
' PropertyChanged, and the Order values on the elements decide the order XmlSerializer writes and
' expects them in.
Option Strict On
Option Explicit On


Namespace Renvalio.WSEmisionDocumentos
    
    ''' <summary>
    ''' Anonymous type in the wsn namespace. The element name comes from whatever member holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class emitirInformeInventario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written under its own type namespace, java:cl.garsaro.sve.app.eo, not the wsn namespace of
        ''' this request. When it is Nothing the element is omitted.
        ''' </summary>
        Private rutEmpresaField As RutEO
        
        ''' <summary>
        ''' This and the other String fields are left out of the XML while they are Nothing.
        ''' </summary>
        Private tipoFormatoField As String
        
        ''' <summary>
        ''' A Date value type with no Specified switch, so it is always written. If it is never set,
        ''' it goes out as 0001-01-01T00:00:00.
        ''' </summary>
        Private fechaCorteField As Date
        
        Private tipoInventarioField As String
        
        ''' <summary>
        ''' Sent only when mesFieldSpecified is True.
        ''' </summary>
        Private mesField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Starts False, which keeps mes out of the request until it is set to True.
        ''' </summary>
        Private mesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when anioFieldSpecified is True.
        ''' </summary>
        Private anioField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Starts False, like mesFieldSpecified; setting anio does not change it.
        ''' </summary>
        Private anioFieldSpecified As Boolean
        
        Private codigoPDMField As String
        
        Private codigoLocalidadField As String
        
        Private nivelAgrupacionField As String
        
        Private codigoArancelarioField As String
        
        ''' <summary>
        ''' Both stock fields are free text, and nothing here checks their content.
        ''' </summary>
        Private stockBloqueadoField As String
        
        Private stockDisponibleField As String
        
        Private codigoTipoDocumentoField As String
        
        Private codigoUbicacionField As String
        
        ''' <summary>
        ''' Once any member has an Order, every serialized member must have one. A new property
        ''' needs the next number, or the serializer throws when it is built.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property rutEmpresa() As RutEO
            Get
                Return Me.rutEmpresaField
            End Get
            Set
                Me.rutEmpresaField = value
                Me.RaisePropertyChanged("rutEmpresa")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property tipoFormato() As String
            Get
                Return Me.tipoFormatoField
            End Get
            Set
                Me.tipoFormatoField = value
                Me.RaisePropertyChanged("tipoFormato")
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable and no Specified partner, so a date element is present in every request.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaCorte() As Date
            Get
                Return Me.fechaCorteField
            End Get
            Set
                Me.fechaCorteField = value
                Me.RaisePropertyChanged("fechaCorte")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property tipoInventario() As String
            Get
                Return Me.tipoInventarioField
            End Get
            Set
                Me.tipoInventarioField = value
                Me.RaisePropertyChanged("tipoInventario")
            End Set
        End Property
        
        ''' <summary>
        ''' With mesSpecified True, Nothing goes out as an element with xsi:nil instead of a month
        ''' number.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property mes() As System.Nullable(Of Integer)
            Get
                Return Me.mesField
            End Get
            Set
                Me.mesField = value
                Me.RaisePropertyChanged("mes")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing this raises PropertyChanged on its own name, separately from mes.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mesSpecified() As Boolean
            Get
                Return Me.mesFieldSpecified
            End Get
            Set
                Me.mesFieldSpecified = value
                Me.RaisePropertyChanged("mesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Specified and nil rules as mes.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property anio() As System.Nullable(Of Integer)
            Get
                Return Me.anioField
            End Get
            Set
                Me.anioField = value
                Me.RaisePropertyChanged("anio")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting anio does not turn this on.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anioSpecified() As Boolean
            Get
                Return Me.anioFieldSpecified
            End Get
            Set
                Me.anioFieldSpecified = value
                Me.RaisePropertyChanged("anioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places codigoPDM right after the two optional numbers.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property codigoPDM() As String
            Get
                Return Me.codigoPDMField
            End Get
            Set
                Me.codigoPDMField = value
                Me.RaisePropertyChanged("codigoPDM")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property codigoLocalidad() As String
            Get
                Return Me.codigoLocalidadField
            End Get
            Set
                Me.codigoLocalidadField = value
                Me.RaisePropertyChanged("codigoLocalidad")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property nivelAgrupacion() As String
            Get
                Return Me.nivelAgrupacionField
            End Get
            Set
                Me.nivelAgrupacionField = value
                Me.RaisePropertyChanged("nivelAgrupacion")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property codigoArancelario() As String
            Get
                Return Me.codigoArancelarioField
            End Get
            Set
                Me.codigoArancelarioField = value
                Me.RaisePropertyChanged("codigoArancelario")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10; stockBloqueado and stockDisponible keep this order in the XML.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property stockBloqueado() As String
            Get
                Return Me.stockBloqueadoField
            End Get
            Set
                Me.stockBloqueadoField = value
                Me.RaisePropertyChanged("stockBloqueado")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property stockDisponible() As String
            Get
                Return Me.stockDisponibleField
            End Get
            Set
                Me.stockDisponibleField = value
                Me.RaisePropertyChanged("stockDisponible")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property codigoTipoDocumento() As String
            Get
                Return Me.codigoTipoDocumentoField
            End Get
            Set
                Me.codigoTipoDocumentoField = value
                Me.RaisePropertyChanged("codigoTipoDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the sequence, at Order 13.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property codigoUbicacion() As String
            Get
                Return Me.codigoUbicacionField
            End Get
            Set
                Me.codigoUbicacionField = value
                Me.RaisePropertyChanged("codigoUbicacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate before invoking it, so a handler removed concurrently does not cause
        ''' a call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Named type in the java:cl.garsaro.sve.app.eo namespace. Element names are taken from the
    ''' property names, so they keep the capital D and N.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.app.eo")>  _
    Public Class RutEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dvField As String
        
        ''' <summary>
        ''' Has no Specified partner, so this element is always written, and Nothing goes out as
        ''' xsi:nil.
        ''' </summary>
        Private nroField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The element is named Dv, matching the property name. Nothing is written as a nil
        ''' element, not left out.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Dv() As String
            Get
                Return Me.dvField
            End Get
            Set
                Me.dvField = value
                Me.RaisePropertyChanged("Dv")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts Nro after Dv in the XML.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Nro() As System.Nullable(Of Long)
            Get
                Return Me.nroField
            End Get
            Set
                Me.nroField = value
                Me.RaisePropertyChanged("Nro")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy, check and invoke sequence as the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Status returned with every call, in its own namespace, java:cl.garsaro.sve.utl.bo. Any member
    ''' may come back as Nothing, so check each one before comparing codes or showing the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.utl.bo")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Read from the reply. A nil element comes back as Nothing.
        ''' </summary>
        Private resCodigoField As String
        
        Private resMensajeField As String
        
        Private resSeveridadField As String
        
        ''' <summary>
        ''' IsNullable means the service may send this element empty with xsi:nil, which reads as
        ''' Nothing.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property resCodigo() As String
            Get
                Return Me.resCodigoField
            End Get
            Set
                Me.resCodigoField = value
                Me.RaisePropertyChanged("resCodigo")
            End Set
        End Property
        
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property resMensaje() As String
            Get
                Return Me.resMensajeField
            End Get
            Set
                Me.resMensajeField = value
                Me.RaisePropertyChanged("resMensaje")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2, the last of the three status elements.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
        
        ''' <summary>
        ''' Bindings on a Respuesta refresh whenever one of its properties is set after the object
        ''' is read.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
