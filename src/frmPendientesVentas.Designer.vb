Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPendientesVentas
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPendientesVentas))
        Me.Datapendientes = New System.Windows.Forms.DataGridView
        Me.BtoConsultar = New System.Windows.Forms.Button
        Me.BtoSalir = New System.Windows.Forms.Button
        Me.mensaje = New System.Windows.Forms.Label
        CType(Me.Datapendientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datapendientes
        '
        Me.Datapendientes.AllowUserToAddRows = False
        Me.Datapendientes.AllowUserToDeleteRows = False
        Me.Datapendientes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Datapendientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datapendientes.Location = New System.Drawing.Point(12, 12)
        Me.Datapendientes.Name = "Datapendientes"
        Me.Datapendientes.ReadOnly = True
        Me.Datapendientes.Size = New System.Drawing.Size(760, 380)
        Me.Datapendientes.TabIndex = 0
        '
        'BtoConsultar
        '
        Me.BtoConsultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtoConsultar.Location = New System.Drawing.Point(12, 402)
        Me.BtoConsultar.Name = "BtoConsultar"
        Me.BtoConsultar.Size = New System.Drawing.Size(91, 41)
        Me.BtoConsultar.TabIndex = 1
        Me.BtoConsultar.Text = "Consultar"
        Me.BtoConsultar.UseVisualStyleBackColor = True
        '
        'BtoSalir
        '
        Me.BtoSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtoSalir.Location = New System.Drawing.Point(681, 402)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(91, 41)
        Me.BtoSalir.TabIndex = 2
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'mensaje
        '
        Me.mensaje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.mensaje.AutoSize = True
        Me.mensaje.Location = New System.Drawing.Point(120, 416)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(0, 13)
        '
        'frmPendientesVentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 455)
        Me.Controls.Add(Me.mensaje)
        Me.Controls.Add(Me.BtoSalir)
        Me.Controls.Add(Me.BtoConsultar)
        Me.Controls.Add(Me.Datapendientes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPendientesVentas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bandeja SVE Ventas Pendientes"
        CType(Me.Datapendientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Datapendientes As System.Windows.Forms.DataGridView
    Friend WithEvents BtoConsultar As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
    Friend WithEvents mensaje As System.Windows.Forms.Label
End Class
End Namespace
