' Declares the designer-managed half of a Windows Forms window for this module: the fields for its
' controls (a tab control with two pages, text boxes, combo boxes, date pickers, buttons and a
' detail grid with its columns) and a block of private working fields for counters, totals and
' flags. The constructor's only work is the InitializeComponent call. Dispose frees the components
' container and then lets the base form finish its own disposal. The private fields are form-wide,
' so every handler in the class reads and overwrites the same values for as long as the window
' lives.
Imports System.Data.Odbc
Imports System.Data.Common
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.CrystalReports
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDcSalidaModulo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class disposal run even when disposing the components
        ' container throws, so the window's own resources are still released on that failure path.
        Try
            ' The container is touched only when disposing is True, which is the call from
            ' Dispose() rather than from a finalizer. It is also skipped when components is
            ' Nothing, as it is until something assigns it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form.Dispose on the base class disposes the child controls and releases the window
            ' handle, so it must run after the container and on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods in this class declared with Handles clauses attach to the
    ''' control automatically when the field is assigned. Friend makes each control field reachable
    ''' from any code in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents PaginaCabecera As System.Windows.Forms.TabControl
    Friend WithEvents TabPagina1 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txtdolar As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Txtcontrato As System.Windows.Forms.TextBox
    Friend WithEvents Datecontrato As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Txtdigito As System.Windows.Forms.TextBox
    Friend WithEvents Txtrut As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Txtdiremp As System.Windows.Forms.TextBox
    Friend WithEvents Txtnombreemp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents DateFactura As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lbtitulo As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Cboformasdepagos As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboProcedencias As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbpagina2 As System.Windows.Forms.TabPage
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtiva As System.Windows.Forms.TextBox
    Friend WithEvents Txtley As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Txttotalcif As System.Windows.Forms.TextBox
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Txtitemcliente As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalseguro As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalflete As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalfob As System.Windows.Forms.TextBox
    Friend WithEvents Txtuniset As System.Windows.Forms.TextBox
    Friend WithEvents TxtUnidad As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtzeta As System.Windows.Forms.TextBox
    Friend WithEvents Txtdescripcion As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtcif As System.Windows.Forms.TextBox
    Friend WithEvents txtcant As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents btobuscaprod As System.Windows.Forms.Button
    Friend WithEvents Btograbaitem As System.Windows.Forms.Button
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Txtrecinto As System.Windows.Forms.TextBox
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxttotalUtm As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Cborestopais As System.Windows.Forms.ComboBox
    Friend WithEvents Txtutm As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Datesii As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txtnumsii As System.Windows.Forms.TextBox
    Friend WithEvents Lbsii As System.Windows.Forms.Label
    Friend WithEvents Txtnumresol As System.Windows.Forms.TextBox
    Friend WithEvents DateResol As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbresol As System.Windows.Forms.Label
    Friend WithEvents Cbootraszonas As System.Windows.Forms.ComboBox
    Friend WithEvents Cboregion As System.Windows.Forms.ComboBox
    Friend WithEvents Cbozonafranca As System.Windows.Forms.ComboBox
    Friend WithEvents txtCodplazo As System.Windows.Forms.TextBox
    Friend WithEvents lbdias As System.Windows.Forms.Label
    Friend WithEvents txtPlazo As System.Windows.Forms.TextBox
    Friend WithEvents Cbotransporte As System.Windows.Forms.ComboBox
    Friend WithEvents CboAvanzadas As System.Windows.Forms.ComboBox
    Friend WithEvents CboAduana As System.Windows.Forms.ComboBox
    Friend WithEvents Cbopaisdestino As System.Windows.Forms.ComboBox
    Friend WithEvents Lbplazo As System.Windows.Forms.Label
    Friend WithEvents lbtransporte As System.Windows.Forms.Label
    Friend WithEvents lbavanzada As System.Windows.Forms.Label
    Friend WithEvents lbaduana As System.Windows.Forms.Label
    Friend WithEvents lbdestino As System.Windows.Forms.Label
    Friend WithEvents txtprecio As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents BtoVisar As System.Windows.Forms.Button
    Friend WithEvents Labelglosa As System.Windows.Forms.Label
    Friend WithEvents Txtglosa As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CboOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    ''' <summary>
    ''' Datadetalle holds one row per line item. Its columns are declared below as fields, so code
    ''' can address a cell through a column's Index rather than by position or name string.
    ''' </summary>
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each column field refers to the column object itself. A cell is read as
    ''' Datadetalle.Rows(r).Cells(numite.Index), which stays correct if columns are reordered in the
    ''' designer.
    ''' </summary>
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents umed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uset As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtauni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtatot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cliitem As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' ele is the only DataGridViewButtonColumn among the seventeen columns declared here. Clicking
    ''' one of its buttons raises the grid's CellContentClick event, and the handler tells the
    ''' column apart through e.ColumnIndex.
    ''' </summary>
    Friend WithEvents ele As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents valfob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valfle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valseg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iso As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares Private fields. mpasaporte is set to 0 explicitly, while every
    ''' other numeric field here still starts at 0 by default. Several declarators share one Dim,
    ''' and each has its own As clause.
    ''' </summary>
    Dim mpasaporte As Integer = 0, corre As Integer, tipdoc As Integer
    ''' <summary>
    ''' num and item are Integer, so they hold values up to 2,147,483,647. ano is a String, so it
    ''' holds text rather than a number.
    ''' </summary>
    Dim mtotventa As Decimal, mtipo As Integer, ano As String, num As Integer, item As Integer
    ''' <summary>
    ''' The amount fields use Decimal, which stores base-ten values exactly. A sum such as 0.1 + 0.2
    ''' therefore stays 0.3 instead of picking up binary rounding error.
    ''' </summary>
    Dim ximp As Decimal, cabimp As Integer, imley18211 As Decimal, imiva As Decimal
    Dim mtotalvta As Decimal, mtotalcif As Decimal
    Dim ley18211 As Decimal, mtotiva As Decimal
    ''' <summary>
    ''' Numfactura is an Integer field, separate from the Txtfactura text box. Code has to convert
    ''' between the two explicitly.
    ''' </summary>
    Dim Numfactura As Integer
    ''' <summary>
    ''' String fields such as mensaje, and xpart and ano above, start as Nothing rather than as
    ''' text. Code reading them before assignment must allow for that.
    ''' </summary>
    Dim mensaje As String
    Dim numeroatencion As Integer
    Dim codres As Integer
    Dim eliminaitem As Integer
    Dim xpart As String

    ''' <summary>
    ''' A Public parameterless constructor lets callers create the form with New. Code that needs
    ''' the controls relies on this call having run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
