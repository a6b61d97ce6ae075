Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuarios))
        Me.Datadatos = New System.Windows.Forms.DataGridView
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.comision = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nivel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clave = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bodega = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.usesve = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.passsve = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button2 = New System.Windows.Forms.Button
        Me.Btograbar = New System.Windows.Forms.Button
        Me.Txtcodigo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtnombre = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtcla = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtcla1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtUsve = New System.Windows.Forms.TextBox
        Me.Txtpsve = New System.Windows.Forms.TextBox
        Me.Nnivel = New System.Windows.Forms.NumericUpDown
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nnivel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datadatos
        '
        Me.Datadatos.AllowUserToAddRows = False
        Me.Datadatos.AllowUserToDeleteRows = False
        Me.Datadatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codigo, Me.descrip, Me.comision, Me.nivel, Me.clave, Me.bodega, Me.usesve, Me.passsve})
        Me.Datadatos.Location = New System.Drawing.Point(62, 182)
        Me.Datadatos.Name = "Datadatos"
        Me.Datadatos.ReadOnly = True
        Me.Datadatos.Size = New System.Drawing.Size(436, 175)
        Me.Datadatos.TabIndex = 36
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        Me.codigo.Width = 80
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "Nombre"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Width = 250
        '
        'comision
        '
        Me.comision.DataPropertyName = "comision"
        Me.comision.HeaderText = "comision"
        Me.comision.Name = "comision"
        Me.comision.ReadOnly = True
        Me.comision.Visible = False
        '
        'nivel
        '
        Me.nivel.DataPropertyName = "nivel"
        Me.nivel.HeaderText = "nivel"
        Me.nivel.Name = "nivel"
        Me.nivel.ReadOnly = True
        Me.nivel.Visible = False
        '
        'clave
        '
        Me.clave.DataPropertyName = "clave"
        Me.clave.HeaderText = "Password"
        Me.clave.Name = "clave"
        Me.clave.ReadOnly = True
        Me.clave.Visible = False
        '
        'bodega
        '
        Me.bodega.DataPropertyName = "bodega"
        Me.bodega.HeaderText = "bodega"
        Me.bodega.Name = "bodega"
        Me.bodega.ReadOnly = True
        Me.bodega.Visible = False
        '
        'usesve
        '
        Me.usesve.DataPropertyName = "usuario"
        Me.usesve.HeaderText = "Usuario SVE"
        Me.usesve.Name = "usesve"
        Me.usesve.ReadOnly = True
        '
        'passsve
        '
        Me.passsve.DataPropertyName = "pass"
        Me.passsve.HeaderText = "PassSVE"
        Me.passsve.Name = "passsve"
        Me.passsve.ReadOnly = True
        Me.passsve.Visible = False
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.SALIDA1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(412, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 72)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Btograbar
        '
        Me.Btograbar.Image = My.Resources.Resources.Floppy
        Me.Btograbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btograbar.Location = New System.Drawing.Point(62, 363)
        Me.Btograbar.Name = "Btograbar"
        Me.Btograbar.Size = New System.Drawing.Size(86, 72)
        Me.Btograbar.TabIndex = 37
        Me.Btograbar.Text = "Grabar"
        Me.Btograbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btograbar.UseVisualStyleBackColor = True
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Enabled = False
        Me.Txtcodigo.Location = New System.Drawing.Point(62, 27)
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(103, 20)
        Me.Txtcodigo.TabIndex = 39
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Id. Usuario"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Usuario"
        '
        'txtnombre
        '
        Me.txtnombre.Location = New System.Drawing.Point(216, 25)
        Me.txtnombre.Name = "txtnombre"
        Me.txtnombre.Size = New System.Drawing.Size(195, 20)
        Me.txtnombre.TabIndex = 42
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Clave"
        '
        'Txtcla
        '
        Me.Txtcla.Location = New System.Drawing.Point(62, 78)
        Me.Txtcla.MaxLength = 10
        Me.Txtcla.Name = "Txtcla"
        Me.Txtcla.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txtcla.Size = New System.Drawing.Size(109, 20)
        Me.Txtcla.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(216, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Confrme Clave"
        '
        'txtcla1
        '
        Me.txtcla1.Location = New System.Drawing.Point(219, 78)
        Me.txtcla1.MaxLength = 10
        Me.txtcla1.Name = "txtcla1"
        Me.txtcla1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtcla1.Size = New System.Drawing.Size(109, 20)
        Me.txtcla1.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(360, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Nivel Acceso"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(59, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Usuario SVE"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(216, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Password SVE"
        '
        'TxtUsve
        '
        Me.TxtUsve.Location = New System.Drawing.Point(62, 143)
        Me.TxtUsve.MaxLength = 20
        Me.TxtUsve.Name = "TxtUsve"
        Me.TxtUsve.Size = New System.Drawing.Size(109, 20)
        Me.TxtUsve.TabIndex = 51
        '
        'Txtpsve
        '
        Me.Txtpsve.Location = New System.Drawing.Point(216, 143)
        Me.Txtpsve.MaxLength = 20
        Me.Txtpsve.Name = "Txtpsve"
        Me.Txtpsve.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txtpsve.Size = New System.Drawing.Size(109, 20)
        Me.Txtpsve.TabIndex = 52
        '
        'Nnivel
        '
        Me.Nnivel.Location = New System.Drawing.Point(363, 79)
        Me.Nnivel.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.Nnivel.Name = "Nnivel"
        Me.Nnivel.Size = New System.Drawing.Size(120, 20)
        Me.Nnivel.TabIndex = 53
        Me.Nnivel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 461)
        Me.Controls.Add(Me.Nnivel)
        Me.Controls.Add(Me.Txtpsve)
        Me.Controls.Add(Me.TxtUsve)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtcla1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Txtcla)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtnombre)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Btograbar)
        Me.Controls.Add(Me.Datadatos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUsuarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuarios del Sistema"
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nnivel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Datadatos As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btograbar As System.Windows.Forms.Button
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtnombre As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtcla As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtcla1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comision As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nivel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bodega As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents usesve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents passsve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtUsve As System.Windows.Forms.TextBox
    Friend WithEvents Txtpsve As System.Windows.Forms.TextBox
    Friend WithEvents Nnivel As System.Windows.Forms.NumericUpDown
End Class
End Namespace
