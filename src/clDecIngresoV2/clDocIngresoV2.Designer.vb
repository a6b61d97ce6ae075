Option Strict Off
Option Explicit On

Namespace Renvalio.clDecIngresoV2

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class documentosadjuntos

        Private documentoadjuntoField() As documentoadjunto

        <System.Xml.Serialization.XmlElementAttribute("documentoadjunto")> _
        Public Property documentoadjunto() As documentoadjunto()
            Get
                Return Me.documentoadjuntoField
            End Get
            Set(ByVal value As documentoadjunto())
                Me.documentoadjuntoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class bultos

        Private bultoField() As bulto

        <System.Xml.Serialization.XmlElementAttribute("bulto")> _
        Public Property bulto() As bulto()
            Get
                Return Me.bultoField
            End Get
            Set(ByVal value As bulto())
                Me.bultoField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class contenedores

        Private contenedorField() As contenedor

        <System.Xml.Serialization.XmlElementAttribute("contenedor")> _
        Public Property contenedor() As contenedor()
            Get
                Return Me.contenedorField
            End Get
            Set(ByVal value As contenedor())
                Me.contenedorField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class detalle

        Private itemField() As item

        <System.Xml.Serialization.XmlElementAttribute("item")> _
        Public Property item() As item()
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As item())
                Me.itemField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class autorizaciones_organismos_externos

        Private autorizacion_organismos_externosField() As autorizacion_organismos_externos

        <System.Xml.Serialization.XmlElementAttribute("autorizacion_organismos_externos")> _
        Public Property autorizacion_organismos_externos() As autorizacion_organismos_externos()
            Get
                Return Me.autorizacion_organismos_externosField
            End Get
            Set(ByVal value As autorizacion_organismos_externos())
                Me.autorizacion_organismos_externosField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> Public Class descriptores

        Private descriptorField() As descriptor

        <System.Xml.Serialization.XmlElementAttribute("descriptor")> _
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
