Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiposClientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTiposClientes))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txtcodigo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txttipo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtporcentaje = New System.Windows.Forms.TextBox
        Me.BtoMarcas = New System.Windows.Forms.Button
        Me.Datatipos = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Beliminar = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.Datatipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.Text = "Código"
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Location = New System.Drawing.Point(110, 17)
        Me.Txtcodigo.MaxLength = 3
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(60, 20)
        Me.Txtcodigo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.Text = "Tipo Cliente"
        '
        'Txttipo
        '
        Me.Txttipo.Location = New System.Drawing.Point(110, 43)
        Me.Txttipo.MaxLength = 50
        Me.Txttipo.Name = "Txttipo"
        Me.Txttipo.Size = New System.Drawing.Size(250, 20)
        Me.Txttipo.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.Text = "Porcentaje"
        '
        'Txtporcentaje
        '
        Me.Txtporcentaje.Location = New System.Drawing.Point(110, 69)
        Me.Txtporcentaje.Name = "Txtporcentaje"
        Me.Txtporcentaje.Size = New System.Drawing.Size(60, 20)
        Me.Txtporcentaje.TabIndex = 2
        Me.Txtporcentaje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtoMarcas
        '
        Me.BtoMarcas.Location = New System.Drawing.Point(378, 66)
        Me.BtoMarcas.Name = "BtoMarcas"
        Me.BtoMarcas.Size = New System.Drawing.Size(86, 24)
        Me.BtoMarcas.TabIndex = 3
        Me.BtoMarcas.Text = "Marcas"
        Me.BtoMarcas.UseVisualStyleBackColor = True
        '
        'Datatipos
        '
        Me.Datatipos.AllowUserToAddRows = False
        Me.Datatipos.AllowUserToDeleteRows = False
        Me.Datatipos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datatipos.Location = New System.Drawing.Point(38, 100)
        Me.Datatipos.Name = "Datatipos"
        Me.Datatipos.ReadOnly = True
        Me.Datatipos.Size = New System.Drawing.Size(426, 250)
        Me.Datatipos.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Image = Global.My.Resources.Resources.Floppy
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(38, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 72)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Grabar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Beliminar
        '
        Me.Beliminar.Image = Global.My.Resources.Resources.Error3
        Me.Beliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Beliminar.Location = New System.Drawing.Point(159, 356)
        Me.Beliminar.Name = "Beliminar"
        Me.Beliminar.Size = New System.Drawing.Size(86, 72)
        Me.Beliminar.TabIndex = 6
        Me.Beliminar.Text = "Eliminar"
        Me.Beliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Beliminar.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = Global.My.Resources.Resources.SALIDA1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(378, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 72)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmTiposClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 440)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Beliminar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Datatipos)
        Me.Controls.Add(Me.BtoMarcas)
        Me.Controls.Add(Me.Txtporcentaje)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txttipo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTiposClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipos de Clientes"
        CType(Me.Datatipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txttipo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtporcentaje As System.Windows.Forms.TextBox
    Friend WithEvents BtoMarcas As System.Windows.Forms.Button
    Friend WithEvents Datatipos As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Beliminar As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
