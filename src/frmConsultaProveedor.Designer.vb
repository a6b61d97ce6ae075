Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaProveedor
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CboProveedor = New System.Windows.Forms.ComboBox()
        Me.Detalleconsulta = New System.Windows.Forms.DataGridView()
        Me.Btocerrar = New System.Windows.Forms.Button()
        Me.Btobuscar = New System.Windows.Forms.Button()
        Me.Btoimprimir = New System.Windows.Forms.Button()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrovis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zeta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldoini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldofis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Costo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClConsultaSaldosProveedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cSaldos = New System.Windows.Forms.CheckBox()
        CType(Me.Detalleconsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClConsultaSaldosProveedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 15)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 17)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Proveedor"
        '
        'CboProveedor
        '
        Me.CboProveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboProveedor.FormattingEnabled = True
        Me.CboProveedor.Location = New System.Drawing.Point(36, 36)
        Me.CboProveedor.Margin = New System.Windows.Forms.Padding(4)
        Me.CboProveedor.Name = "CboProveedor"
        Me.CboProveedor.Size = New System.Drawing.Size(740, 24)
        Me.CboProveedor.TabIndex = 41
        '
        'Detalleconsulta
        '
        Me.Detalleconsulta.AllowUserToAddRows = False
        Me.Detalleconsulta.AllowUserToDeleteRows = False
        Me.Detalleconsulta.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Detalleconsulta.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Detalleconsulta.AutoGenerateColumns = False
        Me.Detalleconsulta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Detalleconsulta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.descrip, Me.nrovis, Me.Zeta, Me.Fechavis, Me.Saldoini, Me.Saldofis, Me.Cifuni, Me.Costo})
        Me.Detalleconsulta.DataSource = Me.ClConsultaSaldosProveedorBindingSource
        Me.Detalleconsulta.Location = New System.Drawing.Point(36, 74)
        Me.Detalleconsulta.Name = "Detalleconsulta"
        Me.Detalleconsulta.ReadOnly = True
        Me.Detalleconsulta.RowTemplate.Height = 24
        Me.Detalleconsulta.Size = New System.Drawing.Size(1311, 483)
        Me.Detalleconsulta.TabIndex = 43
        '
        'Btocerrar
        '
        Me.Btocerrar.Image = My.Resources.Resources.SALIDA1
        Me.Btocerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btocerrar.Location = New System.Drawing.Point(1196, 596)
        Me.Btocerrar.Name = "Btocerrar"
        Me.Btocerrar.Size = New System.Drawing.Size(150, 81)
        Me.Btocerrar.TabIndex = 44
        Me.Btocerrar.Text = "Salir"
        Me.Btocerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btocerrar.UseVisualStyleBackColor = True
        '
        'Btobuscar
        '
        Me.Btobuscar.Image = My.Resources.Resources.VIEW03B
        Me.Btobuscar.Location = New System.Drawing.Point(794, 33)
        Me.Btobuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btobuscar.Name = "Btobuscar"
        Me.Btobuscar.Size = New System.Drawing.Size(49, 28)
        Me.Btobuscar.TabIndex = 45
        Me.Btobuscar.UseVisualStyleBackColor = True
        '
        'Btoimprimir
        '
        Me.Btoimprimir.Image = My.Resources.Resources.PRINTR011
        Me.Btoimprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoimprimir.Location = New System.Drawing.Point(1007, 594)
        Me.Btoimprimir.Name = "Btoimprimir"
        Me.Btoimprimir.Size = New System.Drawing.Size(150, 81)
        Me.Btoimprimir.TabIndex = 46
        Me.Btoimprimir.Text = "Imprimir"
        Me.Btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoimprimir.UseVisualStyleBackColor = True
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "codigo"
        Me.Codigo.HeaderText = "Código"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        Me.Codigo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Codigo.Width = 80
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descripcion"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 320
        '
        'nrovis
        '
        Me.nrovis.DataPropertyName = "nvisacion"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.nrovis.DefaultCellStyle = DataGridViewCellStyle2
        Me.nrovis.HeaderText = "N° Visación"
        Me.nrovis.Name = "nrovis"
        Me.nrovis.ReadOnly = True
        Me.nrovis.Width = 80
        '
        'Zeta
        '
        Me.Zeta.DataPropertyName = "zeta"
        Me.Zeta.HeaderText = "Zeta/Traspaso"
        Me.Zeta.Name = "Zeta"
        Me.Zeta.ReadOnly = True
        Me.Zeta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.Zeta.Width = 120
        '
        'Fechavis
        '
        Me.Fechavis.DataPropertyName = "fechavis"
        Me.Fechavis.HeaderText = "Fecha Visación"
        Me.Fechavis.Name = "Fechavis"
        Me.Fechavis.ReadOnly = True
        '
        'Saldoini
        '
        Me.Saldoini.DataPropertyName = "saldoini"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Saldoini.DefaultCellStyle = DataGridViewCellStyle3
        Me.Saldoini.HeaderText = "Saldo Inicial"
        Me.Saldoini.Name = "Saldoini"
        Me.Saldoini.ReadOnly = True
        Me.Saldoini.Width = 50
        '
        'Saldofis
        '
        Me.Saldofis.DataPropertyName = "saldosfis"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Saldofis.DefaultCellStyle = DataGridViewCellStyle4
        Me.Saldofis.HeaderText = "Saldo Actual"
        Me.Saldofis.Name = "Saldofis"
        Me.Saldofis.ReadOnly = True
        Me.Saldofis.Width = 50
        '
        'Cifuni
        '
        Me.Cifuni.DataPropertyName = "cif"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N4"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Cifuni.DefaultCellStyle = DataGridViewCellStyle5
        Me.Cifuni.HeaderText = "Cif Uni."
        Me.Cifuni.Name = "Cifuni"
        Me.Cifuni.ReadOnly = True
        Me.Cifuni.Width = 50
        '
        'Costo
        '
        Me.Costo.DataPropertyName = "costo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Costo.DefaultCellStyle = DataGridViewCellStyle6
        Me.Costo.HeaderText = "Costo"
        Me.Costo.Name = "Costo"
        Me.Costo.ReadOnly = True
        Me.Costo.Width = 50
        '
        'ClConsultaSaldosProveedorBindingSource
        '
        Me.ClConsultaSaldosProveedorBindingSource.DataSource = GetType(ClConsultaSaldosProveedor)
        '
        'cSaldos
        '
        Me.cSaldos.AutoSize = True
        Me.cSaldos.Location = New System.Drawing.Point(946, 38)
        Me.cSaldos.Name = "cSaldos"
        Me.cSaldos.Size = New System.Drawing.Size(105, 21)
        Me.cSaldos.TabIndex = 47
        Me.cSaldos.Text = "Solo Saldos"
        Me.cSaldos.UseVisualStyleBackColor = True
        '
        'frmConsultaProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1495, 687)
        Me.Controls.Add(Me.cSaldos)
        Me.Controls.Add(Me.Btoimprimir)
        Me.Controls.Add(Me.Btobuscar)
        Me.Controls.Add(Me.Btocerrar)
        Me.Controls.Add(Me.Detalleconsulta)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CboProveedor)
        Me.Name = "frmConsultaProveedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmConsultaProveedor"
        CType(Me.Detalleconsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClConsultaSaldosProveedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CboProveedor As System.Windows.Forms.ComboBox
    Friend WithEvents Detalleconsulta As System.Windows.Forms.DataGridView
    Friend WithEvents ClConsultaSaldosProveedorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Btocerrar As System.Windows.Forms.Button
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrovis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldoini As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldofis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Costo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btobuscar As System.Windows.Forms.Button
    Friend WithEvents Btoimprimir As System.Windows.Forms.Button
    Friend WithEvents cSaldos As System.Windows.Forms.CheckBox
End Class
End Namespace
