Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockmin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockmin))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboDestino = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtoImprimir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Ubicación Bodega"
        '
        'CboDestino
        '
        Me.CboDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDestino.FormattingEnabled = True
        Me.CboDestino.Location = New System.Drawing.Point(151, 49)
        Me.CboDestino.Name = "CboDestino"
        Me.CboDestino.Size = New System.Drawing.Size(366, 21)
        Me.CboDestino.TabIndex = 48
        '
        'Button1
        '
        Me.Button1.Image = Global.My.Resources.Resources.SALIDA
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(445, 141)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 58)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Cerrar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtoImprimir
        '
        Me.BtoImprimir.Image = Global.My.Resources.Resources.PRINTR01
        Me.BtoImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprimir.Location = New System.Drawing.Point(64, 141)
        Me.BtoImprimir.Name = "BtoImprimir"
        Me.BtoImprimir.Size = New System.Drawing.Size(91, 58)
        Me.BtoImprimir.TabIndex = 50
        Me.BtoImprimir.Text = "Ver/Imprimir"
        Me.BtoImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprimir.UseVisualStyleBackColor = True
        '
        'frmStockmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 211)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtoImprimir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboDestino)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStockmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Critico"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboDestino As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtoImprimir As System.Windows.Forms.Button
End Class
End Namespace
