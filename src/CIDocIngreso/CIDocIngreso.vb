' Classes mapped with XmlSerializer attributes to elements of the ingreso document namespace, so
' that a graph of instances can be written to or read from XML. item holds one detail line: tariff
' quantities and values, plus nested lists of authorisations from external bodies and of
' descriptors. detalle, bultos, contenedores and documentosadjuntos each wrap an array as repeated
' child elements. The standalone autorizaciones_organismos_externos and descriptores classes give
' the same XML shape as the lists inside item. Each optional number in item pairs a Nullable value
' with a Boolean Specified flag that the serializer checks before writing and sets when reading,
' so callers must set both. Every class carries its own XmlRoot and can be the root of a document;
' TmstFirma's root is in no namespace.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

Namespace Renvalio.CIDocIngreso
''' <summary>
''' One detail line of the document. When reading, the serializer sets each Specified flag to show
''' which optional elements were present. When writing, it leaves out any element whose flag is
''' False, even if the paired Nullable holds a number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=false)>  _
Public Class item
    
    ''' <summary>
    ''' Kept as text, so nothing in this class parses, converts or range-checks the line number.
    ''' </summary>
    Private nro_itemField As String
    
    Private codigo_arancelarioField As String
    
    ''' <summary>
    ''' Both this value and the flag below it must be set for the element to appear in the output.
    ''' </summary>
    Private cantidad_unidad_medida_arancelariaField As System.Nullable(Of Decimal)
    
    Private cantidad_unidad_medida_arancelariaFieldSpecified As Boolean
    
    Private unidad_medida_codigoField As String
    
    Private unidades_setField As System.Nullable(Of Decimal)
    
    Private unidades_setFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain Decimal with no Nothing state, so its default of 0 cannot be told apart from a real
    ''' zero.
    ''' </summary>
    Private cantidadField As Decimal
    
    Private total_valor_cifField As System.Nullable(Of Decimal)
    
    Private total_valor_cifFieldSpecified As Boolean
    
    Private total_valor_ingresoField As System.Nullable(Of Decimal)
    
    Private total_valor_ingresoFieldSpecified As Boolean
    
    Private autorizaciones_organismos_externosField() As autorizacion_organismos_externos
    
    Private pdm_codigoField As String
    
    Private descriptoresField() As descriptor
    
    ''' <summary>
    ''' The schema type is xs:integer but the member is a String; a line number of 12 is assigned as
    ''' "12".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property nro_item() As String
        Get
            Return Me.nro_itemField
        End Get
        Set
            Me.nro_itemField = value
        End Set
    End Property
    
    Public Property codigo_arancelario() As String
        Get
            Return Me.codigo_arancelarioField
        End Get
        Set
            Me.codigo_arancelarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag decides whether the element is written, and this value decides its content. For
    ''' example, 3.5 with the flag False writes nothing, 3.5 with the flag True writes 3.5, and
    ''' Nothing with the flag True writes an empty element marked xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property cantidad_unidad_medida_arancelaria() As System.Nullable(Of Decimal)
        Get
            Return Me.cantidad_unidad_medida_arancelariaField
        End Get
        Set
            Me.cantidad_unidad_medida_arancelariaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself from becoming an element. The serializer still pairs it with
    ''' cantidad_unidad_medida_arancelaria because the name ends in Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cantidad_unidad_medida_arancelariaSpecified() As Boolean
        Get
            Return Me.cantidad_unidad_medida_arancelariaFieldSpecified
        End Get
        Set
            Me.cantidad_unidad_medida_arancelariaFieldSpecified = value
        End Set
    End Property
    
    Public Property unidad_medida_codigo() As String
        Get
            Return Me.unidad_medida_codigoField
        End Get
        Set
            Me.unidad_medida_codigoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same value-and-flag pairing as cantidad_unidad_medida_arancelaria: omitted while
    ''' unidades_setSpecified is False, and written as xsi:nil when the flag is True and the value
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unidades_set() As System.Nullable(Of Decimal)
        Get
            Return Me.unidades_setField
        End Get
        Set
            Me.unidades_setField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True by the caller after assigning unidades_set, or the value is silently
    ''' dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property unidades_setSpecified() As Boolean
        Get
            Return Me.unidades_setFieldSpecified
        End Get
        Set
            Me.unidades_setFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not nullable, so cantidadSpecified alone decides whether it is written; an unset item
    ''' writes 0.
    ''' </summary>
    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set
            Me.cantidadField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Auto-implemented, so it has no explicit field like the other flags. It starts False, which
    ''' means a new item leaves cantidad out of the XML until this is set True. Reading a document
    ''' that contains cantidad sets it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property cantidadSpecified() As Boolean
    
    ''' <summary>
    ''' Omitted unless total_valor_cifSpecified is True. With the flag True and the value Nothing,
    ''' it is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_valor_cif() As System.Nullable(Of Decimal)
        Get
            Return Me.total_valor_cifField
        End Get
        Set
            Me.total_valor_cifField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reflects, after reading, whether the CIF total appeared in the source XML at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property total_valor_cifSpecified() As Boolean
        Get
            Return Me.total_valor_cifFieldSpecified
        End Get
        Set
            Me.total_valor_cifFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as total_valor_cif: its flag controls whether the element is present, and
    ''' Nothing under a True flag becomes xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property total_valor_ingreso() As System.Nullable(Of Decimal)
        Get
            Return Me.total_valor_ingresoField
        End Get
        Set
            Me.total_valor_ingresoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property total_valor_ingresoSpecified() As Boolean
        Get
            Return Me.total_valor_ingresoFieldSpecified
        End Get
        Set
            Me.total_valor_ingresoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a wrapper element holding one autorizacion_organismos_externos child per entry.
    ''' An array set to Nothing writes the wrapper as xsi:nil, and an empty array writes an empty
    ''' wrapper. Nothing entries inside the array produce no child element because the item
    ''' attribute is not nullable.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("autorizacion_organismos_externos", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
    Public Property autorizaciones_organismos_externos() As autorizacion_organismos_externos()
        Get
            Return Me.autorizaciones_organismos_externosField
        End Get
        Set
            Me.autorizaciones_organismos_externosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no Specified flag, so a Nothing value is still written, as an xsi:nil element, rather
    ''' than left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property pdm_codigo() As String
        Get
            Return Me.pdm_codigoField
        End Get
        Set
            Me.pdm_codigoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same wrapper rules as autorizaciones_organismos_externos: Nothing gives a nil
    ''' wrapper, an empty array gives an empty wrapper, and Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("descriptor", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
    Public Property descriptores() As descriptor()
        Get
            Return Me.descriptoresField
        End Get
        Set
            Me.descriptoresField = value
        End Set
    End Property
 
End Class

''' <summary>
''' One authorisation issued by an external body for an item line. All members are text except
''' fecha.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=false)>  _
Public Class autorizacion_organismos_externos
    
    Private declara_certificadoField As String
    
    Private organismo_externo_codigoField As String
    
    Private tipoField As String
    
    Private numeroField As String
    
    ''' <summary>
    ''' Not nullable, so an authorisation always carries a date. An unassigned one holds
    ''' Date.MinValue.
    ''' </summary>
    Private fechaField As Date
    
    Private glosa_autorizacionField As String
    
    ''' <summary>
    ''' Free text; no values are checked or restricted here.
    ''' </summary>
    Public Property declara_certificado() As String
        Get
            Return Me.declara_certificadoField
        End Get
        Set
            Me.declara_certificadoField = value
        End Set
    End Property
    
    Public Property organismo_externo_codigo() As String
        Get
            Return Me.organismo_externo_codigoField
        End Get
        Set
            Me.organismo_externo_codigoField = value
        End Set
    End Property
    
    Public Property tipo() As String
        Get
            Return Me.tipoField
        End Get
        Set
            Me.tipoField = value
        End Set
    End Property
    
    Public Property numero() As String
        Get
            Return Me.numeroField
        End Get
        Set
            Me.numeroField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The xs:date type writes only the calendar date, so any time of day is dropped on writing and
    ''' comes back as midnight on reading. There is no Specified flag, so the element is always
    ''' written; an unassigned fecha writes 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property fecha() As Date
        Get
            Return Me.fechaField
        End Get
        Set
            Me.fechaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other string members, which are omitted when Nothing, this one is written as an
    ''' xsi:nil element when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property glosa_autorizacion() As String
        Get
            Return Me.glosa_autorizacionField
        End Get
        Set
            Me.glosa_autorizacionField = value
        End Set
    End Property
    
End Class

''' <summary>
''' A code-and-value pair held as plain text. Either member left as Nothing is omitted from the
''' output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=false)>  _
Public Class descriptor
    
    Private descriptor_codigoField As String
    
    Private descriptor_valorField As String
    
    Public Property descriptor_codigo() As String
        Get
            Return Me.descriptor_codigoField
        End Get
        Set
            Me.descriptor_codigoField = value
        End Set
    End Property
    
    Public Property descriptor_valor() As String
        Get
            Return Me.descriptor_valorField
        End Get
        Set
            Me.descriptor_valorField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Has no members, so it writes as an empty element with no namespace. When reading, any child
''' content of that element is ignored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class TmstFirma
    
End Class

''' <summary>
''' XmlElement on the array writes each entry as a documentoadjunto element directly under this
''' root, with no inner wrapper. Nothing or an empty array leaves the root empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=false)>  _
Public Class documentosadjuntos
    
    Private documentoadjuntoField() As documentoadjunto
    
    <System.Xml.Serialization.XmlElementAttribute("documentoadjunto")>  _
    Public Property documentoadjunto() As documentoadjunto()
        Get
            Return Me.documentoadjuntoField
        End Get
        Set
            Me.documentoadjuntoField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Each bulto is written as a direct child element. Because the root is nullable, serializing
''' Nothing as the root produces an element marked xsi:nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=true)>  _
Public Class bultos
    
    Private bultoField() As bulto
    
    <System.Xml.Serialization.XmlElementAttribute("bulto")>  _
    Public Property bulto() As bulto()
        Get
            Return Me.bultoField
        End Get
        Set
            Me.bultoField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Each contenedor is written as a direct repeated child of the root, and the root is not nullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=false)>  _
Public Class contenedores
    
    Private contenedorField() As contenedor
    
    <System.Xml.Serialization.XmlElementAttribute("contenedor")>  _
    Public Property contenedor() As contenedor()
        Get
            Return Me.contenedorField
        End Get
        Set
            Me.contenedorField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Holds the detail lines. Each entry becomes an item element shaped by the item class, written in
''' array order, and the root is nullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=true)>  _
Public Class detalle
    
    Private itemField() As item
    
    <System.Xml.Serialization.XmlElementAttribute("item")>  _
    Public Property item() As item()
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Uses the same element and child names as item's autorizaciones_organismos_externos array
''' property, so it can produce that list as a document on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=true)>  _
Public Class autorizaciones_organismos_externos
    
    Private autorizacion_organismos_externosField() As autorizacion_organismos_externos
    
    <System.Xml.Serialization.XmlElementAttribute("autorizacion_organismos_externos")>  _
    Public Property autorizacion_organismos_externos() As autorizacion_organismos_externos()
        Get
            Return Me.autorizacion_organismos_externosField
        End Get
        Set
            Me.autorizacion_organismos_externosField = value
        End Set
    End Property
    
End Class

''' <summary>
''' Produces the same shape as item's descriptores array property, with repeated descriptor children
''' under a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://garsaro.cl/sve/doc/ingreso"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://garsaro.cl/sve/doc/ingreso", IsNullable:=true)>  _
Public Class descriptores
    
    Private descriptorField() As descriptor
    
    <System.Xml.Serialization.XmlElementAttribute("descriptor")>  _
    Public Property descriptor() As descriptor()
        Get
            Return Me.descriptorField
        End Get
        Set
            Me.descriptorField = value
        End Set
    End Property
    
End Class


End Namespace
