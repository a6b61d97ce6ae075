Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmbuscar_Aranceles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmbuscar_Aranceles))
        Me.Dgvpartidas = New System.Windows.Forms.DataGridView
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Txtbuscar = New System.Windows.Forms.TextBox
        Me.Rbpartida = New System.Windows.Forms.RadioButton
        Me.Rbnombre = New System.Windows.Forms.RadioButton
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dgvpartidas
        '
        Me.Dgvpartidas.AllowUserToAddRows = False
        Me.Dgvpartidas.AllowUserToDeleteRows = False
        Me.Dgvpartidas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dgvpartidas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgvpartidas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.descrip})
        Me.Dgvpartidas.Location = New System.Drawing.Point(55, 91)
        Me.Dgvpartidas.Name = "Dgvpartidas"
        Me.Dgvpartidas.ReadOnly = True
        Me.Dgvpartidas.Size = New System.Drawing.Size(547, 285)
        Me.Dgvpartidas.TabIndex = 0
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Codigo Arancelario"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 400
        '
        'Txtbuscar
        '
        Me.Txtbuscar.Location = New System.Drawing.Point(256, 26)
        Me.Txtbuscar.Name = "Txtbuscar"
        Me.Txtbuscar.Size = New System.Drawing.Size(345, 20)
        Me.Txtbuscar.TabIndex = 1
        '
        'Rbpartida
        '
        Me.Rbpartida.AutoSize = True
        Me.Rbpartida.Location = New System.Drawing.Point(55, 29)
        Me.Rbpartida.Name = "Rbpartida"
        Me.Rbpartida.Size = New System.Drawing.Size(58, 17)
        Me.Rbpartida.TabIndex = 2
        Me.Rbpartida.TabStop = True
        Me.Rbpartida.Text = "Código"
        Me.Rbpartida.UseVisualStyleBackColor = True
        '
        'Rbnombre
        '
        Me.Rbnombre.AutoSize = True
        Me.Rbnombre.Location = New System.Drawing.Point(134, 29)
        Me.Rbnombre.Name = "Rbnombre"
        Me.Rbnombre.Size = New System.Drawing.Size(81, 17)
        Me.Rbnombre.TabIndex = 3
        Me.Rbnombre.TabStop = True
        Me.Rbnombre.Text = "Descripción"
        Me.Rbnombre.UseVisualStyleBackColor = True
        '
        'frmbuscar_Aranceles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 408)
        Me.Controls.Add(Me.Rbnombre)
        Me.Controls.Add(Me.Rbpartida)
        Me.Controls.Add(Me.Txtbuscar)
        Me.Controls.Add(Me.Dgvpartidas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmbuscar_Aranceles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Códigos Aranceles"
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dgvpartidas As System.Windows.Forms.DataGridView
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txtbuscar As System.Windows.Forms.TextBox
    Friend WithEvents Rbpartida As System.Windows.Forms.RadioButton
    Friend WithEvents Rbnombre As System.Windows.Forms.RadioButton
End Class
End Namespace
