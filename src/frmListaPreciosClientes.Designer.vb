Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaPreciosClientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaPreciosClientes))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txtporcentaje = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtoMarcas = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btoClientes = New System.Windows.Forms.Button()
        Me.TxtCliente = New System.Windows.Forms.TextBox()
        Me.Btocerrar = New System.Windows.Forms.Button()
        Me.BtoImprimir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cliente"
        '
        'Txtporcentaje
        '
        Me.Txtporcentaje.Location = New System.Drawing.Point(184, 70)
        Me.Txtporcentaje.Name = "Txtporcentaje"
        Me.Txtporcentaje.Size = New System.Drawing.Size(100, 20)
        Me.Txtporcentaje.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(51, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Porcentaje Asociado"
        '
        'BtoMarcas
        '
        Me.BtoMarcas.Location = New System.Drawing.Point(184, 119)
        Me.BtoMarcas.Name = "BtoMarcas"
        Me.BtoMarcas.Size = New System.Drawing.Size(75, 23)
        Me.BtoMarcas.TabIndex = 9
        Me.BtoMarcas.Text = "Marcas"
        Me.BtoMarcas.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Marcas"
        '
        'btoClientes
        '
        Me.btoClientes.Image = My.Resources.Resources.VIEW03B
        Me.btoClientes.Location = New System.Drawing.Point(184, 12)
        Me.btoClientes.Name = "btoClientes"
        Me.btoClientes.Size = New System.Drawing.Size(100, 27)
        Me.btoClientes.TabIndex = 19
        Me.btoClientes.UseVisualStyleBackColor = True
        '
        'TxtCliente
        '
        Me.TxtCliente.Location = New System.Drawing.Point(308, 16)
        Me.TxtCliente.Name = "TxtCliente"
        Me.TxtCliente.Size = New System.Drawing.Size(332, 20)
        Me.TxtCliente.TabIndex = 20
        '
        'Btocerrar
        '
        Me.Btocerrar.Image = My.Resources.Resources.SALIDA
        Me.Btocerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btocerrar.Location = New System.Drawing.Point(549, 202)
        Me.Btocerrar.Name = "Btocerrar"
        Me.Btocerrar.Size = New System.Drawing.Size(91, 67)
        Me.Btocerrar.TabIndex = 75
        Me.Btocerrar.Text = "Salir"
        Me.Btocerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btocerrar.UseVisualStyleBackColor = True
        '
        'BtoImprimir
        '
        Me.BtoImprimir.Image = My.Resources.Resources.PRINTR01
        Me.BtoImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprimir.Location = New System.Drawing.Point(409, 200)
        Me.BtoImprimir.Name = "BtoImprimir"
        Me.BtoImprimir.Size = New System.Drawing.Size(91, 69)
        Me.BtoImprimir.TabIndex = 74
        Me.BtoImprimir.Text = "Imprimir"
        Me.BtoImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprimir.UseVisualStyleBackColor = True
        '
        'frmListaPreciosClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 292)
        Me.Controls.Add(Me.Btocerrar)
        Me.Controls.Add(Me.BtoImprimir)
        Me.Controls.Add(Me.TxtCliente)
        Me.Controls.Add(Me.btoClientes)
        Me.Controls.Add(Me.BtoMarcas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtporcentaje)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListaPreciosClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Precios Clientes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtporcentaje As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtoMarcas As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btoClientes As System.Windows.Forms.Button
    Friend WithEvents TxtCliente As System.Windows.Forms.TextBox
    Friend WithEvents Btocerrar As System.Windows.Forms.Button
    Friend WithEvents BtoImprimir As System.Windows.Forms.Button
End Class
End Namespace
