Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaClientes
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscaClientes))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Dgvproveedores = New System.Windows.Forms.DataGridView
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dig = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.apaterno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amaterno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.direccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pais = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pasaporte = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.recinto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.manzana = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.galpon = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.msub = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.telefono = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.marketunit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dgvproveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Dgvproveedores)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(617, 429)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione Cliente"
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
        Me.Dgvproveedores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.rut, Me.Dig, Me.Nombre, Me.apaterno, Me.amaterno, Me.direccion, Me.pais, Me.pasaporte, Me.recinto, Me.manzana, Me.galpon, Me.msub, Me.telefono, Me.marketunit})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgvproveedores.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dgvproveedores.GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.Dgvproveedores.Location = New System.Drawing.Point(37, 19)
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
        Me.Dgvproveedores.Size = New System.Drawing.Size(556, 404)
        Me.Dgvproveedores.TabIndex = 11
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        DataGridViewCellStyle4.NullValue = "0"
        Me.codigo.DefaultCellStyle = DataGridViewCellStyle4
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        '
        'rut
        '
        Me.rut.DataPropertyName = "rut"
        Me.rut.HeaderText = "Rut"
        Me.rut.Name = "rut"
        Me.rut.ReadOnly = True
        '
        'Dig
        '
        Me.Dig.DataPropertyName = "digv"
        Me.Dig.HeaderText = "DV"
        Me.Dig.Name = "Dig"
        Me.Dig.ReadOnly = True
        Me.Dig.Width = 50
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "nombres"
        Me.Nombre.HeaderText = "Nombre"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        Me.Nombre.Width = 300
        '
        'apaterno
        '
        Me.apaterno.DataPropertyName = "apaterno"
        DataGridViewCellStyle5.NullValue = "0"
        Me.apaterno.DefaultCellStyle = DataGridViewCellStyle5
        Me.apaterno.HeaderText = "apaterno"
        Me.apaterno.Name = "apaterno"
        Me.apaterno.ReadOnly = True
        Me.apaterno.Visible = False
        '
        'amaterno
        '
        Me.amaterno.DataPropertyName = "amaterno"
        DataGridViewCellStyle6.NullValue = "0"
        Me.amaterno.DefaultCellStyle = DataGridViewCellStyle6
        Me.amaterno.HeaderText = "amaterno"
        Me.amaterno.Name = "amaterno"
        Me.amaterno.ReadOnly = True
        Me.amaterno.Visible = False
        '
        'direccion
        '
        Me.direccion.DataPropertyName = "direccion"
        DataGridViewCellStyle7.NullValue = """"""
        Me.direccion.DefaultCellStyle = DataGridViewCellStyle7
        Me.direccion.HeaderText = "direccion"
        Me.direccion.Name = "direccion"
        Me.direccion.ReadOnly = True
        Me.direccion.Visible = False
        '
        'pais
        '
        Me.pais.DataPropertyName = "pais"
        DataGridViewCellStyle8.NullValue = "0"
        Me.pais.DefaultCellStyle = DataGridViewCellStyle8
        Me.pais.HeaderText = "pais"
        Me.pais.Name = "pais"
        Me.pais.ReadOnly = True
        Me.pais.Visible = False
        '
        'pasaporte
        '
        Me.pasaporte.DataPropertyName = "pasaporte"
        DataGridViewCellStyle9.NullValue = "0"
        Me.pasaporte.DefaultCellStyle = DataGridViewCellStyle9
        Me.pasaporte.HeaderText = "pasaporte"
        Me.pasaporte.Name = "pasaporte"
        Me.pasaporte.ReadOnly = True
        Me.pasaporte.Visible = False
        '
        'recinto
        '
        Me.recinto.DataPropertyName = "recinto"
        DataGridViewCellStyle10.NullValue = "0"
        Me.recinto.DefaultCellStyle = DataGridViewCellStyle10
        Me.recinto.HeaderText = "recinto"
        Me.recinto.Name = "recinto"
        Me.recinto.ReadOnly = True
        Me.recinto.Visible = False
        '
        'manzana
        '
        Me.manzana.DataPropertyName = "manzana"
        DataGridViewCellStyle11.NullValue = """"""
        Me.manzana.DefaultCellStyle = DataGridViewCellStyle11
        Me.manzana.HeaderText = "manzana"
        Me.manzana.Name = "manzana"
        Me.manzana.ReadOnly = True
        Me.manzana.Visible = False
        '
        'galpon
        '
        Me.galpon.DataPropertyName = "galpon"
        DataGridViewCellStyle12.NullValue = """"""
        Me.galpon.DefaultCellStyle = DataGridViewCellStyle12
        Me.galpon.HeaderText = "galpon"
        Me.galpon.Name = "galpon"
        Me.galpon.ReadOnly = True
        Me.galpon.Visible = False
        '
        'msub
        '
        Me.msub.DataPropertyName = "sub"
        DataGridViewCellStyle13.NullValue = """"""
        Me.msub.DefaultCellStyle = DataGridViewCellStyle13
        Me.msub.HeaderText = "msub"
        Me.msub.Name = "msub"
        Me.msub.ReadOnly = True
        Me.msub.Visible = False
        '
        'telefono
        '
        Me.telefono.DataPropertyName = "telefono"
        DataGridViewCellStyle14.NullValue = "0"
        Me.telefono.DefaultCellStyle = DataGridViewCellStyle14
        Me.telefono.HeaderText = "telefono"
        Me.telefono.Name = "telefono"
        Me.telefono.ReadOnly = True
        Me.telefono.Visible = False
        '
        'marketunit
        '
        Me.marketunit.DataPropertyName = "marketunit"
        DataGridViewCellStyle15.NullValue = "C"
        Me.marketunit.DefaultCellStyle = DataGridViewCellStyle15
        Me.marketunit.HeaderText = "marketunit"
        Me.marketunit.Name = "marketunit"
        Me.marketunit.ReadOnly = True
        Me.marketunit.Visible = False
        '
        'frmBuscaClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(706, 480)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscaClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clientes"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Dgvproveedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Dgvproveedores As System.Windows.Forms.DataGridView
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dig As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents apaterno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amaterno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents direccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pais As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pasaporte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents recinto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents manzana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents galpon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents msub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents telefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marketunit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
