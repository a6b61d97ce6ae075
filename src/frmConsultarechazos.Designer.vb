Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaRechazos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaRechazos))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txtnumeropr = New System.Windows.Forms.TextBox
        Me.Txtnumeroat = New System.Windows.Forms.TextBox
        Me.Txtfactura = New System.Windows.Forms.TextBox
        Me.Datarechazo = New System.Windows.Forms.DataGridView
        Me.codi_tdoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cont_vali = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.crec_codi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.crmd_fech_crea = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.crmd_mens = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.crmd_nro_item = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ltip_nomb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdoc_fech_ing = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdoc_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mdoc_ndoc_usua = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nume_prov = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.usua_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btosalir = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btoresultados = New System.Windows.Forms.Button
        CType(Me.Datarechazo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(353, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "N° Provisorio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(198, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "N° Atención"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "N° Factura"
        '
        'Txtnumeropr
        '
        Me.Txtnumeropr.Location = New System.Drawing.Point(356, 60)
        Me.Txtnumeropr.Name = "Txtnumeropr"
        Me.Txtnumeropr.Size = New System.Drawing.Size(100, 20)
        Me.Txtnumeropr.TabIndex = 33
        '
        'Txtnumeroat
        '
        Me.Txtnumeroat.Location = New System.Drawing.Point(201, 60)
        Me.Txtnumeroat.Name = "Txtnumeroat"
        Me.Txtnumeroat.Size = New System.Drawing.Size(100, 20)
        Me.Txtnumeroat.TabIndex = 32
        '
        'Txtfactura
        '
        Me.Txtfactura.Location = New System.Drawing.Point(42, 60)
        Me.Txtfactura.Name = "Txtfactura"
        Me.Txtfactura.Size = New System.Drawing.Size(100, 20)
        Me.Txtfactura.TabIndex = 31
        '
        'Datarechazo
        '
        Me.Datarechazo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datarechazo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codi_tdoc, Me.cont_vali, Me.crec_codi, Me.crmd_fech_crea, Me.crmd_mens, Me.crmd_nro_item, Me.ltip_nomb, Me.mdoc_fech_ing, Me.mdoc_id, Me.mdoc_ndoc_usua, Me.nume_prov, Me.rut, Me.usua_id})
        Me.Datarechazo.Location = New System.Drawing.Point(10, 102)
        Me.Datarechazo.Name = "Datarechazo"
        Me.Datarechazo.Size = New System.Drawing.Size(504, 184)
        Me.Datarechazo.TabIndex = 29
        '
        'codi_tdoc
        '
        Me.codi_tdoc.DataPropertyName = "codi_tdoc"
        Me.codi_tdoc.HeaderText = "codi_tdoc"
        Me.codi_tdoc.Name = "codi_tdoc"
        Me.codi_tdoc.Visible = False
        '
        'cont_vali
        '
        Me.cont_vali.DataPropertyName = "cont_vali"
        Me.cont_vali.HeaderText = "cont_vali"
        Me.cont_vali.Name = "cont_vali"
        Me.cont_vali.Visible = False
        '
        'crec_codi
        '
        Me.crec_codi.DataPropertyName = "crec_codi"
        Me.crec_codi.HeaderText = "crec_codi"
        Me.crec_codi.Name = "crec_codi"
        Me.crec_codi.ReadOnly = True
        Me.crec_codi.Visible = False
        '
        'crmd_fech_crea
        '
        Me.crmd_fech_crea.DataPropertyName = "crmd_fech_crea"
        Me.crmd_fech_crea.HeaderText = "crmd_fech_crea"
        Me.crmd_fech_crea.Name = "crmd_fech_crea"
        Me.crmd_fech_crea.ReadOnly = True
        Me.crmd_fech_crea.Visible = False
        '
        'crmd_mens
        '
        Me.crmd_mens.DataPropertyName = "crmd_mens"
        Me.crmd_mens.HeaderText = "Cuasales"
        Me.crmd_mens.Name = "crmd_mens"
        Me.crmd_mens.ReadOnly = True
        Me.crmd_mens.Width = 460
        '
        'crmd_nro_item
        '
        Me.crmd_nro_item.DataPropertyName = "crmd_nro_item"
        Me.crmd_nro_item.HeaderText = "crmd_nro_item"
        Me.crmd_nro_item.Name = "crmd_nro_item"
        Me.crmd_nro_item.ReadOnly = True
        Me.crmd_nro_item.Visible = False
        '
        'ltip_nomb
        '
        Me.ltip_nomb.DataPropertyName = "ltip_nomb"
        Me.ltip_nomb.HeaderText = "ltip_nomb"
        Me.ltip_nomb.Name = "ltip_nomb"
        Me.ltip_nomb.ReadOnly = True
        Me.ltip_nomb.Visible = False
        '
        'mdoc_fech_ing
        '
        Me.mdoc_fech_ing.DataPropertyName = "mdoc_fech_ing"
        Me.mdoc_fech_ing.HeaderText = "mdoc_fech_ing"
        Me.mdoc_fech_ing.Name = "mdoc_fech_ing"
        Me.mdoc_fech_ing.ReadOnly = True
        Me.mdoc_fech_ing.Visible = False
        '
        'mdoc_id
        '
        Me.mdoc_id.DataPropertyName = "mdoc_id"
        Me.mdoc_id.HeaderText = "mdoc_id"
        Me.mdoc_id.Name = "mdoc_id"
        Me.mdoc_id.ReadOnly = True
        Me.mdoc_id.Visible = False
        '
        'mdoc_ndoc_usua
        '
        Me.mdoc_ndoc_usua.DataPropertyName = "mdoc_ndoc_usua"
        Me.mdoc_ndoc_usua.HeaderText = "mdoc_ndoc_usua"
        Me.mdoc_ndoc_usua.Name = "mdoc_ndoc_usua"
        Me.mdoc_ndoc_usua.ReadOnly = True
        Me.mdoc_ndoc_usua.Visible = False
        '
        'nume_prov
        '
        Me.nume_prov.DataPropertyName = "nume_prov"
        Me.nume_prov.HeaderText = "nume_prov"
        Me.nume_prov.Name = "nume_prov"
        Me.nume_prov.ReadOnly = True
        Me.nume_prov.Visible = False
        '
        'rut
        '
        Me.rut.DataPropertyName = "rut"
        Me.rut.HeaderText = "rut"
        Me.rut.Name = "rut"
        Me.rut.ReadOnly = True
        Me.rut.Visible = False
        '
        'usua_id
        '
        Me.usua_id.DataPropertyName = "usua_id"
        Me.usua_id.HeaderText = "usua_id"
        Me.usua_id.Name = "usua_id"
        Me.usua_id.ReadOnly = True
        Me.usua_id.Visible = False
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(397, 317)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 59)
        Me.btosalir.TabIndex = 39
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.VIEW03B
        Me.Button1.Location = New System.Drawing.Point(148, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 23)
        Me.Button1.TabIndex = 37
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btoresultados
        '
        Me.Btoresultados.Image = My.Resources.Resources.checkOk
        Me.Btoresultados.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoresultados.Location = New System.Drawing.Point(42, 317)
        Me.Btoresultados.Name = "Btoresultados"
        Me.Btoresultados.Size = New System.Drawing.Size(100, 59)
        Me.Btoresultados.TabIndex = 30
        Me.Btoresultados.Text = "Causales Rechazo"
        Me.Btoresultados.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoresultados.UseVisualStyleBackColor = True
        '
        'frmConsultaRechazos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 409)
        Me.Controls.Add(Me.btosalir)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtnumeropr)
        Me.Controls.Add(Me.Txtnumeroat)
        Me.Controls.Add(Me.Txtfactura)
        Me.Controls.Add(Me.Btoresultados)
        Me.Controls.Add(Me.Datarechazo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConsultaRechazos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Causales de Rechazo"
        CType(Me.Datarechazo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtnumeropr As System.Windows.Forms.TextBox
    Friend WithEvents Txtnumeroat As System.Windows.Forms.TextBox
    Friend WithEvents Txtfactura As System.Windows.Forms.TextBox
    Friend WithEvents Btoresultados As System.Windows.Forms.Button
    Friend WithEvents Datarechazo As System.Windows.Forms.DataGridView
    Friend WithEvents codi_tdoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cont_vali As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crec_codi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crmd_fech_crea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crmd_mens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crmd_nro_item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ltip_nomb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdoc_fech_ing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdoc_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdoc_ndoc_usua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nume_prov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents usua_id As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
