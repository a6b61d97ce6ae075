Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalisis
    Inherits System.Windows.Forms.Form

    'Form se reemplaza a Dispose para limpiar la lista de componentes.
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
    'No lo modifquee con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalisis))
        Me.BtoImprimir = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Rmarcas = New System.Windows.Forms.RadioButton()
        Me.Rcate = New System.Windows.Forms.RadioButton()
        Me.Rcliente = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtoImprimir
        '
        Me.BtoImprimir.Image = My.Resources.Resources.PRINTR01
        Me.BtoImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprimir.Location = New System.Drawing.Point(105, 185)
        Me.BtoImprimir.Name = "BtoImprimir"
        Me.BtoImprimir.Size = New System.Drawing.Size(91, 58)
        Me.BtoImprimir.TabIndex = 44
        Me.BtoImprimir.Text = "Ver/Imprimir"
        Me.BtoImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprimir.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(350, 185)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 58)
        Me.btosalir.TabIndex = 43
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Rmarcas
        '
        Me.Rmarcas.AutoSize = True
        Me.Rmarcas.Location = New System.Drawing.Point(136, 107)
        Me.Rmarcas.Name = "Rmarcas"
        Me.Rmarcas.Size = New System.Drawing.Size(60, 17)
        Me.Rmarcas.TabIndex = 45
        Me.Rmarcas.TabStop = True
        Me.Rmarcas.Text = "Marcas"
        Me.Rmarcas.UseVisualStyleBackColor = True
        '
        'Rcate
        '
        Me.Rcate.AutoSize = True
        Me.Rcate.Location = New System.Drawing.Point(234, 107)
        Me.Rcate.Name = "Rcate"
        Me.Rcate.Size = New System.Drawing.Size(75, 17)
        Me.Rcate.TabIndex = 46
        Me.Rcate.TabStop = True
        Me.Rcate.Text = "Categorias"
        Me.Rcate.UseVisualStyleBackColor = True
        '
        'Rcliente
        '
        Me.Rcliente.AutoSize = True
        Me.Rcliente.Location = New System.Drawing.Point(331, 107)
        Me.Rcliente.Name = "Rcliente"
        Me.Rcliente.Size = New System.Drawing.Size(62, 17)
        Me.Rcliente.TabIndex = 47
        Me.Rcliente.TabStop = True
        Me.Rcliente.Text = "Clientes"
        Me.Rcliente.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateHasta)
        Me.GroupBox1.Controls.Add(Me.DateDesde)
        Me.GroupBox1.Location = New System.Drawing.Point(127, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(314, 93)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione Rango de Fechas"
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(191, 36)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(98, 20)
        Me.DateHasta.TabIndex = 3
        '
        'DateDesde
        '
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDesde.Location = New System.Drawing.Point(26, 36)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(98, 20)
        Me.DateDesde.TabIndex = 2
        '
        'frmAnalisis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 285)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Rcliente)
        Me.Controls.Add(Me.Rcate)
        Me.Controls.Add(Me.Rmarcas)
        Me.Controls.Add(Me.BtoImprimir)
        Me.Controls.Add(Me.btosalir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAnalisis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Análisis de Ventas"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtoImprimir As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Rmarcas As System.Windows.Forms.RadioButton
    Friend WithEvents Rcate As System.Windows.Forms.RadioButton
    Friend WithEvents Rcliente As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
End Class
End Namespace
