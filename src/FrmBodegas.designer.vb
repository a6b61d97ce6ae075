Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBodegas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBodegas))
        Me.Cborecintos = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txtmanzana = New System.Windows.Forms.TextBox()
        Me.Txtgalpon = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txtnumbodega = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboTipobodega = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtDireccion = New System.Windows.Forms.TextBox()
        Me.Datadatos = New System.Windows.Forms.DataGridView()
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codubimall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codubisecm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codubimod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.subd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Btograbar = New System.Windows.Forms.Button()
        Me.BtoEliminar = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtnunContrato = New System.Windows.Forms.TextBox()
        Me.DateContrato = New System.Windows.Forms.DateTimePicker()
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cborecintos
        '
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(33, 94)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(208, 21)
        Me.Cborecintos.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(30, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Recinto"
        '
        'Txtmanzana
        '
        Me.Txtmanzana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtmanzana.Location = New System.Drawing.Point(259, 95)
        Me.Txtmanzana.MaxLength = 2
        Me.Txtmanzana.Name = "Txtmanzana"
        Me.Txtmanzana.Size = New System.Drawing.Size(93, 20)
        Me.Txtmanzana.TabIndex = 5
        '
        'Txtgalpon
        '
        Me.Txtgalpon.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txtgalpon.Location = New System.Drawing.Point(371, 94)
        Me.Txtgalpon.MaxLength = 7
        Me.Txtgalpon.Name = "Txtgalpon"
        Me.Txtgalpon.Size = New System.Drawing.Size(93, 20)
        Me.Txtgalpon.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(256, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Manzana"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(368, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Galpon"
        '
        'Txtnumbodega
        '
        Me.Txtnumbodega.Location = New System.Drawing.Point(217, 26)
        Me.Txtnumbodega.Name = "Txtnumbodega"
        Me.Txtnumbodega.Size = New System.Drawing.Size(96, 20)
        Me.Txtnumbodega.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(214, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "N° Bodega"
        '
        'CboTipobodega
        '
        Me.CboTipobodega.DisplayMember = "GLOBAL"
        Me.CboTipobodega.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipobodega.FormattingEnabled = True
        Me.CboTipobodega.Items.AddRange(New Object() {"GALPON", "MODULO DE VENTAS "})
        Me.CboTipobodega.Location = New System.Drawing.Point(33, 25)
        Me.CboTipobodega.Name = "CboTipobodega"
        Me.CboTipobodega.Size = New System.Drawing.Size(143, 21)
        Me.CboTipobodega.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Tipo Bodega"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Dirección"
        '
        'TxtDireccion
        '
        Me.TxtDireccion.Location = New System.Drawing.Point(104, 135)
        Me.TxtDireccion.Name = "TxtDireccion"
        Me.TxtDireccion.Size = New System.Drawing.Size(360, 20)
        Me.TxtDireccion.TabIndex = 7
        '
        'Datadatos
        '
        Me.Datadatos.AllowUserToAddRows = False
        Me.Datadatos.AllowUserToDeleteRows = False
        Me.Datadatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bodega, Me.descrip, Me.codubimall, Me.codubisecm, Me.codubimod, Me.tipo, Me.codigo, Me.subd})
        Me.Datadatos.Location = New System.Drawing.Point(33, 179)
        Me.Datadatos.Name = "Datadatos"
        Me.Datadatos.ReadOnly = True
        Me.Datadatos.Size = New System.Drawing.Size(502, 175)
        Me.Datadatos.TabIndex = 35
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "N° Bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.ReadOnly = True
        Me.bodega.Width = 50
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Descripción"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 200
        '
        'codubimall
        '
        Me.codubimall.DataPropertyName = "codubimall"
        Me.codubimall.HeaderText = "Recinto"
        Me.codubimall.Name = "codubimall"
        Me.codubimall.ReadOnly = True
        Me.codubimall.Width = 60
        '
        'codubisecm
        '
        Me.codubisecm.DataPropertyName = "codubisecm"
        Me.codubisecm.HeaderText = "Manzana"
        Me.codubisecm.Name = "codubisecm"
        Me.codubisecm.ReadOnly = True
        Me.codubisecm.Width = 60
        '
        'codubimod
        '
        Me.codubimod.DataPropertyName = "codubimod"
        Me.codubimod.HeaderText = "N° Galpón"
        Me.codubimod.Name = "codubimod"
        Me.codubimod.ReadOnly = True
        Me.codubimod.Width = 80
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        Me.tipo.HeaderText = "tipo"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        '
        'subd
        '
        Me.subd.DataPropertyName = "subd"
        Me.subd.HeaderText = "subd"
        Me.subd.Name = "subd"
        Me.subd.ReadOnly = True
        Me.subd.Visible = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(433, 386)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 72)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(33, 386)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(86, 72)
        Me.Btograbar.TabIndex = 8
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'BtoEliminar
        '
        Me.BtoEliminar.Image = My.Resources.Resources.Error3
        Me.BtoEliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoEliminar.Location = New System.Drawing.Point(155, 386)
        Me.BtoEliminar.Name = "BtoEliminar"
        Me.BtoEliminar.Size = New System.Drawing.Size(86, 72)
        Me.BtoEliminar.TabIndex = 9
        Me.BtoEliminar.Text = "Eliminar"
        Me.BtoEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoEliminar.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(327, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "N° Cont. Deposito"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(425, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Fecha Cont. Deposito"
        '
        'TxtnunContrato
        '
        Me.TxtnunContrato.Location = New System.Drawing.Point(328, 26)
        Me.TxtnunContrato.Name = "TxtnunContrato"
        Me.TxtnunContrato.Size = New System.Drawing.Size(86, 20)
        Me.TxtnunContrato.TabIndex = 2
        '
        'DateContrato
        '
        Me.DateContrato.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateContrato.Location = New System.Drawing.Point(428, 26)
        Me.DateContrato.Name = "DateContrato"
        Me.DateContrato.Size = New System.Drawing.Size(103, 20)
        Me.DateContrato.TabIndex = 3
        '
        'frmBodegas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 470)
        Me.Controls.Add(Me.DateContrato)
        Me.Controls.Add(Me.TxtnunContrato)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtoEliminar)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Btograbar)
        Me.Controls.Add(Me.Datadatos)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtDireccion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CboTipobodega)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtnumbodega)
        Me.Controls.Add(Me.Cborecintos)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txtmanzana)
        Me.Controls.Add(Me.Txtgalpon)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBodegas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro Bodegas"
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txtmanzana As System.Windows.Forms.TextBox
    Friend WithEvents Txtgalpon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txtnumbodega As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboTipobodega As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Datadatos As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codubimall As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codubisecm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codubimod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtoEliminar As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtnunContrato As System.Windows.Forms.TextBox
    Friend WithEvents DateContrato As System.Windows.Forms.DateTimePicker

End Class
End Namespace
