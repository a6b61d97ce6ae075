Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMantenedor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMantenedor))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Txtcodigo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txtdescripcion = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Datadatos = New System.Windows.Forms.DataGridView
        Me.Código = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Descripción = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Beliminar = New System.Windows.Forms.Button
        Me.ms = New System.Windows.Forms.Label
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Código"
        '
        'Button1
        '
        Me.Button1.Image = Global.My.Resources.Resources.Floppy
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(38, 356)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 72)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Grabar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Location = New System.Drawing.Point(81, 42)
        Me.Txtcodigo.MaxLength = 3
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.Size = New System.Drawing.Size(86, 20)
        Me.Txtcodigo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(182, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Descripción"
        '
        'Txtdescripcion
        '
        Me.Txtdescripcion.Location = New System.Drawing.Point(251, 42)
        Me.Txtdescripcion.Name = "Txtdescripcion"
        Me.Txtdescripcion.Size = New System.Drawing.Size(213, 20)
        Me.Txtdescripcion.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Image = Global.My.Resources.Resources.SALIDA1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(378, 356)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 72)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Salir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Datadatos
        '
        Me.Datadatos.AllowUserToAddRows = False
        Me.Datadatos.AllowUserToDeleteRows = False
        Me.Datadatos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadatos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Código, Me.Descripción})
        Me.Datadatos.Location = New System.Drawing.Point(38, 85)
        Me.Datadatos.Name = "Datadatos"
        Me.Datadatos.ReadOnly = True
        Me.Datadatos.Size = New System.Drawing.Size(426, 265)
        Me.Datadatos.TabIndex = 2
        '
        'Código
        '
        Me.Código.DataPropertyName = "codigo"
        Me.Código.HeaderText = "codigo"
        Me.Código.Name = "Código"
        Me.Código.ReadOnly = True
        Me.Código.ToolTipText = "Doble Click Modifica"
        '
        'Descripción
        '
        Me.Descripción.DataPropertyName = "descrip"
        Me.Descripción.HeaderText = "descrip"
        Me.Descripción.Name = "Descripción"
        Me.Descripción.ReadOnly = True
        Me.Descripción.ToolTipText = "Doble Click Modifica"
        Me.Descripción.Width = 200
        '
        'Beliminar
        '
        Me.Beliminar.Image = Global.My.Resources.Resources.Error3
        Me.Beliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Beliminar.Location = New System.Drawing.Point(159, 356)
        Me.Beliminar.Name = "Beliminar"
        Me.Beliminar.Size = New System.Drawing.Size(86, 72)
        Me.Beliminar.TabIndex = 5
        Me.Beliminar.Text = "Eliminar"
        Me.Beliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Beliminar.UseVisualStyleBackColor = True
        '
        'ms
        '
        Me.ms.AutoSize = True
        Me.ms.Location = New System.Drawing.Point(36, 9)
        Me.ms.Name = "ms"
        Me.ms.Size = New System.Drawing.Size(0, 13)
        Me.ms.TabIndex = 6
        '
        'frmMantenedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 428)
        Me.Controls.Add(Me.ms)
        Me.Controls.Add(Me.Beliminar)
        Me.Controls.Add(Me.Datadatos)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Txtdescripcion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMantenedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingreso de Parametros"
        CType(Me.Datadatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txtdescripcion As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Datadatos As System.Windows.Forms.DataGridView
    Friend WithEvents Código As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descripción As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Beliminar As System.Windows.Forms.Button
    Friend WithEvents ms As System.Windows.Forms.Label
End Class
End Namespace
