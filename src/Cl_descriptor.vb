Namespace Renvalio
''' <summary>
''' Holds four string values, each reachable under two public names: an auto-property ending in
''' _fields, and a wrapper property that reads and writes it. Assigning either name changes what
''' both return.
''' </summary>
Public Class Cl_descriptor

    Public Property codigo_fields As String

    Public Property descrip_fields As String

    Public Property valdes_fields As String

    Public Property arancel_fields As String

    ''' <summary>
    ''' Shares storage with codigo_fields, so setting codigo to "A1" makes codigo_fields return "A1"
    ''' too.
    ''' </summary>
    Public Property codigo() As String
        Get
            Return codigo_fields
        End Get
        Set(value As String)
            codigo_fields = value
        End Set
    End Property

    Public Property descrip() As String
        Get
            Return descrip_fields
        End Get
        Set(value As String)
            descrip_fields = value
        End Set
    End Property

    Public Property valdes() As String
        Get
            Return valdes_fields
        End Get
        Set(value As String)
            valdes_fields = value
        End Set
    End Property


    ''' <summary>
    ''' Like the other wrappers, it does no checking or conversion, and it returns Nothing until a
    ''' value is set.
    ''' </summary>
    Public Property arancel() As String
        Get
            Return arancel_fields
        End Get
        Set(value As String)
            arancel_fields = value
        End Set
    End Property

End Class
End Namespace
