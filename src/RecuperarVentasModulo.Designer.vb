Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecuperarVentasModulo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecuperarVentasModulo))
        Me.txtPathArchivo = New System.Windows.Forms.TextBox
        Me.BtoBuscar = New System.Windows.Forms.Button
        Me.BtoImportar = New System.Windows.Forms.Button
        Me.BtoSalir = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.Location = New System.Drawing.Point(12, 20)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(400, 20)
        Me.txtPathArchivo.TabIndex = 0
        '
        'BtoBuscar
        '
        Me.BtoBuscar.Location = New System.Drawing.Point(420, 15)
        Me.BtoBuscar.Name = "BtoBuscar"
        Me.BtoBuscar.Size = New System.Drawing.Size(100, 30)
        Me.BtoBuscar.TabIndex = 1
        Me.BtoBuscar.Text = "Buscar Archivo"
        Me.BtoBuscar.UseVisualStyleBackColor = True
        '
        'BtoImportar
        '
        Me.BtoImportar.Location = New System.Drawing.Point(12, 60)
        Me.BtoImportar.Name = "BtoImportar"
        Me.BtoImportar.Size = New System.Drawing.Size(91, 41)
        Me.BtoImportar.TabIndex = 2
        Me.BtoImportar.Text = "Importar"
        Me.BtoImportar.UseVisualStyleBackColor = True
        '
        'BtoSalir
        '
        Me.BtoSalir.Location = New System.Drawing.Point(429, 60)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(91, 41)
        Me.BtoSalir.TabIndex = 3
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'RecuperarVentasModulo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 115)
        Me.Controls.Add(Me.BtoSalir)
        Me.Controls.Add(Me.BtoImportar)
        Me.Controls.Add(Me.BtoBuscar)
        Me.Controls.Add(Me.txtPathArchivo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RecuperarVentasModulo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importar Ventas Modulo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPathArchivo As System.Windows.Forms.TextBox
    Friend WithEvents BtoBuscar As System.Windows.Forms.Button
    Friend WithEvents BtoImportar As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
End Class
End Namespace
