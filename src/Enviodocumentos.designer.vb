Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Enviodocumentos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Enviodocumentos))
        Me.DecIDGlobal = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtmensajeres = New System.Windows.Forms.TextBox
        Me.Txtprovisorio = New System.Windows.Forms.TextBox
        Me.Txtatencion = New System.Windows.Forms.TextBox
        Me.Txtmensaje = New System.Windows.Forms.TextBox
        Me.Txtcod = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btogenerar = New System.Windows.Forms.Button
        Me.Btofirmar = New System.Windows.Forms.Button
        Me.BwPrecarga = New System.ComponentModel.BackgroundWorker
        Me.SuspendLayout()
        '
        'DecIDGlobal
        '
        Me.DecIDGlobal.Location = New System.Drawing.Point(130, 26)
        Me.DecIDGlobal.Name = "DecIDGlobal"
        Me.DecIDGlobal.Size = New System.Drawing.Size(84, 20)
        Me.DecIDGlobal.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "N° Documento "
        '
        'txtmensajeres
        '
        Me.txtmensajeres.Enabled = False
        Me.txtmensajeres.Location = New System.Drawing.Point(127, 120)
        Me.txtmensajeres.Name = "txtmensajeres"
        Me.txtmensajeres.Size = New System.Drawing.Size(248, 20)
        Me.txtmensajeres.TabIndex = 14
        '
        'Txtprovisorio
        '
        Me.Txtprovisorio.Location = New System.Drawing.Point(130, 209)
        Me.Txtprovisorio.Name = "Txtprovisorio"
        Me.Txtprovisorio.Size = New System.Drawing.Size(87, 20)
        Me.Txtprovisorio.TabIndex = 13
        Me.Txtprovisorio.Visible = False
        '
        'Txtatencion
        '
        Me.Txtatencion.Enabled = False
        Me.Txtatencion.Location = New System.Drawing.Point(127, 75)
        Me.Txtatencion.Name = "Txtatencion"
        Me.Txtatencion.Size = New System.Drawing.Size(87, 20)
        Me.Txtatencion.TabIndex = 12
        '
        'Txtmensaje
        '
        Me.Txtmensaje.Location = New System.Drawing.Point(130, 234)
        Me.Txtmensaje.Name = "Txtmensaje"
        Me.Txtmensaje.Size = New System.Drawing.Size(196, 20)
        Me.Txtmensaje.TabIndex = 11
        Me.Txtmensaje.Visible = False
        '
        'Txtcod
        '
        Me.Txtcod.Location = New System.Drawing.Point(127, 262)
        Me.Txtcod.Name = "Txtcod"
        Me.Txtcod.Size = New System.Drawing.Size(196, 20)
        Me.Txtcod.TabIndex = 10
        Me.Txtcod.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(51, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "N° Atención"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "N° Provisorio"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(51, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Mensaje"
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(278, 162)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 59)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.VIEW03B
        Me.Button1.Location = New System.Drawing.Point(229, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btogenerar
        '
        Me.Btogenerar.Image = My.Resources.Resources.sve2
        Me.Btogenerar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btogenerar.Location = New System.Drawing.Point(39, 162)
        Me.Btogenerar.Name = "Btogenerar"
        Me.Btogenerar.Size = New System.Drawing.Size(88, 59)
        Me.Btogenerar.TabIndex = 8
        Me.Btogenerar.Text = "Enviar"
        Me.Btogenerar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btogenerar.UseVisualStyleBackColor = True
        '
        'Btofirmar
        '
        Me.Btofirmar.Image = My.Resources.Resources.ifirma
        Me.Btofirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btofirmar.Location = New System.Drawing.Point(158, 159)
        Me.Btofirmar.Name = "Btofirmar"
        Me.Btofirmar.Size = New System.Drawing.Size(90, 62)
        Me.Btofirmar.TabIndex = 43
        Me.Btofirmar.Text = "Enviar Firmado a SVE"
        Me.Btofirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btofirmar.UseVisualStyleBackColor = True
        '
        'BwPrecarga
        '
        Me.BwPrecarga.WorkerReportsProgress = True
        '
        'Enviodocumentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 280)
        Me.Controls.Add(Me.Btofirmar)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtmensajeres)
        Me.Controls.Add(Me.Txtprovisorio)
        Me.Controls.Add(Me.Txtatencion)
        Me.Controls.Add(Me.Txtmensaje)
        Me.Controls.Add(Me.Txtcod)
        Me.Controls.Add(Me.Btogenerar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DecIDGlobal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Enviodocumentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Envio Documentos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DecIDGlobal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btogenerar As System.Windows.Forms.Button
    Friend WithEvents txtmensajeres As System.Windows.Forms.TextBox
    Friend WithEvents Txtprovisorio As System.Windows.Forms.TextBox
    Friend WithEvents Txtatencion As System.Windows.Forms.TextBox
    Friend WithEvents Txtmensaje As System.Windows.Forms.TextBox
    Friend WithEvents Txtcod As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btofirmar As System.Windows.Forms.Button
    Friend WithEvents BwPrecarga As System.ComponentModel.BackgroundWorker
End Class
End Namespace
