' Stands in for the Excel sheets that the program reads through Jet OLE DB (System.Data.OleDb with
' "Microsoft.Jet.OLEDB.4.0" and "Excel 8.0", or ACE 12.0 for an .xlsx book), which Mono leaves
' unimplemented ("OleDb is not implemented."). It lives in the program's own namespace, so the
' program's calls find it first.
' Fill reads the book that the connection string's Data Source names with ExcelDataReader, takes
' the sheet that "Select * From [Name$]" names, the first row as the column names (HDR=YES),
' numbers as Double and empty cells as DBNull, as Jet gives them.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports ExcelDataReader

Namespace Renvalio
    Public Class OleDbConnection
        ' The adapter opens the book itself, so a connection that is never opened has nothing to close.
        Public Sub New(ByVal connectionString As String)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly consulta As String
        Private ReadOnly cadena As String

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            consulta = selectCommandText
            cadena = selectConnectionString
        End Sub

        ' Adds the sheet's rows to the DataSet's table "Table" (made on the first fill), as a data adapter does.
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim libro As String = New DbConnectionStringBuilder With {.ConnectionString = cadena}("Data Source")
            Dim hoja As String = Regex.Match(consulta, "\[(.*)\$\]").Groups(1).Value
            Using archivo = File.OpenRead(libro), lector = ExcelReaderFactory.CreateReader(archivo)
                Do
                    If String.Equals(lector.Name, hoja, StringComparison.OrdinalIgnoreCase) Then
                        Dim filas As New List(Of Object())
                        While lector.Read()
                            filas.Add(Enumerable.Range(0, lector.FieldCount).Select(Function(i) lector.GetValue(i)).ToArray)
                        End While
                        Dim tabla As New DataTable("Table")
                        For i = 0 To If(filas.Count = 0, -1, filas(0).Length - 1)
                            ' A column takes the type its values share (Double for numbers), String where they differ.
                            Dim tipos = filas.Skip(1).Select(Function(f) f(i)).Where(Function(v) v IsNot Nothing).Select(Function(v) v.GetType).Distinct().ToList()
                            tabla.Columns.Add(If(filas(0)(i), "F" & (i + 1)).ToString, If(tipos.Count = 1, tipos(0), GetType(String)))
                        Next
                        For Each fila In filas.Skip(1)
                            tabla.Rows.Add(fila.Select(Function(v) If(v, DBNull.Value)).ToArray)
                        Next
                        dataSet.Merge(tabla)
                        Return tabla.Rows.Count
                    End If
                Loop While lector.NextResult()
            End Using
            Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & hoja & "$'. Make sure the object exists and that you spell its name and the path name correctly.")
        End Function
    End Class
End Namespace
