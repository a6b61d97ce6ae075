Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListadoMensual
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListadoMensual))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Dgmensual = New System.Windows.Forms.DataGridView()
        Me.cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txtanio = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.Dgmensual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Image = Global.My.Resources.Resources.VIEW03B
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(266, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 61)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Consultar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Dgmensual
        '
        Me.Dgmensual.AllowUserToAddRows = False
        Me.Dgmensual.AllowUserToDeleteRows = False
        Me.Dgmensual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgmensual.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod, Me.des, Me.m1, Me.m2, Me.m3, Me.m4, Me.m5, Me.m6, Me.m7, Me.m8, Me.m9, Me.m10, Me.m11, Me.m12})
        Me.Dgmensual.Location = New System.Drawing.Point(2, 93)
        Me.Dgmensual.Name = "Dgmensual"
        Me.Dgmensual.ReadOnly = True
        Me.Dgmensual.Size = New System.Drawing.Size(1189, 313)
        Me.Dgmensual.TabIndex = 1
        '
        'cod
        '
        Me.cod.DataPropertyName = "codigo"
        Me.cod.HeaderText = "Código"
        Me.cod.Name = "cod"
        Me.cod.ReadOnly = True
        '
        'des
        '
        Me.des.DataPropertyName = "descrip"
        Me.des.HeaderText = "Descripción"
        Me.des.Name = "des"
        Me.des.ReadOnly = True
        Me.des.Width = 200
        '
        'm1
        '
        Me.m1.DataPropertyName = "1"
        Me.m1.HeaderText = "Enero"
        Me.m1.Name = "m1"
        Me.m1.ReadOnly = True
        Me.m1.Width = 70
        '
        'm2
        '
        Me.m2.DataPropertyName = "2"
        Me.m2.HeaderText = "Febrero"
        Me.m2.Name = "m2"
        Me.m2.ReadOnly = True
        Me.m2.Width = 70
        '
        'm3
        '
        Me.m3.DataPropertyName = "3"
        Me.m3.HeaderText = "Marzo"
        Me.m3.Name = "m3"
        Me.m3.ReadOnly = True
        Me.m3.Width = 70
        '
        'm4
        '
        Me.m4.DataPropertyName = "4"
        Me.m4.HeaderText = "Abril"
        Me.m4.Name = "m4"
        Me.m4.ReadOnly = True
        Me.m4.Width = 70
        '
        'm5
        '
        Me.m5.DataPropertyName = "5"
        Me.m5.HeaderText = "Mayo"
        Me.m5.Name = "m5"
        Me.m5.ReadOnly = True
        Me.m5.Width = 70
        '
        'm6
        '
        Me.m6.DataPropertyName = "6"
        Me.m6.HeaderText = "Junio"
        Me.m6.Name = "m6"
        Me.m6.ReadOnly = True
        Me.m6.Width = 70
        '
        'm7
        '
        Me.m7.DataPropertyName = "7"
        Me.m7.HeaderText = "Julio"
        Me.m7.Name = "m7"
        Me.m7.ReadOnly = True
        Me.m7.Width = 70
        '
        'm8
        '
        Me.m8.DataPropertyName = "8"
        Me.m8.HeaderText = "Agosto"
        Me.m8.Name = "m8"
        Me.m8.ReadOnly = True
        Me.m8.Width = 70
        '
        'm9
        '
        Me.m9.DataPropertyName = "9"
        Me.m9.HeaderText = "Septiembre"
        Me.m9.Name = "m9"
        Me.m9.ReadOnly = True
        Me.m9.Width = 70
        '
        'm10
        '
        Me.m10.DataPropertyName = "10"
        Me.m10.HeaderText = "Octubre"
        Me.m10.Name = "m10"
        Me.m10.ReadOnly = True
        Me.m10.Width = 70
        '
        'm11
        '
        Me.m11.DataPropertyName = "11"
        Me.m11.HeaderText = "Noviembre"
        Me.m11.Name = "m11"
        Me.m11.ReadOnly = True
        Me.m11.Width = 70
        '
        'm12
        '
        Me.m12.DataPropertyName = "12"
        Me.m12.HeaderText = "Diciembre"
        Me.m12.Name = "m12"
        Me.m12.ReadOnly = True
        Me.m12.Width = 70
        '
        'Txtanio
        '
        Me.Txtanio.Location = New System.Drawing.Point(111, 35)
        Me.Txtanio.Name = "Txtanio"
        Me.Txtanio.Size = New System.Drawing.Size(100, 20)
        Me.Txtanio.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Año"
        '
        'Button2
        '
        Me.Button2.Image = Global.My.Resources.Resources.PRINTR011
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(412, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 61)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Imprimir"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = Global.My.Resources.Resources.SALIDA
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(556, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 61)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Cerrar"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmListadoMensual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1249, 440)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtanio)
        Me.Controls.Add(Me.Dgmensual)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListadoMensual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Movimiento Mensual por Códigos"
        CType(Me.Dgmensual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Dgmensual As System.Windows.Forms.DataGridView
    Friend WithEvents Txtanio As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
End Namespace
