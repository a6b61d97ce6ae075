' Exposes the embedded rptProductosClientes.rpt Crystal Reports layout as a typed ReportClass
' together with an ICachedReport component that creates it. The report identifies its layout by
' constant resource names and gives out five sections and two parameter fields by position, so
' each index depends on the order in the .rpt. The cached component supplies unchanging cache
' settings, and CreateReport returns a new report bearing the component's Site.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel

Namespace Renvalio
Public Class rptProductosClientes
    Inherits ReportClass

    ''' <summary>
    ''' Plain .rpt name without namespace; the setter keeps nothing that is assigned.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptProductosClientes.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' This must equal the embedded .rpt resource name, including the Renvalio namespace
            ' prefix. Any value assigned is dropped.
            Return "Renvalio.rptProductosClientes.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Designer Generated Code"
    ''' <summary>
    ''' Positions 0 through 4 of ReportDefinition.Sections back these accessors, so a section added
    ''' or moved in the designer shifts the mapping. The attributes hide them from the property grid
    ''' and from designer serialization.
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Parameters resolve by definition order: index 0 is the report's first parameter and index 1
    ''' its second, so changing that order in the .rpt changes what each property returns.
    ''' </summary>
    <Browsable(False), _
      DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cliente() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_por() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

#End Region

End Class

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptProductosClientes
    Inherits ComponentModel.Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Produces Nothing, leaving every request without a custom key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    ''' <summary>
    ''' Always True; this setter and the two below ignore any value given.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Stays False whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    ''' <summary>
    ''' Fixed to the shared CachedReportConstants.DEFAULT_TIMEOUT.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Builds a fresh rptProductosClientes each time and assigns it this component's Site.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New rptProductosClientes
        rpt.Site = Me.Site
        Return rpt
    End Function

End Class
End Namespace
