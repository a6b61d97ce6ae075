' Declares XML-serializable enumerations for documents in a single XML namespace. All are
' anonymous types, and all but the last may also stand as a document root. None carries XmlEnum,
' so each member's name is its exact serialized text.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace Renvalio.clsDocSalidaSva
    
    ''' <summary>
    ''' AnonymousType binds this enum to an inline simple type, and XmlRoot lets a lone value be
    ''' serialized as a whole document in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=false)>  _
    Public Enum id_comprador_tipo
        
        R
        
        O
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=false)>  _
    Public Enum tipo_documento_codigo
        
        ''' <summary>
        ''' Member names are written verbatim, so renaming one stops existing documents from reading
        ''' back.
        ''' </summary>
        S
        
        MS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=false)>  _
    Public Enum declara_certificado
        
        ''' <summary>
        ''' The text S also appears in tipo_documento_codigo; the enum type of the target field
        ''' decides which member it becomes.
        ''' </summary>
        S
        
        N
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1", IsNullable:=false)>  _
    Public Enum autorizacion_formato
        
        E
        
        M
        
        N
    End Enum
    
    ''' <summary>
    ''' Unlike the enums above, this one has no XmlRoot, and it is a separate type from the
    ''' documentoID in Renvalio.CIaduDocIngreso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.aduana.cl/xml/esquemas/zf/salida/v1")>  _
    Public Enum documentoID
        
        Documento201
    End Enum
End Namespace
