Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarcasAsociadas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMarcasAsociadas))
        Me.Dgmarcas = New System.Windows.Forms.DataGridView()
        Me.idmarca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.asocia = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.descriptor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtoAsociar = New System.Windows.Forms.Button()
        CType(Me.Dgmarcas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dgmarcas
        '
        Me.Dgmarcas.AllowUserToAddRows = False
        Me.Dgmarcas.AllowUserToDeleteRows = False
        Me.Dgmarcas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgmarcas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idmarca, Me.marca, Me.asocia, Me.descriptor})
        Me.Dgmarcas.Location = New System.Drawing.Point(32, 12)
        Me.Dgmarcas.Name = "Dgmarcas"
        Me.Dgmarcas.Size = New System.Drawing.Size(285, 239)
        Me.Dgmarcas.TabIndex = 0
        '
        'idmarca
        '
        Me.idmarca.DataPropertyName = "codigo"
        Me.idmarca.HeaderText = "Id"
        Me.idmarca.Name = "idmarca"
        Me.idmarca.ReadOnly = True
        Me.idmarca.Visible = False
        '
        'marca
        '
        Me.marca.DataPropertyName = "descrip"
        Me.marca.HeaderText = "Marca"
        Me.marca.Name = "marca"
        Me.marca.ReadOnly = True
        '
        'asocia
        '
        Me.asocia.HeaderText = "Selecciona"
        Me.asocia.Name = "asocia"
        Me.asocia.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.asocia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'descriptor
        '
        Me.descriptor.DataPropertyName = "descriptor"
        Me.descriptor.HeaderText = "descriptor"
        Me.descriptor.Name = "descriptor"
        Me.descriptor.ReadOnly = True
        Me.descriptor.Visible = False
        '
        'BtoAsociar
        '
        Me.BtoAsociar.Image = My.Resources.Resources.checkOk
        Me.BtoAsociar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoAsociar.Location = New System.Drawing.Point(32, 257)
        Me.BtoAsociar.Name = "BtoAsociar"
        Me.BtoAsociar.Size = New System.Drawing.Size(85, 55)
        Me.BtoAsociar.TabIndex = 1
        Me.BtoAsociar.Text = "Asociar"
        Me.BtoAsociar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoAsociar.UseVisualStyleBackColor = True
        '
        'frmMarcasAsociadas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 319)
        Me.Controls.Add(Me.BtoAsociar)
        Me.Controls.Add(Me.Dgmarcas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMarcasAsociadas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Marcas"
        CType(Me.Dgmarcas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dgmarcas As System.Windows.Forms.DataGridView
    Friend WithEvents BtoAsociar As System.Windows.Forms.Button
    Friend WithEvents idmarca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents asocia As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents descriptor As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
