' Binds the embedded reportVestasMarcas.rpt Crystal Reports layout to a strongly typed ReportClass
' and pairs it with a cache-aware factory. The report class finds its layout through fixed
' resource names, then hands out seven sections and two parameter fields by position, so those
' indices must follow the order defined in the .rpt. CachedreportVestasMarcas implements
' ICachedReport: a caller reads its fixed cache settings and calls CreateReport to get a new
' report that carries this component's Site.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel


Namespace Renvalio
Public Class reportVestasMarcas
    Inherits ReportClass

    ''' <summary>
    ''' Short name of the .rpt resource; the setter discards whatever is assigned, so the name stays
    ''' fixed for this type.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "reportVestasMarcas.rpt"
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

    ''' <summary>
    ''' Namespace-qualified resource name, which must equal the name of the embedded layout
    ''' including the Renvalio prefix; assignments are dropped here too.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "Renvalio.reportVestasMarcas.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Designer Generated Code"
    ''' <summary>
    ''' Section accessors index ReportDefinition.Sections by position, 0 through 6, so adding,
    ''' removing or reordering sections in the .rpt shifts every later index. The attributes keep
    ''' these properties out of the property grid and out of designer serialization.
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
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property

    ''' <summary>
    ''' Parameters are also taken by position: index 0 is the first parameter defined in the report
    ''' and index 1 the second, so reordering them in the .rpt swaps what these two properties
    ''' return.
    ''' </summary>
    <Browsable(False), _
      DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
   Public ReadOnly Property Parameter_d() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), _
      DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_h() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
#End Region

End Class

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedreportVestasMarcas
    Inherits ComponentModel.Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns Nothing for every request, so no customized cache key is ever supplied.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    ''' <summary>
    ''' Always True; like ShareDBLogonInfo and CacheTimeOut below, the empty setter silently ignores
    ''' assignments.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False regardless of what a caller assigns.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Uses the library-wide CachedReportConstants.DEFAULT_TIMEOUT rather than a value specific to
    ''' this report.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a fresh report instance; copying Site places it in the same container and
    ''' design-time context as this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New reportVestasMarcas
        rpt.Site = Me.Site
        Return rpt
    End Function

  
End Class

End Namespace
