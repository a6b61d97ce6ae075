Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementaria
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComplementaria))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtAuxiliar = New System.Windows.Forms.TextBox
        Me.Txtfolio = New System.Windows.Forms.TextBox
        Me.Btosalir = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cbodocumentos = New System.Windows.Forms.ComboBox
        Me.Grupo1 = New System.Windows.Forms.GroupBox
        Me.Txtcomision = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TxtNfactura = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextFactura = New System.Windows.Forms.TextBox
        Me.BtoFolio = New System.Windows.Forms.Button
        Me.Grupo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(422, 202)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 17)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "N° Auxiliar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(105, 202)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "N° Documento"
        '
        'TxtAuxiliar
        '
        Me.TxtAuxiliar.Enabled = False
        Me.TxtAuxiliar.Location = New System.Drawing.Point(517, 198)
        Me.TxtAuxiliar.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAuxiliar.Name = "TxtAuxiliar"
        Me.TxtAuxiliar.Size = New System.Drawing.Size(132, 22)
        Me.TxtAuxiliar.TabIndex = 61
        '
        'Txtfolio
        '
        Me.Txtfolio.Enabled = False
        Me.Txtfolio.Location = New System.Drawing.Point(216, 202)
        Me.Txtfolio.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtfolio.Name = "Txtfolio"
        Me.Txtfolio.Size = New System.Drawing.Size(132, 22)
        Me.Txtfolio.TabIndex = 60
        '
        'Btosalir
        '
        Me.Btosalir.Image = My.Resources.Resources.SALIDA
        Me.Btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalir.Location = New System.Drawing.Point(517, 385)
        Me.Btosalir.Margin = New System.Windows.Forms.Padding(4)
        Me.Btosalir.Name = "Btosalir"
        Me.Btosalir.Size = New System.Drawing.Size(175, 66)
        Me.Btosalir.TabIndex = 59
        Me.Btosalir.Text = "Salir"
        Me.Btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalir.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.rechazo
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(517, 80)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 47)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "Buscar"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Image = My.Resources.Resources.BACKUP
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(307, 385)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 64)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Crea Complementaria"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cbodocumentos
        '
        Me.cbodocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodocumentos.FormattingEnabled = True
        Me.cbodocumentos.Location = New System.Drawing.Point(109, 92)
        Me.cbodocumentos.Margin = New System.Windows.Forms.Padding(4)
        Me.cbodocumentos.Name = "cbodocumentos"
        Me.cbodocumentos.Size = New System.Drawing.Size(371, 24)
        Me.cbodocumentos.TabIndex = 56
        '
        'Grupo1
        '
        Me.Grupo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grupo1.Controls.Add(Me.Txtcomision)
        Me.Grupo1.Controls.Add(Me.Label5)
        Me.Grupo1.Controls.Add(Me.Button4)
        Me.Grupo1.Controls.Add(Me.Button2)
        Me.Grupo1.Controls.Add(Me.TxtNfactura)
        Me.Grupo1.Controls.Add(Me.Label4)
        Me.Grupo1.Controls.Add(Me.Label3)
        Me.Grupo1.Controls.Add(Me.TextFactura)
        Me.Grupo1.Location = New System.Drawing.Point(149, 92)
        Me.Grupo1.Margin = New System.Windows.Forms.Padding(4)
        Me.Grupo1.Name = "Grupo1"
        Me.Grupo1.Padding = New System.Windows.Forms.Padding(4)
        Me.Grupo1.Size = New System.Drawing.Size(485, 276)
        Me.Grupo1.TabIndex = 64
        Me.Grupo1.TabStop = False
        Me.Grupo1.Text = "Indique N° Folio a Crear"
        Me.Grupo1.Visible = False
        '
        'Txtcomision
        '
        Me.Txtcomision.Location = New System.Drawing.Point(230, 131)
        Me.Txtcomision.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtcomision.Name = "Txtcomision"
        Me.Txtcomision.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Txtcomision.Size = New System.Drawing.Size(132, 22)
        Me.Txtcomision.TabIndex = 61
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 136)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Comisión"
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Error3
        Me.Button4.Location = New System.Drawing.Point(277, 196)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 58)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "Cancelar"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.checkOk
        Me.Button2.Location = New System.Drawing.Point(40, 196)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(182, 58)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "Aceptar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtNfactura
        '
        Me.TxtNfactura.Location = New System.Drawing.Point(230, 82)
        Me.TxtNfactura.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtNfactura.Name = "TxtNfactura"
        Me.TxtNfactura.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtNfactura.Size = New System.Drawing.Size(132, 22)
        Me.TxtNfactura.TabIndex = 57
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 87)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 17)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "A N° Factura Complementaria"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 42)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 17)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Desde N° Factura"
        '
        'TextFactura
        '
        Me.TextFactura.Enabled = False
        Me.TextFactura.Location = New System.Drawing.Point(230, 39)
        Me.TextFactura.Margin = New System.Windows.Forms.Padding(4)
        Me.TextFactura.Name = "TextFactura"
        Me.TextFactura.Size = New System.Drawing.Size(132, 22)
        Me.TextFactura.TabIndex = 53
        '
        'BtoFolio
        '
        Me.BtoFolio.Enabled = False
        Me.BtoFolio.Image = My.Resources.Resources.BACKUP
        Me.BtoFolio.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoFolio.Location = New System.Drawing.Point(108, 385)
        Me.BtoFolio.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoFolio.Name = "BtoFolio"
        Me.BtoFolio.Size = New System.Drawing.Size(173, 64)
        Me.BtoFolio.TabIndex = 65
        Me.BtoFolio.Text = "Cambio Folio"
        Me.BtoFolio.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoFolio.UseVisualStyleBackColor = True
        '
        'frmComplementaria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 533)
        Me.Controls.Add(Me.BtoFolio)
        Me.Controls.Add(Me.Grupo1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtAuxiliar)
        Me.Controls.Add(Me.Txtfolio)
        Me.Controls.Add(Me.Btosalir)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbodocumentos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmComplementaria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea Factura Complementaria"
        Me.Grupo1.ResumeLayout(False)
        Me.Grupo1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAuxiliar As System.Windows.Forms.TextBox
    Friend WithEvents Txtfolio As System.Windows.Forms.TextBox
    Friend WithEvents Btosalir As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cbodocumentos As System.Windows.Forms.ComboBox
    Friend WithEvents Grupo1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtNfactura As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextFactura As System.Windows.Forms.TextBox
    Friend WithEvents BtoFolio As System.Windows.Forms.Button
    Friend WithEvents Txtcomision As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
End Namespace
