Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_notaspendientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_notaspendientes))
        Me.Datanotaspen = New System.Windows.Forms.DataGridView
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Btocerrar = New System.Windows.Forms.Button
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datanotaspen
        '
        Me.Datanotaspen.AllowUserToAddRows = False
        Me.Datanotaspen.AllowUserToDeleteRows = False
        Me.Datanotaspen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datanotaspen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.fecha, Me.iso, Me.nombre, Me.tipodoc, Me.tipo})
        Me.Datanotaspen.Location = New System.Drawing.Point(22, 12)
        Me.Datanotaspen.Name = "Datanotaspen"
        Me.Datanotaspen.ReadOnly = True
        Me.Datanotaspen.Size = New System.Drawing.Size(873, 392)
        Me.Datanotaspen.TabIndex = 0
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
        Me.fecha.HeaderText = "Fecha"
        Me.fecha.Name = "fecha"
        Me.fecha.ReadOnly = True
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "ISO"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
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
        'tipo
        '
        Me.tipo.DataPropertyName = "descrip"
        Me.tipo.HeaderText = "Descrip"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Width = 200
        '
        'Btocerrar
        '
        Me.Btocerrar.Image = My.Resources.Resources.SALIDA
        Me.Btocerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btocerrar.Location = New System.Drawing.Point(804, 412)
        Me.Btocerrar.Name = "Btocerrar"
        Me.Btocerrar.Size = New System.Drawing.Size(91, 67)
        Me.Btocerrar.TabIndex = 75
        Me.Btocerrar.Text = "Salir"
        Me.Btocerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btocerrar.UseVisualStyleBackColor = True
        '
        'frm_notaspendientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 503)
        Me.Controls.Add(Me.Btocerrar)
        Me.Controls.Add(Me.Datanotaspen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_notaspendientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auxiliares Pendientes"
        CType(Me.Datanotaspen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Datanotaspen As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btocerrar As System.Windows.Forms.Button
End Class
End Namespace
