Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscar_productos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscar_productos))
        Me.Rbnombre = New System.Windows.Forms.RadioButton
        Me.Rbpartida = New System.Windows.Forms.RadioButton
        Me.Txtbuscar = New System.Windows.Forms.TextBox
        Me.Dgvpartidas = New System.Windows.Forms.DataGridView
        Me.RdModelo = New System.Windows.Forms.RadioButton
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.stock = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.marca = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modelo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.precio = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Rbnombre
        '
        Me.Rbnombre.AutoSize = True
        Me.Rbnombre.Location = New System.Drawing.Point(81, 21)
        Me.Rbnombre.Name = "Rbnombre"
        Me.Rbnombre.Size = New System.Drawing.Size(81, 17)
        Me.Rbnombre.TabIndex = 7
        Me.Rbnombre.TabStop = True
        Me.Rbnombre.Text = "Descripción"
        Me.Rbnombre.UseVisualStyleBackColor = True
        '
        'Rbpartida
        '
        Me.Rbpartida.AutoSize = True
        Me.Rbpartida.Location = New System.Drawing.Point(17, 21)
        Me.Rbpartida.Name = "Rbpartida"
        Me.Rbpartida.Size = New System.Drawing.Size(58, 17)
        Me.Rbpartida.TabIndex = 6
        Me.Rbpartida.TabStop = True
        Me.Rbpartida.Text = "Código"
        Me.Rbpartida.UseVisualStyleBackColor = True
        '
        'Txtbuscar
        '
        Me.Txtbuscar.Location = New System.Drawing.Point(279, 19)
        Me.Txtbuscar.Name = "Txtbuscar"
        Me.Txtbuscar.Size = New System.Drawing.Size(345, 20)
        Me.Txtbuscar.TabIndex = 5
        '
        'Dgvpartidas
        '
        Me.Dgvpartidas.AllowUserToAddRows = False
        Me.Dgvpartidas.AllowUserToDeleteRows = False
        Me.Dgvpartidas.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dgvpartidas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgvpartidas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.stock, Me.descrip, Me.marca, Me.modelo, Me.precio})
        Me.Dgvpartidas.Location = New System.Drawing.Point(12, 80)
        Me.Dgvpartidas.Name = "Dgvpartidas"
        Me.Dgvpartidas.ReadOnly = True
        Me.Dgvpartidas.Size = New System.Drawing.Size(878, 361)
        Me.Dgvpartidas.TabIndex = 4
        '
        'RdModelo
        '
        Me.RdModelo.AutoSize = True
        Me.RdModelo.Location = New System.Drawing.Point(168, 21)
        Me.RdModelo.Name = "RdModelo"
        Me.RdModelo.Size = New System.Drawing.Size(60, 17)
        Me.RdModelo.TabIndex = 8
        Me.RdModelo.TabStop = True
        Me.RdModelo.Text = "Modelo"
        Me.RdModelo.UseVisualStyleBackColor = True
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Codigo "
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        '
        'stock
        '
        Me.stock.DataPropertyName = "stock"
        Me.stock.HeaderText = "Stock"
        Me.stock.Name = "stock"
        Me.stock.ReadOnly = True
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descripcion"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 250
        '
        'marca
        '
        Me.marca.DataPropertyName = "marca"
        Me.marca.HeaderText = "Marca"
        Me.marca.Name = "marca"
        Me.marca.ReadOnly = True
        Me.marca.Width = 120
        '
        'modelo
        '
        Me.modelo.DataPropertyName = "modelo"
        Me.modelo.HeaderText = "Modelo"
        Me.modelo.Name = "modelo"
        Me.modelo.ReadOnly = True
        Me.modelo.Width = 150
        '
        'precio
        '
        Me.precio.DataPropertyName = "precio"
        Me.precio.HeaderText = "Precio"
        Me.precio.Name = "precio"
        Me.precio.ReadOnly = True
        '
        'frmBuscar_productos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 476)
        Me.Controls.Add(Me.RdModelo)
        Me.Controls.Add(Me.Rbnombre)
        Me.Controls.Add(Me.Rbpartida)
        Me.Controls.Add(Me.Txtbuscar)
        Me.Controls.Add(Me.Dgvpartidas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscar_productos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Productos"
        CType(Me.Dgvpartidas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Rbnombre As System.Windows.Forms.RadioButton
    Friend WithEvents Rbpartida As System.Windows.Forms.RadioButton
    Friend WithEvents Txtbuscar As System.Windows.Forms.TextBox
    Friend WithEvents Dgvpartidas As System.Windows.Forms.DataGridView
    Friend WithEvents RdModelo As System.Windows.Forms.RadioButton
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents precio As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
