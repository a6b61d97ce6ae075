Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportaSalida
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportaSalida))
        Me.TxtSalida = New System.Windows.Forms.TextBox()
        Me.Btogenerar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btocerrar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TxtSalida
        '
        Me.TxtSalida.Location = New System.Drawing.Point(132, 33)
        Me.TxtSalida.Name = "TxtSalida"
        Me.TxtSalida.Size = New System.Drawing.Size(100, 20)
        Me.TxtSalida.TabIndex = 0
        '
        'Btogenerar
        '
        Me.Btogenerar.Location = New System.Drawing.Point(43, 127)
        Me.Btogenerar.Name = "Btogenerar"
        Me.Btogenerar.Size = New System.Drawing.Size(88, 40)
        Me.Btogenerar.TabIndex = 1
        Me.Btogenerar.Text = "Generar Salida"
        Me.Btogenerar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(67, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "N° Salida"
        '
        'Btocerrar
        '
        Me.Btocerrar.Location = New System.Drawing.Point(191, 127)
        Me.Btocerrar.Name = "Btocerrar"
        Me.Btocerrar.Size = New System.Drawing.Size(85, 40)
        Me.Btocerrar.TabIndex = 3
        Me.Btocerrar.Text = "Cerrar"
        Me.Btocerrar.UseVisualStyleBackColor = True
        '
        'frmExportaSalida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 209)
        Me.Controls.Add(Me.Btocerrar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btogenerar)
        Me.Controls.Add(Me.TxtSalida)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExportaSalida"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exporta Salida Modulo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtSalida As System.Windows.Forms.TextBox
    Friend WithEvents Btogenerar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btocerrar As System.Windows.Forms.Button
End Class
End Namespace
