Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModificarValores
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModificarValores))
        Me.Txtfactura = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.valfob = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valseg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iso = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valflete = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Txttotalcif = New System.Windows.Forms.TextBox
        Me.txttotal = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtoActualizar = New System.Windows.Forms.Button
        Me.BtoSalir = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Pfactura = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtoAceptar = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.Txtfac = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pfactura.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(18, 41)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(107, 20)
        Me.Txtfactura.TabIndex = 18
        Me.Txtfactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "N° Auxiliar"
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.VIEW03B
        Me.Button3.Location = New System.Drawing.Point(131, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numite, Me.codigo, Me.descrip, Me.zeta, Me.cifuni, Me.umed, Me.uset, Me.cantidad, Me.vtauni, Me.vtatot, Me.cliitem, Me.valfob, Me.valseg, Me.bodega, Me.iso, Me.valflete})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadetalle.DefaultCellStyle = DataGridViewCellStyle2
        Me.Datadetalle.Location = New System.Drawing.Point(12, 94)
        Me.Datadetalle.Name = "Datadetalle"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Datadetalle.Size = New System.Drawing.Size(950, 377)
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
        Me.codigo.Visible = False
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        Me.descrip.DefaultCellStyle = DataGridViewCellStyle3
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.descrip.ToolTipText = "Haga Doble Click para Eliminar Item"
        Me.descrip.Width = 300
        '
        'zeta
        '
        Me.zeta.DataPropertyName = "zeta"
        Me.zeta.HeaderText = "Zeta"
        Me.zeta.Name = "zeta"
        Me.zeta.ReadOnly = True
        Me.zeta.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.zeta.Width = 120
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        Me.cifuni.HeaderText = "Cif Unitario"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        Me.cifuni.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cifuni.Width = 80
        '
        'umed
        '
        Me.umed.DataPropertyName = "umed"
        Me.umed.HeaderText = "Un. Med."
        Me.umed.Name = "umed"
        Me.umed.ReadOnly = True
        Me.umed.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.umed.Width = 40
        '
        'uset
        '
        Me.uset.DataPropertyName = "uset"
        Me.uset.HeaderText = "Un Set"
        Me.uset.Name = "uset"
        Me.uset.ReadOnly = True
        Me.uset.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.uset.Width = 35
        '
        'cantidad
        '
        Me.cantidad.DataPropertyName = "cantidad"
        Me.cantidad.HeaderText = "Cantidad"
        Me.cantidad.Name = "cantidad"
        Me.cantidad.ReadOnly = True
        Me.cantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'vtauni
        '
        Me.vtauni.DataPropertyName = "vtauni"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.vtauni.DefaultCellStyle = DataGridViewCellStyle4
        Me.vtauni.HeaderText = "Vta.Unitaria"
        Me.vtauni.Name = "vtauni"
        Me.vtauni.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'vtatot
        '
        Me.vtatot.DataPropertyName = "vtatot"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.vtatot.DefaultCellStyle = DataGridViewCellStyle6
        Me.vtatot.HeaderText = "Vta. Total"
        Me.vtatot.Name = "vtatot"
        Me.vtatot.ReadOnly = True
        '
        'cliitem
        '
        Me.cliitem.DataPropertyName = "cliitem"
        Me.cliitem.HeaderText = "ItemCli"
        Me.cliitem.Name = "cliitem"
        Me.cliitem.Visible = False
        '
        'valfob
        '
        Me.valfob.DataPropertyName = "valfob"
        Me.valfob.HeaderText = "valfob"
        Me.valfob.Name = "valfob"
        Me.valfob.ReadOnly = True
        Me.valfob.Visible = False
        '
        'valseg
        '
        Me.valseg.DataPropertyName = "valseg"
        Me.valseg.HeaderText = "valseg"
        Me.valseg.Name = "valseg"
        Me.valseg.ReadOnly = True
        Me.valseg.Visible = False
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.ReadOnly = True
        Me.bodega.Visible = False
        '
        'iso
        '
        Me.iso.DataPropertyName = "iso"
        Me.iso.HeaderText = "iso"
        Me.iso.Name = "iso"
        Me.iso.ReadOnly = True
        Me.iso.Visible = False
        '
        'valflete
        '
        Me.valflete.DataPropertyName = "valfle"
        Me.valflete.HeaderText = "valflete"
        Me.valflete.Name = "valflete"
        Me.valflete.ReadOnly = True
        Me.valflete.Visible = False
        '
        'Txttotalcif
        '
        Me.Txttotalcif.Enabled = False
        Me.Txttotalcif.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txttotalcif.Location = New System.Drawing.Point(675, 494)
        Me.Txttotalcif.Name = "Txttotalcif"
        Me.Txttotalcif.Size = New System.Drawing.Size(125, 29)
        Me.Txttotalcif.TabIndex = 62
        Me.Txttotalcif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal
        '
        Me.txttotal.Enabled = False
        Me.txttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.ForeColor = System.Drawing.Color.Red
        Me.txttotal.Location = New System.Drawing.Point(808, 494)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(156, 29)
        Me.txttotal.TabIndex = 61
        Me.txttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(673, 478)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Total Cif"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(814, 478)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Total Venta"
        '
        'BtoActualizar
        '
        Me.BtoActualizar.Image = My.Resources.Resources.checkOk
        Me.BtoActualizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoActualizar.Location = New System.Drawing.Point(19, 477)
        Me.BtoActualizar.Name = "BtoActualizar"
        Me.BtoActualizar.Size = New System.Drawing.Size(124, 53)
        Me.BtoActualizar.TabIndex = 65
        Me.BtoActualizar.Text = "Actualizar"
        Me.BtoActualizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoActualizar.UseVisualStyleBackColor = True
        '
        'BtoSalir
        '
        Me.BtoSalir.Image = My.Resources.Resources.SALIDA
        Me.BtoSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoSalir.Location = New System.Drawing.Point(504, 477)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(120, 56)
        Me.BtoSalir.TabIndex = 66
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.PRINTR01
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(166, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 56)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "Imprimir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Pfactura
        '
        Me.Pfactura.Controls.Add(Me.GroupBox1)
        Me.Pfactura.Location = New System.Drawing.Point(296, 186)
        Me.Pfactura.Name = "Pfactura"
        Me.Pfactura.Size = New System.Drawing.Size(401, 165)
        Me.Pfactura.TabIndex = 68
        Me.Pfactura.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.BtoAceptar)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Txtfac)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(386, 133)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Envio Auxiliar a Factura"
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.Error3
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(243, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 49)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cancelar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BtoAceptar
        '
        Me.BtoAceptar.Image = My.Resources.Resources.checkOk
        Me.BtoAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoAceptar.Location = New System.Drawing.Point(49, 78)
        Me.BtoAceptar.Name = "BtoAceptar"
        Me.BtoAceptar.Size = New System.Drawing.Size(89, 49)
        Me.BtoAceptar.TabIndex = 2
        Me.BtoAceptar.Text = "Aceptar"
        Me.BtoAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoAceptar.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(31, 37)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(91, 13)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "N° Factura Enviar"
        '
        'Txtfac
        '
        Me.Txtfac.Location = New System.Drawing.Point(159, 34)
        Me.Txtfac.Name = "Txtfac"
        Me.Txtfac.Size = New System.Drawing.Size(100, 20)
        Me.Txtfac.TabIndex = 0
        Me.Txtfac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.BACKUP
        Me.Button4.Location = New System.Drawing.Point(296, 477)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 56)
        Me.Button4.TabIndex = 69
        Me.Button4.Text = "Envia a Factura"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'frmModificarValores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 536)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Pfactura)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtoSalir)
        Me.Controls.Add(Me.BtoActualizar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txttotalcif)
        Me.Controls.Add(Me.txttotal)
        Me.Controls.Add(Me.Datadetalle)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Txtfactura)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmModificarValores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Valores Auxiliar"
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pfactura.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents Txttotalcif As System.Windows.Forms.TextBox
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtoActualizar As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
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
    Friend WithEvents valfob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valseg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valflete As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Pfactura As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtoAceptar As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Txtfac As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
End Namespace
