Namespace Renvalio
Partial Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtuset As System.Windows.Forms.TextBox
    Friend WithEvents txtunmedida As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtcantidad As System.Windows.Forms.TextBox
    Friend WithEvents Btosalitem As System.Windows.Forms.Button
    Friend WithEvents txtdigadj As System.Windows.Forms.TextBox
    Friend WithEvents Txtrutadj As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtdesbultos As System.Windows.Forms.TextBox
    Friend WithEvents tipdoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cemisor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomadu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mauto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mcod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dig As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents caduana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomadj As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtcantidadbul As System.Windows.Forms.TextBox
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idbultos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents peso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Txtnumerocontenedor As System.Windows.Forms.TextBox
    Friend WithEvents cbotipocontenedor As System.Windows.Forms.ComboBox
    Friend WithEvents Datacont As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cboitemes As System.Windows.Forms.ComboBox
    Friend WithEvents Dataorg As System.Windows.Forms.DataGridView
    Friend WithEvents btoeliminacont As System.Windows.Forms.Button
    Friend WithEvents btograbarcont As System.Windows.Forms.Button
    Friend WithEvents cboorganismos As System.Windows.Forms.ComboBox
    Friend WithEvents Txtdeclara As System.Windows.Forms.TextBox
    Friend WithEvents txtglosa As System.Windows.Forms.TextBox
    Friend WithEvents Dateorg As System.Windows.Forms.DateTimePicker
    Friend WithEvents Txtnumero As System.Windows.Forms.TextBox
    Friend WithEvents Txttipo As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents btoeliminaorg As System.Windows.Forms.Button
    Friend WithEvents btograbaorg As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtadicional As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Txttotalcif As System.Windows.Forms.TextBox
    Friend WithEvents Pcarga As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtoCarga As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Pbarra As System.Windows.Forms.Panel
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents Lpor As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Txtembarque As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button


End Class
End Namespace
