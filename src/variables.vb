' Keeps application-wide state as public fields of a module, so every field is shared by all code
' in the program and keeps its value for the life of the process. Each field holds its type's
' default (0, False, Nothing, or the minimum Date) until some code assigns it, so code that reads
' a value depends on the code that sets it having run first. Nothing here synchronizes access.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Namespace Renvalio
Module variables
   ''' <summary>
   ''' When several names share one As clause, each of them gets that type, so impuesto,
   ''' porcentajecliente and mdolar_aduana are all Decimal.
   ''' </summary>
   Public impuesto, porcentajecliente, mdolar_aduana As Decimal
   Public mfifo, activa, validacion As Boolean
   Public MarcasAsociadas, archivo_traspaso As String
   Public envio As Integer
   Public mtoken As String
   Public codproducto As String
   Public partnumber As String
   Public mzeta As String
   Public mbode As Integer
   Public mcansalida, mnumatencion, mnunprovisorio As Decimal
   Public mnota As String
   Public tiposal, tipodoc, impuestos As Integer
   Public mprocedencia As String
   Public mdestino As String
   Public mdoc As Integer
   Public mtitulo, mclave As String
   Public usuario As String
   Public nivel, mvendedor As Integer
   Public mdolar As Decimal
   Public mnumint As Integer
   Public nrovisacion, Hora_visacion As String
   Public fechavisacion As Date
   Public mtipdoc As Integer
   Public mreadq, mmaadq, mgaadq, partidaglobal As String
   Public mestado, codaduanero, passsve, musuario As String
   Public rutusuario As Integer
   Public digusuario As String
   Public mitem_insumos, midinsumos, tipobodega As Integer
   Public mgrupo As Integer
   Public miva As Decimal
   Public mtabla, procedimiento As String
   Public itemzeta As Integer
   Public numerozeta As String
   Public bodzeta As Integer
   Public idcliente As Integer
   Public mtitulos As String
   Public magrega As Integer
   Public coddescriptor As Integer
   Public majustar As Decimal
   Public mnumerofactura As Integer
    '*****informacion historial PLa ingresada*******
   Public informefechas As Integer

   Public rutAgente As Integer
   Public digAgente As String
   Public agente As Boolean
   Public ArchivoUnido As String
   Public tcodigo, email, direccion, numcontrato As String
   Public fechacontrato As Date
   Public impuesto18211 As Decimal
   Public nom_representante As String
   Public rut_representante As Integer
   Public dig_representante As String
   Public vallista As String
   Public bodegadestino As Integer
   Public codigodescriptor As Integer
   Public numeroLegal As String
   Public mdolaranterior As Decimal
   Public tindex As Integer
    Public impuestosley As Decimal
    Public nombreempresa As String

End Module
End Namespace
