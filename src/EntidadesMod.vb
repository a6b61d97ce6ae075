' Declares plain serializable data holders with auto-implemented properties and no behavior or
' validation. A stock row per warehouse and product carries quantities, costs, dates and catalog
' codes. A container groups lists of those rows with two Id/description lookup lists. Callers fill
' everything in, and nothing here computes or checks a value.
Namespace Renvalio
''' <summary>
''' Serializable lets the runtime serialize instances by field; every property here is a String,
''' Decimal, Integer or Date, so no member blocks it.
''' </summary>
<Serializable()> _
Public Class SaldoBodega

    Public Property Zeta As String
    Public Property CodigoBodega As Decimal
    Public Property CodigoProducto As String
    Public Property UnidadMedida As String
    Public Property CifUnitario As Decimal
    Public Property Cantidad As Decimal
    Public Property Descripcion As String
    Public Property NroDoc As Decimal
    Public Property Fecha As Date
    Public Property Costo As Decimal
    Public Property Costopes As Decimal
    Public Property Nrovis As Integer
    Public Property Fechavis As DateTime
    Public Property Tipdoc As Integer
    Public Property Anio As Integer
    Public Property ItemZeta As Integer
    Public Property Cifpesos As Decimal
    Public Property Uset As Integer
    Public Property Codara As String
    Public Property moneda As Integer
    Public Property descripcorta As String
    Public Property CodigoMarca As Integer
    Public Property CodigoFamilia As Integer
    Public Property CodigoUmed As Integer
    Public Property SupraFamilia As Integer
    Public Property codmod As String
    Public Property stockmin As Integer
    Public Property codmer As Integer
    ''' <summary>
    ''' precio is an Integer while the cost and CIF fields are Decimal, so it holds whole values
    ''' only.
    ''' </summary>
    Public Property precio As Integer
    Public Property focus As String
End Class

<Serializable()> _
Public Class DocumentoSalidaModulo

    ''' <summary>
    ''' No constructor creates these lists, so all three are Nothing until a caller assigns them,
    ''' and code reading them must handle Nothing.
    ''' </summary>
    Public Property Saldos As List(Of SaldoBodega)
    Public Property Lmarcas As List(Of Marcas)
    Public Property SupraFamilias As List(Of SupraFamilia)
End Class

<Serializable()> _
Public Class Marcas
    Public Property Id As Integer
    ''' <summary>
    ''' Descipcion is spelled this way here and in SupraFamilia; renaming it changes the member name
    ''' any serializer sees and breaks data written under the old name.
    ''' </summary>
    Public Property Descipcion As String

End Class
<Serializable()> _
Public Class SupraFamilia
    Public Property Id As Integer
    Public Property Descipcion As String
End Class


End Namespace
