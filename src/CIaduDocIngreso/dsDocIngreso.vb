' Declares wrapper classes for a second namespace, plus an X509Data element in the XML Digital
' Signature namespace that carries a certificate as text. Each wrapper holds one array whose
' entries serialize as repeated child elements directly inside the wrapper's own element. Because
' the wrappers are classes rather than XmlArray members, a caller creates the wrapper object and
' then assigns its array. A Nothing array inside a wrapper writes an empty wrapper element. Each
' wrapper's root mapping is marked nillable, unlike the classes in the other namespace.
Namespace Renvalio.CIaduDocIngreso
    ''' <summary>
    ''' Maps the X509Data element of the signature namespace. X509Certificate is a plain string
    ''' element, and this class does no conversion between that text and certificate bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.w3.org/2000/09/xmldsig#"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#", IsNullable:=False)>  _
    Public Class X509Data

        Private x509CertificateField As String

        Public Property X509Certificate() As String
            Get
                Return Me.x509CertificateField
            End Get
            Set(ByVal value As String)
                Me.x509CertificateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlElement on the array, not XmlArrayItem, puts each documentoadjunto element directly
    ''' inside this class's own element. When this class is the document root and its instance is
    ''' Nothing, IsNullable True writes an xsi:nil element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class documentosadjuntos

        Private documentoadjuntoField() As documentoadjunto

        <System.Xml.Serialization.XmlElementAttribute("documentoadjunto")>  _
        Public Property documentoadjunto() As documentoadjunto()
            Get
                Return Me.documentoadjuntoField
            End Get
            Set(ByVal value As documentoadjunto())
                Me.documentoadjuntoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for bulto entries with the same pattern as documentosadjuntos. Two entries give two
    ''' bulto children inside one bultos element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class bultos

        Private bultoField() As bulto

        <System.Xml.Serialization.XmlElementAttribute("bulto")>  _
        Public Property bulto() As bulto()
            Get
                Return Me.bultoField
            End Get
            Set(ByVal value As bulto())
                Me.bultoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for contenedor entries. An empty or Nothing array still leaves a contenedores
    ''' element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class contenedores

        Private contenedorField() As contenedor

        <System.Xml.Serialization.XmlElementAttribute("contenedor")>  _
        Public Property contenedor() As contenedor()
            Get
                Return Me.contenedorField
            End Get
            Set(ByVal value As contenedor())
                Me.contenedorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for item entries under a detalle element, using the same nillable root mapping as
    ''' the other wrappers here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class detalle

        Private itemField() As item

        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As item()
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As item())
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper whose plural element name contains singular autorizacion_organismos_externos
    ''' children. The child name is set by XmlElement, not taken from the property type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class autorizaciones_organismos_externos

        Private autorizacion_organismos_externosField() As autorizacion_organismos_externos

        <System.Xml.Serialization.XmlElementAttribute("autorizacion_organismos_externos")>  _
        Public Property autorizacion_organismos_externos() As autorizacion_organismos_externos()
            Get
                Return Me.autorizacion_organismos_externosField
            End Get
            Set(ByVal value As autorizacion_organismos_externos())
                Me.autorizacion_organismos_externosField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wrapper for descriptor entries. The array field is returned as stored, so callers share it
    ''' with this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/ingreso/v2", IsNullable:=True)>  _
    Public Class descriptores

        Private descriptorField() As descriptor

        <System.Xml.Serialization.XmlElementAttribute("descriptor")>  _
        Public Property descriptor() As descriptor()
            Get
                Return Me.descriptorField
            End Get
            Set(ByVal value As descriptor())
                Me.descriptorField = value
            End Set
        End Property
    End Class

End Namespace
