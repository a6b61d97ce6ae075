' Stands in for Crystal Reports' shared types (CrystalDecisions.Shared): the export format, the
' parameter field seen through its interface, and the type the report components name for their icon.
Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        Text
        PortableDocFormat
    End Enum

    Public Class ExportOptions
    End Class

    Public Interface IParameterField
        ReadOnly Property Name As String
        Property Value As Object
    End Interface
End Namespace
