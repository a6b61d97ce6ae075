Namespace Renvalio
Partial Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabresul As System.Windows.Forms.TabControl
    Friend WithEvents Tabresultados As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateEnvio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dataprueba As System.Windows.Forms.DataGridView
    Friend WithEvents Btoconsultas As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Btoactualizar As System.Windows.Forms.Button
    Friend WithEvents Btoconsulta As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtnumeropr As System.Windows.Forms.TextBox
    Friend WithEvents Txtnumeroat As System.Windows.Forms.TextBox
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Btorechazos As System.Windows.Forms.Button
    Friend WithEvents Datarechazo As System.Windows.Forms.DataGridView
    Friend WithEvents Lmsg As System.Windows.Forms.Label
    Friend WithEvents Datarechazos As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gCausales As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btoimp As System.Windows.Forms.Button
    Friend WithEvents DatosSalida As System.Windows.Forms.GroupBox
    Friend WithEvents CboUbicaciones As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbotiposBultos As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtpeso As System.Windows.Forms.TextBox
    Friend WithEvents Txtcantidadbul As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Txtregistro As System.Windows.Forms.TextBox
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeroat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeropr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numerovis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechaenv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numlegal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salida As System.Windows.Forms.DataGridViewButtonColumn

End Class
End Namespace
