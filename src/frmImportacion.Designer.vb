Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportacion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportacion))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txtcodigo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CboBodega = New System.Windows.Forms.ComboBox
        Me.BtoImportar = New System.Windows.Forms.Button
        Me.Datadetalle = New System.Windows.Forms.DataGridView
        Me.BtoIngresar = New System.Windows.Forms.Button
        Me.BtoSalir = New System.Windows.Forms.Button
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.Text = "N° Documento"
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Location = New System.Drawing.Point(100, 15)
        Me.Txtcodigo.MaxLength = 13
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(137, 20)
        Me.Txtcodigo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(260, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.Text = "Bodega"
        '
        'CboBodega
        '
        Me.CboBodega.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboBodega.Location = New System.Drawing.Point(310, 15)
        Me.CboBodega.Name = "CboBodega"
        Me.CboBodega.Size = New System.Drawing.Size(220, 21)
        Me.CboBodega.TabIndex = 1
        '
        'BtoImportar
        '
        Me.BtoImportar.Location = New System.Drawing.Point(550, 10)
        Me.BtoImportar.Name = "BtoImportar"
        Me.BtoImportar.Size = New System.Drawing.Size(91, 30)
        Me.BtoImportar.TabIndex = 2
        Me.BtoImportar.Text = "Importar"
        Me.BtoImportar.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Location = New System.Drawing.Point(12, 50)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        Me.Datadetalle.Size = New System.Drawing.Size(760, 340)
        Me.Datadetalle.TabIndex = 3
        '
        'BtoIngresar
        '
        Me.BtoIngresar.Location = New System.Drawing.Point(12, 400)
        Me.BtoIngresar.Name = "BtoIngresar"
        Me.BtoIngresar.Size = New System.Drawing.Size(91, 41)
        Me.BtoIngresar.TabIndex = 4
        Me.BtoIngresar.Text = "Ingreso"
        Me.BtoIngresar.UseVisualStyleBackColor = True
        '
        'BtoSalir
        '
        Me.BtoSalir.Location = New System.Drawing.Point(681, 400)
        Me.BtoSalir.Name = "BtoSalir"
        Me.BtoSalir.Size = New System.Drawing.Size(91, 41)
        Me.BtoSalir.TabIndex = 5
        Me.BtoSalir.Text = "Salir"
        Me.BtoSalir.UseVisualStyleBackColor = True
        '
        'frmImportacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 453)
        Me.Controls.Add(Me.BtoSalir)
        Me.Controls.Add(Me.BtoIngresar)
        Me.Controls.Add(Me.Datadetalle)
        Me.Controls.Add(Me.BtoImportar)
        Me.Controls.Add(Me.CboBodega)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImportacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa Traspasos desde SVE"
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CboBodega As System.Windows.Forms.ComboBox
    Friend WithEvents BtoImportar As System.Windows.Forms.Button
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents BtoIngresar As System.Windows.Forms.Button
    Friend WithEvents BtoSalir As System.Windows.Forms.Button
End Class
End Namespace
