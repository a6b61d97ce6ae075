Namespace Renvalio.WebBandejasF

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaPersonalizada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sent as the first child element (Order 0). Because it is a plain string, Nothing leaves
        ''' the element out, while an empty string still writes it empty.
        ''' </summary>
        Private glosaField As String
        
        ''' <summary>
        ''' Each entry is written as a &lt;JavaLangstring&gt; item in the java:cl.garsaro.sve.cns.wsn
        ''' namespace, not in the namespace of its parent. The service matches on that exact name
        ''' and namespace, so renaming the item breaks the match.
        ''' </summary>
        Private tipoDocumentosField() As String
        
        ''' <summary>
        ''' Uses the same JavaLangstring item name and java:cl.garsaro.sve.cns.wsn namespace as
        ''' tipoDocumentosField. When the array is Nothing, the whole codigoAduanero wrapper is left
        ''' out; an empty array still writes an empty wrapper element.
        ''' </summary>
        Private codigoAduaneroField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property glosa() As String
            Get
                Return Me.glosaField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads glosa back
                ' already sees the new value.
                Me.glosaField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because no comparison is made first.
                Me.RaisePropertyChanged("glosa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumentos() As String()
            Get
                ' The array reference itself is returned, so changing its items through that
                ' reference alters this object's data without raising PropertyChanged. Only
                ' assigning a whole array through the setter notifies.
                Return Me.tipoDocumentosField
            End Get
            Set
                Me.tipoDocumentosField = value
                ' The literal must match the property name. A property renamed without updating
                ' this string would notify bindings under the old name.
                Me.RaisePropertyChanged("tipoDocumentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property codigoAduanero() As String()
            Get
                Return Me.codigoAduaneroField
            End Get
            Set
                Me.codigoAduaneroField = value
                ' Replacing the array notifies under codigoAduanero; editing an item of the stored
                ' array does not.
                Me.RaisePropertyChanged("codigoAduanero")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event and raiser rather than sharing a base type, so a
        ''' change to notification must be made in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the event, always with the
        ''' instance itself as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in VB does nothing when no handler is attached, so no null check is
            ' needed before it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class consultarBandejaPersonalizadaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply carries its whole payload in this one string; nothing in this class gives it
        ''' further structure.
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
                ' The brackets around return in the property only escape the VB keyword, so the
                ' element name and the notified name are both plain return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class consultarBandejaPersonalizadaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public consultarBandejaPersonalizada As Renvalio.WebBandejasF.consultarBandejaPersonalizada
        
        '''<remarks/>
        Public Sub New()
            ' Leaves token and the body as Nothing so the public fields can be set afterwards.
            ' Because the contract is unwrapped, the consultarBandejaPersonalizada element goes
            ' straight into the SOAP body with no wrapper named after this class.
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal consultarBandejaPersonalizada As Renvalio.WebBandejasF.consultarBandejaPersonalizada)
            MyBase.New()
            ' Both values are stored as given, Nothing included, without any check. The token goes
            ' out as a SOAP header in the cl.garsaro.sve namespace, separate from the body
            ' namespace.
            Me.token = token
            Me.consultarBandejaPersonalizada = consultarBandejaPersonalizada
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class consultarBandejaPersonalizadaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WebBandejasF.Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public consultarBandejaPersonalizadaResponse As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse
        
        '''<remarks/>
        Public Sub New()
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WebBandejasF.Respuesta, ByVal consultarBandejaPersonalizadaResponse As Renvalio.WebBandejasF.consultarBandejaPersonalizadaResponse)
            ' Stores all three values as given, Nothing included, with no check on any of them.
            MyBase.New()
            Me.token = token
            ' respuesta rides as a second header beside token, so it reaches the caller apart from
            ' the string held in the body.
            Me.respuesta = respuesta
            Me.consultarBandejaPersonalizadaResponse = consultarBandejaPersonalizadaResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosEliminados
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member of this class carries an explicit Order from 0 to 16, and those numbers
        ''' decide the element sequence. XmlSerializer rejects a type where only some members have
        ''' Order, so any member added here needs one too.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private destinoDocumentoField As String
        
        ''' <summary>
        ''' Date is a value type with no Specified companion, so all four date fields are always
        ''' serialized. One left unset goes out as Date's default, midnight on 1 January of year 1.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private fechaRechazoDesdeField As Date
        
        Private fechaRechazoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Each entry is a nullable Long, so a single item can be Nothing while the array exists.
        ''' The array itself being Nothing omits the numeroAtencion wrapper.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The Desde and Hasta bounds are held as text, so nothing here checks that they are
        ''' numeric or that Desde does not exceed Hasta.
        ''' </summary>
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        ''' <summary>
        ''' Sent as JavaLangstring items at Order 13, the same item form as tipoDocumento at Order
        ''' 0.
        ''' </summary>
        Private rutCompradorField() As String
        
        Private textoRechazoField As String
        
        ''' <summary>
        ''' A plain string written at Order 15, between textoRechazo and viaIngreso.
        ''' </summary>
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                ' No check ties fechaIngresoDesde to fechaIngresoHasta; a Desde later than Hasta
                ' is stored and sent as is.
                Me.fechaIngresoDesdeField = value
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property fechaRechazoDesde() As Date
            Get
                Return Me.fechaRechazoDesdeField
            End Get
            Set
                ' As with the entry dates, the rejection range is stored without comparing its two
                ' ends.
                Me.fechaRechazoDesdeField = value
                Me.RaisePropertyChanged("fechaRechazoDesde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property fechaRechazoHasta() As Date
            Get
                Return Me.fechaRechazoHastaField
            End Get
            Set
                Me.fechaRechazoHastaField = value
                Me.RaisePropertyChanged("fechaRechazoHasta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set
                Me.glosaDocumentoField = value
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroAtencion() As System.Nullable(Of Long)()
            Get
                ' Items are named JavaLanglong rather than JavaLangstring, in the same
                ' java:cl.garsaro.sve.cns.wsn namespace, to match the Long element type.
                Return Me.numeroAtencionField
            End Get
            Set
                Me.numeroAtencionField = value
                Me.RaisePropertyChanged("numeroAtencion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                ' Returns the stored array itself, so item edits made through it bypass
                ' PropertyChanged.
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property procedenciaDocumento() As String
            Get
                Return Me.procedenciaDocumentoField
            End Get
            Set
                Me.procedenciaDocumentoField = value
                Me.RaisePropertyChanged("procedenciaDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=13),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property textoRechazo() As String
            Get
                Return Me.textoRechazoField
            End Get
            Set
                Me.textoRechazoField = value
                ' textoRechazo appears only in this class; obtenerPendientesCertificacion has no
                ' counterpart.
                Me.RaisePropertyChanged("textoRechazo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                ' viaIngreso is the last element (Order 16), so it is written after cuentaUsuario.
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        ''' <summary>
        ''' Bindings subscribe here; every setter above raises it with its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised synchronously on the calling thread, so a slow handler delays
            ' the setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerDocumentosEliminadosResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same single-string shape as consultarBandejaPersonalizadaResponse but is a
        ''' separate type, so the two cannot be swapped in their message contracts.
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
                ' Notifies as return, without brackets, matching the element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosEliminadosRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosEliminados As Renvalio.WebBandejasF.obtenerDocumentosEliminados
        
        '''<remarks/>
        Public Sub New()
            ' Because the contract is unwrapped, the obtenerDocumentosEliminados element sits
            ' directly in the SOAP body, with token as a header in cl.garsaro.sve.
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal obtenerDocumentosEliminados As Renvalio.WebBandejasF.obtenerDocumentosEliminados)
            ' Stores token and body as given; a Nothing body reaches the serializer unchanged.
            MyBase.New()
            Me.token = token
            Me.obtenerDocumentosEliminados = obtenerDocumentosEliminados
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class obtenerDocumentosEliminadosResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="cl.garsaro.sve")>  _
        Public respuesta As Renvalio.WebBandejasF.Respuesta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cl/garsaro/sve/cns/wsn", Order:=0)>  _
        Public obtenerDocumentosEliminadosResponse As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse
        
        '''<remarks/>
        Public Sub New()
            ' Leaves token, respuesta and the body Nothing; they are filled from the two headers
            ' and the body element of the reply.
            MyBase.New()
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal token As String, ByVal respuesta As Renvalio.WebBandejasF.Respuesta, ByVal obtenerDocumentosEliminadosResponse As Renvalio.WebBandejasF.obtenerDocumentosEliminadosResponse)
            MyBase.New()
            ' Both header values are stored as given, in the same cl.garsaro.sve namespace as the
            ' request token.
            Me.token = token
            Me.respuesta = respuesta
            Me.obtenerDocumentosEliminadosResponse = obtenerDocumentosEliminadosResponse
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.33440"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://cl/garsaro/sve/cns/wsn")>  _
    Public Class obtenerPendientesCertificacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries the same filter fields as obtenerDocumentosEliminados minus the two rejection
        ''' dates and textoRechazo, so the Order numbers shift. For example, glosaDocumento is 4
        ''' here against 6 there, and cuentaUsuario is 12 against 15.
        ''' </summary>
        Private tipoDocumentoField() As String
        
        Private destinoDocumentoField As String
        
        ''' <summary>
        ''' Both entry dates are always sent, and unset ones go out as Date's default, so a value is
        ''' serialized even when no date was chosen.
        ''' </summary>
        Private fechaIngresoDesdeField As Date
        
        Private fechaIngresoHastaField As Date
        
        Private glosaDocumentoField As String
        
        ''' <summary>
        ''' Single items may be Nothing while the array exists; a Nothing array omits the
        ''' numeroAtencion wrapper.
        ''' </summary>
        Private numeroAtencionField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Held as text like the matching range in obtenerDocumentosEliminados, with no numeric or
        ''' ordering check.
        ''' </summary>
        Private numeroComercialDesdeField As String
        
        Private numeroComercialHastaField As String
        
        Private numeroProvisorioField() As System.Nullable(Of Long)
        
        Private nombreCompradorField As String
        
        Private procedenciaDocumentoField As String
        
        ''' <summary>
        ''' Sent as JavaLangstring items at Order 11, two places before viaIngreso here.
        ''' </summary>
        Private rutCompradorField() As String
        
        Private cuentaUsuarioField As String
        
        Private viaIngresoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property tipoDocumento() As String()
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                ' Assigning a new array notifies; changing items inside the current one does not.
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property destinoDocumento() As String
            Get
                Return Me.destinoDocumentoField
            End Get
            Set
                Me.destinoDocumentoField = value
                Me.RaisePropertyChanged("destinoDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property fechaIngresoDesde() As Date
            Get
                Return Me.fechaIngresoDesdeField
            End Get
            Set
                Me.fechaIngresoDesdeField = value
                ' Stored without any comparison against fechaIngresoHasta.
                Me.RaisePropertyChanged("fechaIngresoDesde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property glosaDocumento() As String
            Get
                Return Me.glosaDocumentoField
            End Get
            Set
                Me.glosaDocumentoField = value
                ' glosaDocumento follows the two entry dates directly here, because this class has
                ' no rejection dates between them.
                Me.RaisePropertyChanged("glosaDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property numeroComercialDesde() As String
            Get
                Return Me.numeroComercialDesdeField
            End Get
            Set
                Me.numeroComercialDesdeField = value
                Me.RaisePropertyChanged("numeroComercialDesde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property numeroComercialHasta() As String
            Get
                Return Me.numeroComercialHastaField
            End Get
            Set
                Me.numeroComercialHastaField = value
                Me.RaisePropertyChanged("numeroComercialHasta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLanglong", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property numeroProvisorio() As System.Nullable(Of Long)()
            Get
                Return Me.numeroProvisorioField
            End Get
            Set
                Me.numeroProvisorioField = value
                ' Items are written as JavaLanglong in java:cl.garsaro.sve.cns.wsn, like
                ' numeroAtencion.
                Me.RaisePropertyChanged("numeroProvisorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property nombreComprador() As String
            Get
                Return Me.nombreCompradorField
            End Get
            Set
                Me.nombreCompradorField = value
                Me.RaisePropertyChanged("nombreComprador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property procedenciaDocumento() As String
            Get
                Return Me.procedenciaDocumentoField
            End Get
            Set
                Me.procedenciaDocumentoField = value
                Me.RaisePropertyChanged("procedenciaDocumento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
         System.Xml.Serialization.XmlArrayItemAttribute("JavaLangstring", [Namespace]:="java:cl.garsaro.sve.cns.wsn")>  _
        Public Property rutComprador() As String()
            Get
                Return Me.rutCompradorField
            End Get
            Set
                Me.rutCompradorField = value
                Me.RaisePropertyChanged("rutComprador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property cuentaUsuario() As String
            Get
                Return Me.cuentaUsuarioField
            End Get
            Set
                Me.cuentaUsuarioField = value
                ' The literal must stay equal to the property name for bindings to match it.
                Me.RaisePropertyChanged("cuentaUsuario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property viaIngreso() As String
            Get
                Return Me.viaIngresoField
            End Get
            Set
                Me.viaIngresoField = value
                ' viaIngreso closes the sequence at Order 13 here, against 16 in
                ' obtenerDocumentosEliminados.
                Me.RaisePropertyChanged("viaIngreso")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises only when handlers are attached and passes this instance as sender, as in the
            ' other classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
