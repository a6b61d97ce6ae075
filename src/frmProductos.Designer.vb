Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductos))
        Me.Btocarga = New System.Windows.Forms.Button
        Me.Btoingreso = New System.Windows.Forms.Button
        Me.txtPathArchivo = New System.Windows.Forms.TextBox
        Me.dgvDatos = New System.Windows.Forms.DataGridView
        CType(Me.dgvDatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btocarga
        '
        Me.Btocarga.Image = Global.My.Resources.Resources.VIEW03B
        Me.Btocarga.Location = New System.Drawing.Point(566, 17)
        Me.Btocarga.Name = "Btocarga"
        Me.Btocarga.Size = New System.Drawing.Size(95, 40)
        Me.Btocarga.TabIndex = 0
        Me.Btocarga.Text = "Buscar Archivo"
        Me.Btocarga.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btocarga.UseVisualStyleBackColor = True
        '
        'Btoingreso
        '
        Me.Btoingreso.Image = Global.My.Resources.Resources.checkOk
        Me.Btoingreso.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoingreso.Location = New System.Drawing.Point(676, 18)
        Me.Btoingreso.Name = "Btoingreso"
        Me.Btoingreso.Size = New System.Drawing.Size(93, 41)
        Me.Btoingreso.TabIndex = 1
        Me.Btoingreso.Text = "Ingresar"
        Me.Btoingreso.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoingreso.UseVisualStyleBackColor = True
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.Location = New System.Drawing.Point(51, 28)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(509, 20)
        Me.txtPathArchivo.TabIndex = 2
        '
        'dgvDatos
        '
        Me.dgvDatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDatos.Location = New System.Drawing.Point(12, 71)
        Me.dgvDatos.Name = "dgvDatos"
        Me.dgvDatos.Size = New System.Drawing.Size(1010, 419)
        Me.dgvDatos.TabIndex = 3
        '
        'frmProductos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1034, 502)
        Me.Controls.Add(Me.dgvDatos)
        Me.Controls.Add(Me.txtPathArchivo)
        Me.Controls.Add(Me.Btoingreso)
        Me.Controls.Add(Me.Btocarga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carga Masiva de Códigos"
        CType(Me.dgvDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btocarga As System.Windows.Forms.Button
    Friend WithEvents Btoingreso As System.Windows.Forms.Button
    Friend WithEvents txtPathArchivo As System.Windows.Forms.TextBox
    Friend WithEvents dgvDatos As System.Windows.Forms.DataGridView
End Class
End Namespace
