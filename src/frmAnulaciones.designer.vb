Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnulaciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnulaciones))
        Me.cbodocumentos = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Btosalir = New System.Windows.Forms.Button()
        Me.Txtfolio = New System.Windows.Forms.TextBox()
        Me.TxtAuxiliar = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Grupo1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TxtNfactura = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextFactura = New System.Windows.Forms.TextBox()
        Me.Grupo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbodocumentos
        '
        Me.cbodocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodocumentos.FormattingEnabled = True
        Me.cbodocumentos.Location = New System.Drawing.Point(45, 26)
        Me.cbodocumentos.Name = "cbodocumentos"
        Me.cbodocumentos.Size = New System.Drawing.Size(279, 21)
        Me.cbodocumentos.TabIndex = 46
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Image = My.Resources.Resources.BACKUP
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(45, 266)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 52)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "Anular"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.rechazo
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(351, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 38)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "Buscar"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Btosalir
        '
        Me.Btosalir.Image = My.Resources.Resources.SALIDA
        Me.Btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalir.Location = New System.Drawing.Point(320, 266)
        Me.Btosalir.Name = "Btosalir"
        Me.Btosalir.Size = New System.Drawing.Size(131, 54)
        Me.Btosalir.TabIndex = 51
        Me.Btosalir.Text = "Salir"
        Me.Btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalir.UseVisualStyleBackColor = True
        '
        'Txtfolio
        '
        Me.Txtfolio.Enabled = False
        Me.Txtfolio.Location = New System.Drawing.Point(125, 115)
        Me.Txtfolio.Name = "Txtfolio"
        Me.Txtfolio.Size = New System.Drawing.Size(100, 20)
        Me.Txtfolio.TabIndex = 52
        '
        'TxtAuxiliar
        '
        Me.TxtAuxiliar.Enabled = False
        Me.TxtAuxiliar.Location = New System.Drawing.Point(351, 112)
        Me.TxtAuxiliar.Name = "TxtAuxiliar"
        Me.TxtAuxiliar.Size = New System.Drawing.Size(100, 20)
        Me.TxtAuxiliar.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "N° Documento"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "N° Auxiliar"
        '
        'Grupo1
        '
        Me.Grupo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grupo1.Controls.Add(Me.Button4)
        Me.Grupo1.Controls.Add(Me.Button2)
        Me.Grupo1.Controls.Add(Me.TxtNfactura)
        Me.Grupo1.Controls.Add(Me.Label4)
        Me.Grupo1.Controls.Add(Me.Label3)
        Me.Grupo1.Controls.Add(Me.TextFactura)
        Me.Grupo1.Location = New System.Drawing.Point(100, 71)
        Me.Grupo1.Name = "Grupo1"
        Me.Grupo1.Size = New System.Drawing.Size(324, 166)
        Me.Grupo1.TabIndex = 56
        Me.Grupo1.TabStop = False
        Me.Grupo1.Text = "Indique N° Folio a Traspasar"
        Me.Grupo1.Visible = False
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Error3
        Me.Button4.Location = New System.Drawing.Point(209, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 47)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "Cancelar"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.checkOk
        Me.Button2.Location = New System.Drawing.Point(30, 113)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 47)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "Aceptar"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtNfactura
        '
        Me.TxtNfactura.Location = New System.Drawing.Point(129, 68)
        Me.TxtNfactura.Name = "TxtNfactura"
        Me.TxtNfactura.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtNfactura.Size = New System.Drawing.Size(100, 20)
        Me.TxtNfactura.TabIndex = 57
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "A N° Factura"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Desde N° Factura"
        '
        'TextFactura
        '
        Me.TextFactura.Enabled = False
        Me.TextFactura.Location = New System.Drawing.Point(129, 31)
        Me.TextFactura.Name = "TextFactura"
        Me.TextFactura.Size = New System.Drawing.Size(100, 20)
        Me.TextFactura.TabIndex = 53
        '
        'frmAnulaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 361)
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
        Me.Name = "frmAnulaciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eliminación y Anulaciones de Facturas"
        Me.Grupo1.ResumeLayout(False)
        Me.Grupo1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbodocumentos As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Btosalir As System.Windows.Forms.Button
    Friend WithEvents Txtfolio As System.Windows.Forms.TextBox
    Friend WithEvents TxtAuxiliar As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Grupo1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextFactura As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtNfactura As System.Windows.Forms.TextBox

End Class
End Namespace
