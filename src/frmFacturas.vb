' Declares the controls of a Windows Forms form as Friend WithEvents fields, the Dispose override
' that frees its component container, and a set of form-level fields. WithEvents lets methods of
' this partial class attach to the controls' events through Handles clauses, and Friend lets other
' code in the same assembly reach each control directly. The fields from clValida onward are
' declared with Dim, so they are Private. Every method of the class shares them, and they keep
' their values for the life of the form instance. Option Strict On applies to the whole file, so
' narrowing conversions between these fields must be written out explicitly.
Option Strict On
' -----------------------------------------------------------------------
'   Nombre                  = Factura
'   Función                 = Ingreso y mantencion de Facturas de Expo.
'   Observacion(es)         = Venta con cliente (Factura)
' -----------------------------------------------------------------------

Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFacturas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base class dispose even if disposing the container throws, so
        ' the window handle and child controls are still released.
        Try
            ' When disposing is False, Dispose was reached from the finalizer, and managed objects
            ' must not be touched. The IsNot Nothing check skips a container that was never
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form's own Dispose tears down the window handle and the controls in its Controls
            ' collection. It therefore has to run on both paths, which is why it sits in the
            ' Finally block.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field is a property behind the scenes. Assigning a new control to it unhooks
    ''' the Handles-bound handlers from the old control and hooks them to the new one, and setting
    ''' it to Nothing leaves those handlers unattached.
    ''' </summary>
    Friend WithEvents PaginaCabecera As System.Windows.Forms.TabControl
    Friend WithEvents TabPagina1 As System.Windows.Forms.TabPage
    Friend WithEvents Btonotas As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Btoeliminar As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Txtordbu As System.Windows.Forms.TextBox
    Friend WithEvents Txtorden As System.Windows.Forms.TextBox
    Friend WithEvents txtsrf As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtdolar As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Cbomodedaventa As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Txtpasaporte As System.Windows.Forms.TextBox
    Friend WithEvents Txtdigadq As System.Windows.Forms.TextBox
    Friend WithEvents txtrutAdq As System.Windows.Forms.TextBox
    Friend WithEvents btoClientes As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtdircli As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtcliente As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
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
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    Friend WithEvents btoSolfirmar As System.Windows.Forms.Button
    Friend WithEvents btoimprimir As System.Windows.Forms.Button
    Friend WithEvents txtglosa As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdesbultos As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Txtcantidadbul As System.Windows.Forms.TextBox
    Friend WithEvents BtoEliminaBul As System.Windows.Forms.Button
    Friend WithEvents BtoGrabarBul As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid's columns are declared as separate fields so that code can use them as column
    ''' objects rather than looking them up by index or name string.
    ''' </summary>
    Friend WithEvents Databultos As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idbultos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents canti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents peso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mtipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Txtpeso As System.Windows.Forms.TextBox
    Friend WithEvents cbotiposBultos As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btoeliminacont As System.Windows.Forms.Button
    Friend WithEvents btograbarcont As System.Windows.Forms.Button
    ''' <summary>
    ''' As with the first grid, each column of this grid has its own field, so code can refer to a
    ''' column through its field.
    ''' </summary>
    Friend WithEvents Datacont As System.Windows.Forms.DataGridView
    Friend WithEvents nomcont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrocont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idcont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idcontenedor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sello As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Txtnumerocontenedor As System.Windows.Forms.TextBox
    Friend WithEvents cbotipocontenedor As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents punto As System.Windows.Forms.Label
    Friend WithEvents cbopuntosControl As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' A class-level Dim is Private and starts as Nothing. Any member call on clValida before an
    ''' instance is assigned raises a NullReferenceException.
    ''' </summary>
    Dim clValida As ClValidacion.ValidaTexts

    '   Para la grilla del Detalle
    Dim dSDoc As DataSet
    ''' <summary>
    ''' Integer and Decimal fields start at 0 and the String fields start as Nothing, not as an
    ''' empty string. Under Option Strict On, storing a Decimal such as mtotventa into an Integer
    ''' field such as num needs an explicit conversion like CInt, which rounds to the nearest even
    ''' number on a half, so 2.5 becomes 2.
    ''' </summary>
    Dim tipdoc As Integer, mtotventa As Decimal, mtipo As Integer, ano As String, num As Integer, item As Integer
    ''' <summary>
    ''' These totals and amounts use Decimal, which stores base-10 fractions exactly. In Decimal,
    ''' 0.1 plus 0.2 gives exactly 0.3, whereas Double gives 0.30000000000000004, so sums built
    ''' across several methods do not drift.
    ''' </summary>
    Dim ximp As Decimal, cabimp As Integer, imley18211 As Decimal, imiva As Decimal
    ''' <summary>
    ''' These are ordinary instance fields, so they keep their values between calls. Code that adds
    ''' to them must reset them to 0 itself before building a new total, or the new sum would
    ''' include the earlier one.
    ''' </summary>
    Dim mtotalvta As Decimal, mtotalcif As Decimal, ley18211 As Decimal, mtotiva As Decimal
    ''' <summary>
    ''' mensaje starts as Nothing. String concatenation with &amp; treats Nothing as an empty
    ''' string, but calling a method such as Length on it throws a NullReferenceException.
    ''' </summary>
    Dim Numfactura As Integer, mensaje As String, numeroatencion As Integer, codres As Integer
    ''' <summary>
    ''' All four Integer fields start at 0 for every new instance of the form. Code that reads them
    ''' as flags or counters sees 0 until some method of the class assigns another value.
    ''' </summary>
    Dim modbul As Integer, modibultos As Integer, modicon As Integer, modicontenedor As Integer
End Class
End Namespace
