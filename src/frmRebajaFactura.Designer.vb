Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRebajaFactura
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRebajaFactura))
        Me.Txtfactura = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtrebaja = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Datadetalle = New System.Windows.Forms.DataGridView
        Me.numite = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.zeta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.umed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uset = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vtauni = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vtatot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cliitem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Txttotalcif = New System.Windows.Forms.TextBox
        Me.txttotal = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Txtfolio = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Ccif = New System.Windows.Forms.CheckBox
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(49, 28)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(107, 20)
        Me.Txtfactura.TabIndex = 19
        Me.Txtfactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(212, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "N° Factura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(325, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "% Rebaja"
        '
        'txtrebaja
        '
        Me.txtrebaja.Location = New System.Drawing.Point(328, 28)
        Me.txtrebaja.Name = "txtrebaja"
        Me.txtrebaja.Size = New System.Drawing.Size(107, 20)
        Me.txtrebaja.TabIndex = 24
        Me.txtrebaja.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.VIEW03B
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(162, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 26)
        Me.Button3.TabIndex = 25
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.codigo, Me.descrip, Me.zeta, Me.cifuni, Me.umed, Me.uset, Me.cantidad, Me.vtauni, Me.vtatot, Me.cliitem})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle8
        Me.Datadetalle.Location = New System.Drawing.Point(49, 54)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Datadetalle.Size = New System.Drawing.Size(865, 408)
        Me.Datadetalle.TabIndex = 32
        '
        'numite
        '
        Me.numite.DataPropertyName = "numite"
        Me.numite.HeaderText = "Item"
        Me.numite.Name = "numite"
        Me.numite.ReadOnly = True
        Me.numite.ToolTipText = "Haga Doble Click para Eliminar Item"
        Me.numite.Width = 30
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.ToolTipText = "Haga Doble Click para Eliminar Item"
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        '
        'zeta
        '
        Me.zeta.DataPropertyName = "zeta"
        Me.zeta.HeaderText = "Zeta"
        Me.zeta.Name = "zeta"
        Me.zeta.ReadOnly = True
        Me.zeta.Width = 120
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        Me.cifuni.HeaderText = "Cif Unitario"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        Me.cifuni.Width = 80
        '
        'umed
        '
        Me.umed.DataPropertyName = "umed"
        Me.umed.HeaderText = "Un. Med."
        Me.umed.Name = "umed"
        Me.umed.ReadOnly = True
        Me.umed.Width = 40
        '
        'uset
        '
        Me.uset.DataPropertyName = "uset"
        Me.uset.HeaderText = "Un Set"
        Me.uset.Name = "uset"
        Me.uset.ReadOnly = True
        Me.uset.Width = 35
        '
        'cantidad
        '
        Me.cantidad.DataPropertyName = "cantidad"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.cantidad.DefaultCellStyle = DataGridViewCellStyle12
        Me.cantidad.HeaderText = "Cantidad"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.ReadOnly = True
        '
        'vtauni
        '
        Me.vtauni.DataPropertyName = "vtauni"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.vtauni.DefaultCellStyle = DataGridViewCellStyle3
        Me.vtauni.HeaderText = "Vta.Unitaria"
        Me.vtauni.Name = "vtauni"
        Me.vtauni.ReadOnly = True
        '
        'vtatot
        '
        Me.vtatot.DataPropertyName = "vtatot"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.vtatot.DefaultCellStyle = DataGridViewCellStyle4
        Me.vtatot.HeaderText = "Vta. Total"
        Me.vtatot.Name = "vtatot"
        Me.vtatot.ReadOnly = True
        '
        'cliitem
        '
        Me.cliitem.DataPropertyName = "cliitem"
        Me.cliitem.HeaderText = "ItemCli"
        Me.cliitem.Name = "cliitem"
        Me.cliitem.ReadOnly = True
        Me.cliitem.Visible = False
        '
        'Txttotalcif
        '
        Me.Txttotalcif.Location = New System.Drawing.Point(649, 483)
        Me.Txttotalcif.Name = "Txttotalcif"
        Me.Txttotalcif.Size = New System.Drawing.Size(125, 20)
        Me.Txttotalcif.TabIndex = 54
        Me.Txttotalcif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal
        '
        Me.txttotal.Location = New System.Drawing.Point(780, 483)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(125, 20)
        Me.txttotal.TabIndex = 53
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(818, 467)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(62, 13)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "Total Venta"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(684, 467)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 13)
        Me.Label40.TabIndex = 55
        Me.Label40.Text = "Total Cif"
        '
        'Txtfolio
        '
        Me.Txtfolio.Location = New System.Drawing.Point(215, 28)
        Me.Txtfolio.Name = "Txtfolio"
        Me.Txtfolio.Size = New System.Drawing.Size(107, 20)
        Me.Txtfolio.TabIndex = 57
        Me.Txtfolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(46, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "N° Nota Vta."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(701, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(204, 25)
        Me.Button1.TabIndex = 59
        Me.Button1.Text = "Aplicar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Ccif
        '
        Me.Ccif.AutoSize = True
        Me.Ccif.Location = New System.Drawing.Point(469, 30)
        Me.Ccif.Name = "Ccif"
        Me.Ccif.Size = New System.Drawing.Size(131, 17)
        Me.Ccif.TabIndex = 60
        Me.Ccif.Text = "Facturar a Precios CIF"
        Me.Ccif.UseVisualStyleBackColor = True
        '
        'frmRebajaFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 515)
        Me.Controls.Add(Me.Ccif)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtfolio)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Txttotalcif)
        Me.Controls.Add(Me.txttotal)
        Me.Controls.Add(Me.Datadetalle)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtrebaja)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtfactura)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRebajaFactura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sub-Facturar"
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtrebaja As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents numite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents umed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uset As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtauni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtatot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cliitem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txttotalcif As System.Windows.Forms.TextBox
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Txtfolio As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Ccif As System.Windows.Forms.CheckBox
End Class
End Namespace
