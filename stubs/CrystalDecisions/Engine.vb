' Stands in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine). No .rpt is read
' or laid out: a report holds the data set, parameters and formula texts the program gives it, for
' the viewer to show and for ExportToDisk to write, as plain rows under a heading.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        ''' <summary>The rows the program gave the report.</summary>
        Public Property Data As New DataSet

        Public Sub SetDataSource(dataSet As DataSet)
            Data = dataSet
        End Sub

        Public Sub SetDataSource(table As DataTable)
            Data = New DataSet
            Data.Tables.Add(table.Copy())
        End Sub

        ''' <summary>A list of objects gives one row per item, one column per public property.</summary>
        Public Sub SetDataSource(items As IEnumerable)
            Dim type = items.GetType()
            Dim itemType = If(type.IsArray, type.GetElementType(), type.GetGenericArguments().FirstOrDefault())
            Dim props = If(itemType Is Nothing, New PropertyInfo() {}, itemType.GetProperties().Where(Function(p) p.CanRead AndAlso p.GetIndexParameters().Length = 0).ToArray())
            Dim table As New DataTable(If(itemType Is Nothing, "Items", itemType.Name))
            For Each p In props
                table.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
            For Each item In items
                table.Rows.Add(props.Select(Function(p) If(p.GetValue(item, Nothing), DBNull.Value)).ToArray())
            Next
            Data = New DataSet
            Data.Tables.Add(table)
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            DataDefinition.ParameterFields(name).Value = value
        End Sub

        ''' <summary>The report's name, then each parameter and formula as "name: value".</summary>
        Public Function Heading() As String
            Dim sb As New StringBuilder(Me.GetType().Name)
            For Each p In DataDefinition.ParameterFields
                sb.AppendLine().Append(p.Name).Append(": ").Append(p.Value)
            Next
            For Each f In DataDefinition.FormulaFields
                sb.AppendLine().Append(f.Name).Append(": ").Append(f.Text)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The heading, then each table: its name, its columns and its rows, tab-separated.</summary>
        Public Function ToText() As String
            Dim sb As New StringBuilder(Heading())
            sb.AppendLine()
            For Each t As DataTable In Data.Tables
                sb.AppendLine().AppendLine(t.TableName)
                sb.AppendLine(String.Join(vbTab, t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
                For Each r As DataRow In t.Rows
                    sb.AppendLine(String.Join(vbTab, r.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Writes ToText to the file, whatever the format asked for.</summary>
        Public Sub ExportToDisk(formatType As ExportFormatType, fileName As String)
            File.WriteAllText(fileName, ToText(), Encoding.UTF8)
        End Sub

        ''' <summary>Unloads the report. No .rpt is loaded here, so nothing is held to let go.</summary>
        Public Sub Close()
        End Sub
    End Class

    ''' <summary>A report compiled into the program; the names of its .rpt are kept, never read.</summary>
    Public Class ReportClass
        Inherits ReportDocument
        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New FormulaFieldDefinitions
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    ''' <summary>Fields in the order first named; naming one adds it.</summary>
    Public Class FieldDefinitions(Of T As {FieldDefinition, New})
        Inherits List(Of T)
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim f = Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If f Is Nothing Then f = New T With {.Name = name} : Add(f)
                Return f
            End Get
        End Property
    End Class

    Public Class FieldDefinition
        Public Property Name As String
    End Class

    Public Class FormulaFieldDefinitions
        Inherits FieldDefinitions(Of FormulaFieldDefinition)
    End Class

    Public Class FormulaFieldDefinition
        Inherits FieldDefinition
        Public Property Text As String
    End Class

    Public Class ParameterFieldDefinitions
        Inherits FieldDefinitions(Of ParameterFieldDefinition)
    End Class

    Public Class ParameterFieldDefinition
        Inherits FieldDefinition
        Implements IParameterField
        Public Property Value As Object Implements IParameterField.Value
        Private ReadOnly Property FieldName As String Implements IParameterField.Name
            Get
                Return Name
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>Sections by position; with no .rpt there is no layout, so each is made when first asked for.</summary>
    Public Class Sections
        Private ReadOnly items As New List(Of Section)
        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Do While items.Count <= index
                    items.Add(New Section)
                Loop
                Return items(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class
End Namespace
