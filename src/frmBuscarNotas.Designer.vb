Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarNotas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarNotas))
        Me.Datanotaspen = New System.Windows.Forms.DataGridView
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rbnombre = New System.Windows.Forms.RadioButton
        Me.Txtbuscar = New System.Windows.Forms.TextBox
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datanotaspen
        '
        Me.Datanotaspen.AllowUserToAddRows = False
        Me.Datanotaspen.AllowUserToDeleteRows = False
        Me.Datanotaspen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datanotaspen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.fecha, Me.iso, Me.nombre, Me.tipodoc, Me.tipo})
        Me.Datanotaspen.Location = New System.Drawing.Point(12, 61)
        Me.Datanotaspen.Name = "Datanotaspen"
        Me.Datanotaspen.ReadOnly = True
        Me.Datanotaspen.Size = New System.Drawing.Size(873, 392)
        Me.Datanotaspen.TabIndex = 1
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N°"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Width = 50
        '
        'fecha
        '
        Me.fecha.DataPropertyName = "fecha"
        DataGridViewCellStyle1.Format = "g"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.fecha.DefaultCellStyle = DataGridViewCellStyle1
        Me.fecha.HeaderText = "Fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "Cliente Interno"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
        Me.iso.Width = 200
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Cliente Facturación"
        Me.nombre.Name = "nombre"
        Me.nombre.ReadOnly = True
        Me.nombre.Width = 250
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "tipdoc"
        Me.tipodoc.HeaderText = "Tipo Doc."
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Width = 50
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "descrip"
        Me.tipo.HeaderText = "Descrip"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Width = 200
        '
        'Rbnombre
        '
        Me.Rbnombre.AutoSize = True
        Me.Rbnombre.Location = New System.Drawing.Point(22, 15)
        Me.Rbnombre.Name = "Rbnombre"
        Me.Rbnombre.Size = New System.Drawing.Size(129, 17)
        Me.Rbnombre.TabIndex = 83
        Me.Rbnombre.TabStop = True
        Me.Rbnombre.Text = "Buscar Cliente Interno"
        Me.Rbnombre.UseVisualStyleBackColor = True
        '
        'Txtbuscar
        '
        Me.Txtbuscar.Location = New System.Drawing.Point(165, 14)
        Me.Txtbuscar.Name = "Txtbuscar"
        Me.Txtbuscar.Size = New System.Drawing.Size(319, 20)
        Me.Txtbuscar.TabIndex = 82
        '
        'frmBuscarNotas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 465)
        Me.Controls.Add(Me.Rbnombre)
        Me.Controls.Add(Me.Txtbuscar)
        Me.Controls.Add(Me.Datanotaspen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscarNotas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Notas de Ventas"
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Datanotaspen As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rbnombre As System.Windows.Forms.RadioButton
    Friend WithEvents Txtbuscar As System.Windows.Forms.TextBox
End Class
End Namespace
