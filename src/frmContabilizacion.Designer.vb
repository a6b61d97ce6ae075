Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContabilizacion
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContabilizacion))
        Me.DateHasta = New System.Windows.Forms.DateTimePicker
        Me.DateDesde = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtoBuscar = New System.Windows.Forms.Button
        Me.Dataconta = New System.Windows.Forms.DataGridView
        Me.cTipCompCtble = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cCodDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iNumDocVenta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cEle1_CtaCble = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cEle2_Sucursal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cEle3_CodMU_DBS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cEle4_Marca = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cCargaDebCre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mciftotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cCodMonedaDBS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mValorMoneda = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iFecha = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.docu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtoEnviadbs = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dataconta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(167, 36)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(98, 20)
        Me.DateHasta.TabIndex = 6
        '
        'DateDesde
        '
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDesde.Location = New System.Drawing.Point(20, 36)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(98, 20)
        Me.DateDesde.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtoBuscar)
        Me.GroupBox1.Controls.Add(Me.DateHasta)
        Me.GroupBox1.Controls.Add(Me.DateDesde)
        Me.GroupBox1.Location = New System.Drawing.Point(36, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(883, 77)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione Rango de Fechas"
        '
        'BtoBuscar
        '
        Me.BtoBuscar.Location = New System.Drawing.Point(299, 35)
        Me.BtoBuscar.Name = "BtoBuscar"
        Me.BtoBuscar.Size = New System.Drawing.Size(81, 24)
        Me.BtoBuscar.TabIndex = 10
        Me.BtoBuscar.Text = "Buscar"
        Me.BtoBuscar.UseVisualStyleBackColor = True
        '
        'Dataconta
        '
        Me.Dataconta.AllowUserToAddRows = False
        Me.Dataconta.AllowUserToDeleteRows = False
        Me.Dataconta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataconta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cTipCompCtble, Me.cCodDocumento, Me.iNumDocVenta, Me.cEle1_CtaCble, Me.cEle2_Sucursal, Me.cEle3_CodMU_DBS, Me.cEle4_Marca, Me.cCargaDebCre, Me.mciftotal, Me.cCodMonedaDBS, Me.mValorMoneda, Me.iFecha, Me.docu})
        Me.Dataconta.Location = New System.Drawing.Point(36, 110)
        Me.Dataconta.Name = "Dataconta"
        Me.Dataconta.ReadOnly = True
        Me.Dataconta.Size = New System.Drawing.Size(853, 271)
        Me.Dataconta.TabIndex = 8
        '
        'cTipCompCtble
        '
        Me.cTipCompCtble.DataPropertyName = "cTipCompCtble"
        Me.cTipCompCtble.HeaderText = "D.Contable"
        Me.cTipCompCtble.Name = "cTipCompCtble"
        Me.cTipCompCtble.ReadOnly = True
        Me.cTipCompCtble.Width = 80
        '
        'cCodDocumento
        '
        Me.cCodDocumento.DataPropertyName = "cCodDocumento"
        Me.cCodDocumento.HeaderText = "Tipo Doc"
        Me.cCodDocumento.Name = "cCodDocumento"
        Me.cCodDocumento.ReadOnly = True
        Me.cCodDocumento.Width = 30
        '
        'iNumDocVenta
        '
        Me.iNumDocVenta.DataPropertyName = "iNumDocVenta"
        Me.iNumDocVenta.HeaderText = "Doc. Vta"
        Me.iNumDocVenta.Name = "iNumDocVenta"
        Me.iNumDocVenta.ReadOnly = True
        '
        'cEle1_CtaCble
        '
        Me.cEle1_CtaCble.DataPropertyName = "cEle1_CtaCble"
        Me.cEle1_CtaCble.HeaderText = "Cta"
        Me.cEle1_CtaCble.Name = "cEle1_CtaCble"
        Me.cEle1_CtaCble.ReadOnly = True
        '
        'cEle2_Sucursal
        '
        Me.cEle2_Sucursal.DataPropertyName = "cEle2_Sucursal"
        Me.cEle2_Sucursal.HeaderText = "Sucursal"
        Me.cEle2_Sucursal.Name = "cEle2_Sucursal"
        Me.cEle2_Sucursal.ReadOnly = True
        '
        'cEle3_CodMU_DBS
        '
        Me.cEle3_CodMU_DBS.DataPropertyName = "cEle3_CodMU_DBS"
        Me.cEle3_CodMU_DBS.HeaderText = "MarketUnit"
        Me.cEle3_CodMU_DBS.Name = "cEle3_CodMU_DBS"
        Me.cEle3_CodMU_DBS.ReadOnly = True
        Me.cEle3_CodMU_DBS.Width = 50
        '
        'cEle4_Marca
        '
        Me.cEle4_Marca.DataPropertyName = "cEle4_Marca"
        Me.cEle4_Marca.HeaderText = "Marca"
        Me.cEle4_Marca.Name = "cEle4_Marca"
        Me.cEle4_Marca.ReadOnly = True
        '
        'cCargaDebCre
        '
        Me.cCargaDebCre.DataPropertyName = "cCargaDebCre"
        Me.cCargaDebCre.HeaderText = "Cargo D/C"
        Me.cCargaDebCre.Name = "cCargaDebCre"
        Me.cCargaDebCre.ReadOnly = True
        '
        'mciftotal
        '
        Me.mciftotal.DataPropertyName = "mciftotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.mciftotal.DefaultCellStyle = DataGridViewCellStyle4
        Me.mciftotal.HeaderText = "CifTotal"
        Me.mciftotal.Name = "mciftotal"
        Me.mciftotal.ReadOnly = True
        '
        'cCodMonedaDBS
        '
        Me.cCodMonedaDBS.DataPropertyName = "cCodMonedaDBS"
        Me.cCodMonedaDBS.HeaderText = "Moneda"
        Me.cCodMonedaDBS.Name = "cCodMonedaDBS"
        Me.cCodMonedaDBS.ReadOnly = True
        Me.cCodMonedaDBS.Width = 50
        '
        'mValorMoneda
        '
        Me.mValorMoneda.DataPropertyName = "mValorMoneda"
        Me.mValorMoneda.HeaderText = "mValorMoneda"
        Me.mValorMoneda.Name = "mValorMoneda"
        Me.mValorMoneda.ReadOnly = True
        Me.mValorMoneda.Visible = False
        '
        'iFecha
        '
        Me.iFecha.DataPropertyName = "iFecha"
        Me.iFecha.HeaderText = "iFecha"
        Me.iFecha.Name = "iFecha"
        Me.iFecha.ReadOnly = True
        Me.iFecha.Visible = False
        '
        'docu
        '
        Me.docu.DataPropertyName = "docu"
        Me.docu.HeaderText = "docu"
        Me.docu.Name = "docu"
        Me.docu.ReadOnly = True
        Me.docu.Visible = False
        '
        'BtoEnviadbs
        '
        Me.BtoEnviadbs.Enabled = False
        Me.BtoEnviadbs.Location = New System.Drawing.Point(278, 402)
        Me.BtoEnviadbs.Name = "BtoEnviadbs"
        Me.BtoEnviadbs.Size = New System.Drawing.Size(279, 56)
        Me.BtoEnviadbs.TabIndex = 9
        Me.BtoEnviadbs.Text = "Contabilizar"
        Me.BtoEnviadbs.UseVisualStyleBackColor = True
        '
        'frmContabilizacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 470)
        Me.Controls.Add(Me.BtoEnviadbs)
        Me.Controls.Add(Me.Dataconta)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmContabilizacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contabilizacion DBS"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Dataconta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtoBuscar As System.Windows.Forms.Button
    Friend WithEvents Dataconta As System.Windows.Forms.DataGridView
    Friend WithEvents BtoEnviadbs As System.Windows.Forms.Button
    Friend WithEvents cTipCompCtble As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cCodDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iNumDocVenta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cEle1_CtaCble As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cEle2_Sucursal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cEle3_CodMU_DBS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cEle4_Marca As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cCargaDebCre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mciftotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cCodMonedaDBS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mValorMoneda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents docu As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
