Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturaVisar
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturaVisar))
        Me.Datafacturas = New System.Windows.Forms.DataGridView()
        Me.numdoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechadoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.estado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Datafacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datafacturas
        '
        Me.Datafacturas.AllowUserToAddRows = False
        Me.Datafacturas.AllowUserToDeleteRows = False
        Me.Datafacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datafacturas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numdoc, Me.fechadoc, Me.estado, Me.nombre, Me.fecha, Me.iso, Me.tipodoc, Me.numint})
        Me.Datafacturas.Location = New System.Drawing.Point(2, 12)
        Me.Datafacturas.Name = "Datafacturas"
        Me.Datafacturas.ReadOnly = True
        Me.Datafacturas.Size = New System.Drawing.Size(599, 307)
        Me.Datafacturas.TabIndex = 0
        '
        'numdoc
        '
        Me.numdoc.DataPropertyName = "numdoc"
        Me.numdoc.HeaderText = "Factura"
        Me.numdoc.Name = "numdoc"
        Me.numdoc.ReadOnly = True
        Me.numdoc.Width = 50
        '
        'fechadoc
        '
        Me.fechadoc.DataPropertyName = "fechadoc"
        Me.fechadoc.HeaderText = "Fecha Factura"
        Me.fechadoc.Name = "fechadoc"
        Me.fechadoc.ReadOnly = True
        '
        'estado
        '
        Me.estado.DataPropertyName = "estado"
        Me.estado.HeaderText = "Estado"
        Me.estado.Name = "estado"
        Me.estado.ReadOnly = True
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Cliente"
        Me.nombre.Name = "nombre"
        Me.nombre.ReadOnly = True
        Me.nombre.Width = 200
        '
        'fecha
        '
        Me.fecha.DataPropertyName = "fecha"
        Me.fecha.HeaderText = "fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        Me.fecha.Visible = False
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "ISO"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "tipdoc"
        Me.tipodoc.HeaderText = "tipodoc"
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Visible = False
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "numint"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Visible = False
        '
        'frmFacturaVisar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 331)
        Me.Controls.Add(Me.Datafacturas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFacturaVisar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos de Salida"
        CType(Me.Datafacturas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Datafacturas As System.Windows.Forms.DataGridView
    Friend WithEvents numdoc As DataGridViewTextBoxColumn
    Friend WithEvents fechadoc As DataGridViewTextBoxColumn
    Friend WithEvents estado As DataGridViewTextBoxColumn
    Friend WithEvents nombre As DataGridViewTextBoxColumn
    Friend WithEvents fecha As DataGridViewTextBoxColumn
    Friend WithEvents iso As DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As DataGridViewTextBoxColumn
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
