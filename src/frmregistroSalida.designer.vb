Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmregistroSalida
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Txtpeso = New System.Windows.Forms.TextBox()
        Me.Txtcantidadbul = New System.Windows.Forms.TextBox()
        Me.cbotiposBultos = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DataCarga = New System.Windows.Forms.DataGridView()
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numvis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ubicacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Seleccion = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(121, 36)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(539, 68)
        Me.ListBox1.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(120, 218)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 17)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Peso"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(120, 185)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 17)
        Me.Label42.TabIndex = 53
        Me.Label42.Text = "Cantidad Bultos"
        '
        'Txtpeso
        '
        Me.Txtpeso.Location = New System.Drawing.Point(248, 218)
        Me.Txtpeso.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtpeso.Name = "Txtpeso"
        Me.Txtpeso.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtpeso.Size = New System.Drawing.Size(227, 22)
        Me.Txtpeso.TabIndex = 51
        '
        'Txtcantidadbul
        '
        Me.Txtcantidadbul.Location = New System.Drawing.Point(248, 182)
        Me.Txtcantidadbul.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcantidadbul.Name = "Txtcantidadbul"
        Me.Txtcantidadbul.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtcantidadbul.Size = New System.Drawing.Size(227, 22)
        Me.Txtcantidadbul.TabIndex = 50
        '
        'cbotiposBultos
        '
        Me.cbotiposBultos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotiposBultos.FormattingEnabled = True
        Me.cbotiposBultos.Location = New System.Drawing.Point(248, 130)
        Me.cbotiposBultos.Margin = New System.Windows.Forms.Padding(4)
        Me.cbotiposBultos.Name = "cbotiposBultos"
        Me.cbotiposBultos.Size = New System.Drawing.Size(227, 24)
        Me.cbotiposBultos.TabIndex = 48
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(120, 130)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 17)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Tipo Bultos"
        '
        'DataCarga
        '
        Me.DataCarga.AllowUserToAddRows = False
        Me.DataCarga.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataCarga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataCarga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.Cantidad, Me.descrip, Me.bodega, Me.codigo, Me.numvis, Me.fechavis, Me.Ubicacion, Me.Seleccion})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataCarga.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataCarga.Location = New System.Drawing.Point(102, 311)
        Me.DataCarga.Margin = New System.Windows.Forms.Padding(4)
        Me.DataCarga.Name = "DataCarga"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataCarga.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataCarga.Size = New System.Drawing.Size(1039, 299)
        Me.DataCarga.TabIndex = 54
        '
        'numite
        '
        Me.numite.DataPropertyName = "numite"
        Me.numite.HeaderText = "Item"
        Me.numite.Name = "numite"
        Me.numite.Width = 50
        '
        'Cantidad
        '
        Me.Cantidad.DataPropertyName = "cantidad"
        Me.Cantidad.HeaderText = "Cantidad"
        Me.Cantidad.Name = "Cantidad"
        Me.Cantidad.Width = 70
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.Width = 250
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.Visible = False
        '
        'numvis
        '
        Me.numvis.DataPropertyName = "numvis"
        Me.numvis.HeaderText = "numvis"
        Me.numvis.Name = "numvis"
        Me.numvis.Visible = False
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        Me.fechavis.HeaderText = "fechavis"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.Visible = False
        '
        'Ubicacion
        '
        Me.Ubicacion.DataPropertyName = "ubicacion"
        Me.Ubicacion.HeaderText = "Ubicación"
        Me.Ubicacion.Name = "Ubicacion"
        '
        'Seleccion
        '
        Me.Seleccion.DataPropertyName = "seleccion"
        Me.Seleccion.FalseValue = "false"
        Me.Seleccion.HeaderText = "Selección"
        Me.Seleccion.IndeterminateValue = "false"
        Me.Seleccion.Name = "Seleccion"
        Me.Seleccion.TrueValue = "true"
        Me.Seleccion.Width = 80
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources._21_ico_4
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.Location = New System.Drawing.Point(102, 631)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 62)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "Crear Grupo"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Image = My.Resources.Resources.SATLITE
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(936, 666)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 74)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Registro Salidas"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmregistroSalida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1191, 770)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DataCarga)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Txtpeso)
        Me.Controls.Add(Me.Txtcantidadbul)
        Me.Controls.Add(Me.cbotiposBultos)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "frmregistroSalida"
        Me.Text = "frmregistroSalida"
        CType(Me.DataCarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Txtpeso As System.Windows.Forms.TextBox
    Friend WithEvents Txtcantidadbul As System.Windows.Forms.TextBox
    Friend WithEvents cbotiposBultos As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataCarga As System.Windows.Forms.DataGridView
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numvis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ubicacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Seleccion As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
