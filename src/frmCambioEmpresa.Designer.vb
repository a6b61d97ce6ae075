Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambioEmpresa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCambioEmpresa))
        Me.CboEmpresa = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btoIngresar = New System.Windows.Forms.Button
        Me.btosalir = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtclave = New System.Windows.Forms.TextBox
        Me.cboUsuarios = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'CboEmpresa
        '
        Me.CboEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEmpresa.FormattingEnabled = True
        Me.CboEmpresa.Location = New System.Drawing.Point(96, 47)
        Me.CboEmpresa.Name = "CboEmpresa"
        Me.CboEmpresa.Size = New System.Drawing.Size(336, 21)
        Me.CboEmpresa.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(37, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Empresa"
        '
        'btoIngresar
        '
        Me.btoIngresar.Image = My.Resources.Resources.checkOk
        Me.btoIngresar.Location = New System.Drawing.Point(96, 159)
        Me.btoIngresar.Name = "btoIngresar"
        Me.btoIngresar.Size = New System.Drawing.Size(88, 59)
        Me.btoIngresar.TabIndex = 15
        Me.btoIngresar.Text = "Ingresar"
        Me.btoIngresar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoIngresar.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(344, 158)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(88, 60)
        Me.btosalir.TabIndex = 14
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(37, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(37, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Usuarios"
        '
        'txtclave
        '
        Me.txtclave.Location = New System.Drawing.Point(96, 111)
        Me.txtclave.Name = "txtclave"
        Me.txtclave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtclave.Size = New System.Drawing.Size(336, 20)
        Me.txtclave.TabIndex = 17
        '
        'cboUsuarios
        '
        Me.cboUsuarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsuarios.FormattingEnabled = True
        Me.cboUsuarios.Location = New System.Drawing.Point(96, 78)
        Me.cboUsuarios.Name = "cboUsuarios"
        Me.cboUsuarios.Size = New System.Drawing.Size(336, 21)
        Me.cboUsuarios.TabIndex = 16
        '
        'frmCambioEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 251)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtclave)
        Me.Controls.Add(Me.cboUsuarios)
        Me.Controls.Add(Me.btoIngresar)
        Me.Controls.Add(Me.btosalir)
        Me.Controls.Add(Me.CboEmpresa)
        Me.Controls.Add(Me.Label5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCambioEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambio de Empresas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CboEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btoIngresar As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtclave As System.Windows.Forms.TextBox
    Friend WithEvents cboUsuarios As System.Windows.Forms.ComboBox
End Class
End Namespace
