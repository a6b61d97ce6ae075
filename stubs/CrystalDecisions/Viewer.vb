' Stands in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms): it lays out
' nothing; it shows the report's heading (name, parameters, formulas) above a plain grid of each of
' its tables, one tab a table.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly headingBox As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Top, .Height = 80, .ScrollBars = ScrollBars.Vertical}
        Private ReadOnly tables As New TabControl With {.Dock = DockStyle.Fill}
        Private source As Object

        Public Sub New()
            Controls.Add(tables)
            Controls.Add(headingBox)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowLogo As Boolean
        Public Property ShowParameterPanelButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        ''' <summary>The report shown; setting it fills the heading and the grids.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                tables.TabPages.Clear()
                Dim report = TryCast(value, ReportDocument)
                headingBox.Lines = If(report Is Nothing, New String() {}, report.Heading().Split({vbCrLf, vbLf}, StringSplitOptions.None))
                If report Is Nothing Then Return
                For Each t As DataTable In report.Data.Tables
                    Dim page As New TabPage(t.TableName)
                    page.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = t})
                    tables.TabPages.Add(page)
                Next
            End Set
        End Property
    End Class
End Namespace
