Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListadoVentas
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnContinuar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DocumentoVentaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NombreTipoDocDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumeroDocumentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaEmisionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DolarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalCostoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalCifDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IvaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NetoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentoVentaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(817, 428)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ventas"
        '
        'btnContinuar
        '
        Me.btnContinuar.Location = New System.Drawing.Point(314, 446)
        Me.btnContinuar.Name = "btnContinuar"
        Me.btnContinuar.Size = New System.Drawing.Size(75, 23)
        Me.btnContinuar.TabIndex = 1
        Me.btnContinuar.Text = "Continuar"
        Me.btnContinuar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(443, 446)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombreTipoDocDataGridViewTextBoxColumn, Me.NumeroDocumentoDataGridViewTextBoxColumn, Me.FechaEmisionDataGridViewTextBoxColumn, Me.DolarDataGridViewTextBoxColumn, Me.TotalCostoDataGridViewTextBoxColumn, Me.TotalCifDataGridViewTextBoxColumn, Me.ImpuestoLeyCifDataGridViewTextBoxColumn, Me.IvaDataGridViewTextBoxColumn, Me.NetoDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DocumentoVentaBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 16)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(811, 409)
        Me.DataGridView1.TabIndex = 0
        '
        'DocumentoVentaBindingSource
        '
        Me.DocumentoVentaBindingSource.DataSource = GetType(Renvalio.DocumentoVenta)
        '
        'NombreTipoDocDataGridViewTextBoxColumn
        '
        Me.NombreTipoDocDataGridViewTextBoxColumn.DataPropertyName = "NombreTipoDoc"
        Me.NombreTipoDocDataGridViewTextBoxColumn.HeaderText = "Documento"
        Me.NombreTipoDocDataGridViewTextBoxColumn.Name = "NombreTipoDocDataGridViewTextBoxColumn"
        Me.NombreTipoDocDataGridViewTextBoxColumn.ReadOnly = True
        Me.NombreTipoDocDataGridViewTextBoxColumn.Width = 80
        '
        'NumeroDocumentoDataGridViewTextBoxColumn
        '
        Me.NumeroDocumentoDataGridViewTextBoxColumn.DataPropertyName = "NumeroDocumento"
        Me.NumeroDocumentoDataGridViewTextBoxColumn.HeaderText = "Nro"
        Me.NumeroDocumentoDataGridViewTextBoxColumn.Name = "NumeroDocumentoDataGridViewTextBoxColumn"
        Me.NumeroDocumentoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumeroDocumentoDataGridViewTextBoxColumn.Width = 60
        '
        'FechaEmisionDataGridViewTextBoxColumn
        '
        Me.FechaEmisionDataGridViewTextBoxColumn.DataPropertyName = "FechaEmision"
        Me.FechaEmisionDataGridViewTextBoxColumn.HeaderText = "Emision"
        Me.FechaEmisionDataGridViewTextBoxColumn.Name = "FechaEmisionDataGridViewTextBoxColumn"
        Me.FechaEmisionDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaEmisionDataGridViewTextBoxColumn.Width = 70
        '
        'DolarDataGridViewTextBoxColumn
        '
        Me.DolarDataGridViewTextBoxColumn.DataPropertyName = "Dolar"
        Me.DolarDataGridViewTextBoxColumn.HeaderText = "T/C"
        Me.DolarDataGridViewTextBoxColumn.Name = "DolarDataGridViewTextBoxColumn"
        Me.DolarDataGridViewTextBoxColumn.ReadOnly = True
        Me.DolarDataGridViewTextBoxColumn.Width = 60
        '
        'TotalCostoDataGridViewTextBoxColumn
        '
        Me.TotalCostoDataGridViewTextBoxColumn.DataPropertyName = "TotalCosto"
        Me.TotalCostoDataGridViewTextBoxColumn.HeaderText = "Costo"
        Me.TotalCostoDataGridViewTextBoxColumn.Name = "TotalCostoDataGridViewTextBoxColumn"
        Me.TotalCostoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCostoDataGridViewTextBoxColumn.Width = 80
        '
        'TotalCifDataGridViewTextBoxColumn
        '
        Me.TotalCifDataGridViewTextBoxColumn.DataPropertyName = "TotalCif"
        Me.TotalCifDataGridViewTextBoxColumn.HeaderText = "Cif"
        Me.TotalCifDataGridViewTextBoxColumn.Name = "TotalCifDataGridViewTextBoxColumn"
        Me.TotalCifDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCifDataGridViewTextBoxColumn.Width = 80
        '
        'ImpuestoLeyCifDataGridViewTextBoxColumn
        '
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn.DataPropertyName = "ImpuestoLeyCif"
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn.HeaderText = "Retencion"
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn.Name = "ImpuestoLeyCifDataGridViewTextBoxColumn"
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn.ReadOnly = True
        Me.ImpuestoLeyCifDataGridViewTextBoxColumn.Width = 80
        '
        'IvaDataGridViewTextBoxColumn
        '
        Me.IvaDataGridViewTextBoxColumn.DataPropertyName = "Iva"
        Me.IvaDataGridViewTextBoxColumn.HeaderText = "Iva"
        Me.IvaDataGridViewTextBoxColumn.Name = "IvaDataGridViewTextBoxColumn"
        Me.IvaDataGridViewTextBoxColumn.ReadOnly = True
        Me.IvaDataGridViewTextBoxColumn.Width = 80
        '
        'NetoDataGridViewTextBoxColumn
        '
        Me.NetoDataGridViewTextBoxColumn.DataPropertyName = "Neto"
        Me.NetoDataGridViewTextBoxColumn.HeaderText = "Neto"
        Me.NetoDataGridViewTextBoxColumn.Name = "NetoDataGridViewTextBoxColumn"
        Me.NetoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'frmListadoVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(841, 494)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnContinuar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmListadoVentas"
        Me.ShowIcon = False
        Me.Text = "Importar Ventas"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentoVentaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnContinuar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents DocumentoVentaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NombreTipoDocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroDocumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaEmisionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DolarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCostoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCifDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpuestoLeyCifDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IvaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
