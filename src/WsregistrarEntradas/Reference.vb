' Declares two XML-serialized data types. One is a request body carrying a single XML string of
' code updates. The other is a response record describing an item leaving a location, with
' quantities, identifiers, a date and status text. Both keep each value in a private field behind
' a property whose setter stores the value and then raises PropertyChanged with the property's
' name. Element order on the wire comes from the Order values, not from the order of the source.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Renvalio.WsregistrarEntradas
    
    ''' <summary>
    ''' An anonymous schema type, so it is written only as its enclosing element. Its one payload is
    ''' itself an XML document held as a string, so it is escaped as text when sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/prd/wsn")>  _
    Public Class actualizarCodigosPDM
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private actualizacionesXMLField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property actualizacionesXML() As String
            Get
                Return Me.actualizacionesXMLField
            End Get
            Set
                Me.actualizacionesXMLField = value
                ' Raised on every set, including when the value is unchanged.
                Me.RaisePropertyChanged("actualizacionesXML")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response record for goods leaving a storage location. Unlike the request types, it belongs
    ''' to the "java:cl.garsaro.sve.prd.eo" namespace. Element names equal the property names, so
    ''' renaming a property changes the XML that is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="java:cl.garsaro.sve.prd.eo")>  _
    Public Class RespuestaRegistroSalidaUbicacionEO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Numeric and date members are Nullable so that an absent or nil value stays distinct from
        ''' zero. For example, CantidadBulto set to Nothing means no count was sent, while 0 means a
        ''' count of zero.
        ''' </summary>
        Private cantidadBultoField As System.Nullable(Of Long)
        
        Private cantidadItemField As System.Nullable(Of Double)
        
        Private codigoAduaneroItemField As String
        
        Private codigoRespuestaField As String
        
        Private codigoUbicacionOrigenField As String
        
        ''' <summary>
        ''' A nil or absent element gives Nothing here instead of Date.MinValue.
        ''' </summary>
        Private fechaVisacionField As System.Nullable(Of Date)
        
        Private idItemField As System.Nullable(Of Long)
        
        Private idLocalidadUbicacionField As System.Nullable(Of Long)
        
        Private nombreUbicacionOrigenField As String
        
        Private pesoBultoField As System.Nullable(Of Double)
        
        Private severidadRespuestaField As String
        
        Private textoRespuestaField As String
        
        Private tipoBultoCodigoField As String
        
        ''' <summary>
        ''' IsNullable:=true makes the serializer write a Nothing value as an empty element marked
        ''' xsi:nil instead of leaving it out. It reads such an element back as Nothing. Every
        ''' property of this class uses this setting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CantidadBulto() As System.Nullable(Of Long)
            Get
                Return Me.cantidadBultoField
            End Get
            Set
                Me.cantidadBultoField = value
                Me.RaisePropertyChanged("CantidadBulto")
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is a Double, unlike the Long package count, so fractional amounts such as 2.5
        ''' round-trip unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CantidadItem() As System.Nullable(Of Double)
            Get
                Return Me.cantidadItemField
            End Get
            Set
                Me.cantidadItemField = value
                Me.RaisePropertyChanged("CantidadItem")
            End Set
        End Property
        
        ''' <summary>
        ''' For String properties, IsNullable affects only Nothing. An empty string is still written
        ''' as an empty element without the nil mark, so the two read back differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CodigoAduaneroItem() As String
            Get
                Return Me.codigoAduaneroItemField
            End Get
            Set
                Me.codigoAduaneroItemField = value
                Me.RaisePropertyChanged("CodigoAduaneroItem")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as plain text: any code value the service sends is accepted as is, with no check in
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CodigoRespuesta() As String
            Get
                Return Me.codigoRespuestaField
            End Get
            Set
                Me.codigoRespuestaField = value
                Me.RaisePropertyChanged("CodigoRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CodigoUbicacionOrigen() As String
            Get
                Return Me.codigoUbicacionOrigenField
            End Get
            Set
                Me.codigoUbicacionOrigenField = value
                Me.RaisePropertyChanged("CodigoUbicacionOrigen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property FechaVisacion() As System.Nullable(Of Date)
            Get
                Return Me.fechaVisacionField
            End Get
            Set
                Me.fechaVisacionField = value
                Me.RaisePropertyChanged("FechaVisacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Identifiers are 64-bit, so values above 2,147,483,647 still fit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property IdItem() As System.Nullable(Of Long)
            Get
                Return Me.idItemField
            End Get
            Set
                Me.idItemField = value
                Me.RaisePropertyChanged("IdItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property IdLocalidadUbicacion() As System.Nullable(Of Long)
            Get
                Return Me.idLocalidadUbicacionField
            End Get
            Set
                Me.idLocalidadUbicacionField = value
                Me.RaisePropertyChanged("IdLocalidadUbicacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property NombreUbicacionOrigen() As String
            Get
                Return Me.nombreUbicacionOrigenField
            End Get
            Set
                Me.nombreUbicacionOrigenField = value
                Me.RaisePropertyChanged("NombreUbicacionOrigen")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property PesoBulto() As System.Nullable(Of Double)
            Get
                Return Me.pesoBultoField
            End Get
            Set
                Me.pesoBultoField = value
                Me.RaisePropertyChanged("PesoBulto")
            End Set
        End Property
        
        ''' <summary>
        ''' Severity, like the code and the message text, is stored exactly as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property SeveridadRespuesta() As String
            Get
                Return Me.severidadRespuestaField
            End Get
            Set
                Me.severidadRespuestaField = value
                Me.RaisePropertyChanged("SeveridadRespuesta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property TextoRespuesta() As String
            Get
                Return Me.textoRespuestaField
            End Get
            Set
                Me.textoRespuestaField = value
                Me.RaisePropertyChanged("TextoRespuesta")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 is the last position used. A new member needs its own Order value, because once
        ''' any member sets Order the serializer requires every member to set it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property TipoBultoCodigo() As String
            Get
                Return Me.tipoBultoCodigoField
            End Get
            Set
                Me.tipoBultoCodigoField = value
                Me.RaisePropertyChanged("TipoBultoCodigo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the record itself, so one handler attached to several records can tell
            ' which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
