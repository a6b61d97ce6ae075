' Declares the controls and private state of a Windows Forms window with three tab pages, panels,
' labels, combo boxes, text boxes, check boxes, a date picker, buttons and two data grids with
' their text columns. No behaviour is defined here. Every control field is declared WithEvents, so
' any method of the class can attach to its events through a Handles clause. The fields at the end
' hold counters, flags, totals and ADO.NET objects that the form's methods can share between
' calls.
Imports System.Data
Imports System.Data.SqlClient
Imports Renvalio.ClValidacion
Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code in the same assembly access to the control. WithEvents makes Handles
    ''' clauses bind to whatever instance the field holds, so assigning a new control moves those
    ''' handlers to it. Until the field is assigned it is Nothing, and touching it raises
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents paginas As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The three TabPage fields are plain page controls; a page is shown only after it is added to
    ''' a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents Cabecera As System.Windows.Forms.TabPage
    Friend WithEvents itemesd As System.Windows.Forms.TabPage
    Friend WithEvents Adjunto As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A ComboBox returns Nothing from SelectedItem and SelectedValue, and -1 from SelectedIndex,
    ''' while no entry is chosen, so code reading these fields must allow for an empty selection.
    ''' </summary>
    Friend WithEvents cboOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents cboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboTramite As System.Windows.Forms.ComboBox
    Friend WithEvents txtcif As System.Windows.Forms.TextBox
    Friend WithEvents Txtseguro As System.Windows.Forms.TextBox
    Friend WithEvents Txtflete As System.Windows.Forms.TextBox
    Friend WithEvents txtfob As System.Windows.Forms.TextBox
    Friend WithEvents CboClausula As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each CheckBox keeps its own Checked state, and nothing in these declarations ties one box to
    ''' another.
    ''' </summary>
    Friend WithEvents Chseguro As System.Windows.Forms.CheckBox
    Friend WithEvents Chflete As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Ltransporte As System.Windows.Forms.Label
    Friend WithEvents Lprocedencia As System.Windows.Forms.Label
    Friend WithEvents lpais As System.Windows.Forms.Label
    Friend WithEvents Chnac As System.Windows.Forms.CheckBox
    Friend WithEvents Chextranjero As System.Windows.Forms.CheckBox
    Friend WithEvents CboViatrans As System.Windows.Forms.ComboBox
    Friend WithEvents CbopaisProcedencia As System.Windows.Forms.ComboBox
    Friend WithEvents txtnombreemp As System.Windows.Forms.TextBox
    Friend WithEvents Txtdiremp As System.Windows.Forms.TextBox
    Friend WithEvents Txtrut As System.Windows.Forms.TextBox
    Friend WithEvents Txtcontrato As System.Windows.Forms.TextBox
    Friend WithEvents txtdigito As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The DateTimePicker's Value is a DateTime that always holds some date, so it cannot express
    ''' "no date" unless ShowCheckBox is used.
    ''' </summary>
    Friend WithEvents Datecontrato As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txtanoga As System.Windows.Forms.TextBox
    Friend WithEvents Txtgarantia As System.Windows.Forms.TextBox
    Friend WithEvents Txtmontooperacion As System.Windows.Forms.TextBox
    Friend WithEvents Btogenerar As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents BtoRecalcular As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Txtajustar As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ms As System.Windows.Forms.Label
    Friend WithEvents BtoBuscar As System.Windows.Forms.Button
    Friend WithEvents BtobProd As System.Windows.Forms.Button
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows data only after it is added to a grid's Columns
    ''' collection, and code can index cells by the column's Name.
    ''' </summary>
    Friend WithEvents odescrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents noitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents onumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ofecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents odeclara As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oglosa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents otipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ocodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CboProveedor As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    Friend WithEvents btoSolfirmar As System.Windows.Forms.Button
    Friend WithEvents btoimprimir As System.Windows.Forms.Button
    ''' <summary>
    ''' The DataGridView fields expose Rows and Columns, and reading a cell's Value gives Nothing or
    ''' DBNull when the cell is empty.
    ''' </summary>
    Friend WithEvents DataCarga As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveFile As System.Windows.Forms.Button
    Friend WithEvents txtPathArchivo As System.Windows.Forms.TextBox
    Friend WithEvents BtoAgregar As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents cbopais As System.Windows.Forms.ComboBox
    Friend WithEvents cbopto As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Txtcifdoc As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Btoquitar As System.Windows.Forms.Button
    Friend WithEvents BtoDescriptor As System.Windows.Forms.Button
    Friend WithEvents Btogrbar As System.Windows.Forms.Button
    ''' <summary>
    ''' Datadescriptores is a second grid, independent of DataCarga, so rows added to one do not
    ''' appear in the other.
    ''' </summary>
    Friend WithEvents Datadescriptores As System.Windows.Forms.DataGridView
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Txtglosadoc As System.Windows.Forms.TextBox
    Friend WithEvents Cbocomuna As System.Windows.Forms.ComboBox
    Friend WithEvents lbtcomuna As System.Windows.Forms.Label
    Friend WithEvents TxtCantidaArancelaria As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nombre, Valor, descriptor, codigo, arancel and lista are further grid columns, and their
    ''' Name values must stay unique within whichever grid holds them.
    ''' </summary>
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descriptor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents arancel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lista As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lbmedida As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid columns from numite through sello follow the same rules: unique names inside one
    ''' grid, and string cell values unless a ValueType is set.
    ''' </summary>
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents can_arancelaria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codprodint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totcif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unimed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ciftot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents foitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uniporset As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomcont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrocont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idcont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idcontenedor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sello As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares Private fields, visible to every method of the form, and an
    ''' Integer field starts at 0 until code assigns it.
    ''' </summary>
    Dim modcorre As Integer
    Dim seg As Integer
    Dim flete As Integer
    ''' <summary>
    ''' A Char field starts as Chr(0), so comparing it with a letter gives False until a value is
    ''' stored.
    ''' </summary>
    Dim tchi As Char
    Dim tex As Char
    ''' <summary>
    ''' Each of these Integer fields starts at 0 and keeps its value between event handlers for as
    ''' long as the form instance lives.
    ''' </summary>
    Dim moditemadj As Integer
    Dim modibultos As Integer
    Dim modicontenedor As Integer
    Dim modiorganismos As Integer
    ''' <summary>
    ''' Decimal holds base-10 fractions exactly, so 0.1 + 0.2 gives exactly 0.3 here, whereas Double
    ''' would give 0.30000000000000004. An integer such as 1500 assigned to it keeps its value
    ''' without any conversion loss.
    ''' </summary>
    Dim mtotalcif As Decimal
    ''' <summary>
    ''' A String field starts as Nothing, so calling a method such as Trim on it before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim mestado As String
    ''' <summary>
    ''' The adapter is Nothing until created. Fill and Update need a SelectCommand with an
    ''' open-capable SqlConnection, and Update also needs matching insert, update or delete commands
    ''' for changed rows.
    ''' </summary>
    Dim embarques As SqlDataAdapter
    ''' <summary>
    ''' A DataView filters and sorts the rows of its DataTable through RowFilter and Sort without
    ''' moving the rows, and edits made through it reach that table.
    ''' </summary>
    Dim dvw As DataView
    Dim Testado As String
    ''' <summary>
    ''' Decimal again avoids binary rounding when a rate like this is multiplied by an amount, for
    ''' example 800.5 times 3 gives exactly 2401.5.
    ''' </summary>
    Dim mdolar_aduana As Decimal
    ''' <summary>
    ''' Like the other String fields, marancel stays Nothing until a method assigns it.
    ''' </summary>
    Dim marancel As String

End Class
End Namespace
