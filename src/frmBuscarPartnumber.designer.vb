Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarPartnumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarPartnumber))
        Me.Dgvproveedores = New System.Windows.Forms.DataGridView()
        Me.Txtbuscar = New System.Windows.Forms.TextBox()
        Me.Rbnombre = New System.Windows.Forms.RadioButton()
        Me.Rbcodigo = New System.Windows.Forms.RadioButton()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Dgvproveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dgvproveedores
        '
        Me.Dgvproveedores.AllowUserToAddRows = False
        Me.Dgvproveedores.AllowUserToDeleteRows = False
        Me.Dgvproveedores.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgvproveedores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dgvproveedores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgvproveedores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.Nombre})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgvproveedores.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgvproveedores.GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.Dgvproveedores.Location = New System.Drawing.Point(28, 85)
        Me.Dgvproveedores.Name = "Dgvproveedores"
        Me.Dgvproveedores.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgvproveedores.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dgvproveedores.Size = New System.Drawing.Size(437, 330)
        Me.Dgvproveedores.TabIndex = 11
        '
        'Txtbuscar
        '
        Me.Txtbuscar.Location = New System.Drawing.Point(204, 30)
        Me.Txtbuscar.Name = "Txtbuscar"
        Me.Txtbuscar.Size = New System.Drawing.Size(262, 20)
        Me.Txtbuscar.TabIndex = 10
        '
        'Rbnombre
        '
        Me.Rbnombre.AutoSize = True
        Me.Rbnombre.Location = New System.Drawing.Point(105, 30)
        Me.Rbnombre.Name = "Rbnombre"
        Me.Rbnombre.Size = New System.Drawing.Size(81, 17)
        Me.Rbnombre.TabIndex = 9
        Me.Rbnombre.TabStop = True
        Me.Rbnombre.Text = "Descripción"
        Me.Rbnombre.UseVisualStyleBackColor = True
        '
        'Rbcodigo
        '
        Me.Rbcodigo.AutoSize = True
        Me.Rbcodigo.Location = New System.Drawing.Point(25, 30)
        Me.Rbcodigo.Name = "Rbcodigo"
        Me.Rbcodigo.Size = New System.Drawing.Size(58, 17)
        Me.Rbcodigo.TabIndex = 8
        Me.Rbcodigo.TabStop = True
        Me.Rbcodigo.Text = "Código"
        Me.Rbcodigo.UseVisualStyleBackColor = True
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "nombres"
        Me.Nombre.HeaderText = "Descripción"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        Me.Nombre.Width = 300
        '
        'frmBuscarPartnumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 445)
        Me.Controls.Add(Me.Dgvproveedores)
        Me.Controls.Add(Me.Txtbuscar)
        Me.Controls.Add(Me.Rbnombre)
        Me.Controls.Add(Me.Rbcodigo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscarPartnumber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Códigos"
        CType(Me.Dgvproveedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dgvproveedores As System.Windows.Forms.DataGridView
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txtbuscar As System.Windows.Forms.TextBox
    Friend WithEvents Rbnombre As System.Windows.Forms.RadioButton
    Friend WithEvents Rbcodigo As System.Windows.Forms.RadioButton
End Class
End Namespace
