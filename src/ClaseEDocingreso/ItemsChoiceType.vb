' Lists the element names that one item slot may carry, as plain enum members with no XmlEnum, so
' each member's spelling is exactly the XML text it matches. IncludeInSchema set to false keeps
' the type out of any schema the serializer exports.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace Renvalio.ClaseEDocingreso
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType
        
        ''' <summary>
        ''' Members take implicit values from zero in declaration order, which here is alphabetical.
        ''' Inserting a name shifts the integer of every later member, so any stored integer would
        ''' then denote another element.
        ''' </summary>
        aduana_codigo
        
        aduana_nombre
        
        almacenista
        
        anio_visacion
        
        clausula
        
        contrato_deposito_fecha
        
        empresa_rut_dv
        
        empresa_rut_numero
        
        estado_codigo
        
        estado_nombre
        
        fecha_visacion
        
        garantia_monto_autorizado
        
        garantia_numero
        
        garantia_tipo
        
        glosa
        
        informacion_adicional
        
        localidad_codigo
        
        localidad_nombre
        
        medio_transporte_codigo
        
        medio_transporte_nombre
        
        moneda_codigo
        
        moneda_nombre
        
        moneda_simbolo
        
        monto_operacion
        
        numero_atencion
        
        numero_interno_usuario
        
        numero_provisorio
        
        numero_visacion
        
        otra_zona_franca_codigo
        
        otra_zona_franca_nombre
        
        pais_codigo
        
        pais_nombre
        
        pais_origen_codigo
        
        pais_origen_nombre
        
        paridad_aduanera
        
        procedencia_codigo
        
        procedencia_nombre
        
        puerto_embarque_codigo
        
        puerto_embarque_nombre
        
        region_codigo
        
        region_nombre
        
        tipo_documento
        
        tipo_tramite_codigo
        
        tipo_tramite_nombre
        
        total_cif
        
        total_ingreso
        
        transbordo_extranjero
        
        transbordo_nacional
        
        ubicacion_codigo
        
        ubicacion_zona_primaria
        
        ''' <summary>
        ''' The only member spelled with an accented letter. The accent is part of the text matched,
        ''' so an element written without it does not map here.
        ''' </summary>
        ubicación_nombre
        
        usuario_contrato_fecha
        
        usuario_contrato_numero
        
        usuario_direccion
        
        usuario_razon_social
        
        ''' <summary>
        ''' Has the same spelling as the enum type in Renvalio.CIRegistroSalida, but here it is only
        ''' a member name, not that type.
        ''' </summary>
        usuario_rut_dv
        
        usuario_rut_numero
        
        valor_cif
        
        valor_flete
        
        valor_fob
        
        valor_seguro
        
        version_documento
        
        zona_exportacion_codigo
        
        zona_exportacion_nombre
        
        zona_franca_extension_codigo
        
        zona_franca_extension_nombre
    End Enum
End Namespace
