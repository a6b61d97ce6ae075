Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmrBuscarFacturas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmrBuscarFacturas))
        Me.Datanotaspen = New System.Windows.Forms.DataGridView
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Estado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.auxiliar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechanot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datanotaspen
        '
        Me.Datanotaspen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datanotaspen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.fecha, Me.Estado, Me.nombre, Me.tipodoc, Me.auxiliar, Me.fechanot, Me.iso, Me.fechavis})
        Me.Datanotaspen.Location = New System.Drawing.Point(28, 15)
        Me.Datanotaspen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Datanotaspen.Name = "Datanotaspen"
        Me.Datanotaspen.Size = New System.Drawing.Size(1055, 380)
        Me.Datanotaspen.TabIndex = 2
        '
        'numint
        '
        Me.numint.DataPropertyName = "numdoc"
        Me.numint.HeaderText = "N°"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Width = 150
        '
        'fecha
        '
        Me.fecha.DataPropertyName = "fechadoc"
        Me.fecha.HeaderText = "Fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        '
        'Estado
        '
        Me.Estado.DataPropertyName = "estado"
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Name = "Estado"
        Me.Estado.ReadOnly = True
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Cliente"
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
        'auxiliar
        '
        Me.auxiliar.DataPropertyName = "numint"
        Me.auxiliar.HeaderText = "N°Auxiliar"
        Me.auxiliar.Name = "auxiliar"
        Me.auxiliar.ReadOnly = True
        '
        'fechanot
        '
        Me.fechanot.DataPropertyName = "fecha"
        Me.fechanot.HeaderText = "FechaAux"
        Me.fechanot.Name = "fechanot"
        Me.fechanot.ReadOnly = True
        Me.fechanot.Visible = False
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "ISO"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        Me.fechavis.HeaderText = "fechavis"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        Me.fechavis.Visible = False
        '
        'fmrBuscarFacturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 414)
        Me.Controls.Add(Me.Datanotaspen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "fmrBuscarFacturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Facturas en Facturación"
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Datanotaspen As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents auxiliar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechanot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
