Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistroEntradas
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistroEntradas))
        Me.Txtcod = New System.Windows.Forms.TextBox
        Me.TxtNumAt = New System.Windows.Forms.TextBox
        Me.Txtmensaje = New System.Windows.Forms.TextBox
        Me.DecIDGlobal = New System.Windows.Forms.TextBox
        Me.Cborecintos = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Dataenvios = New System.Windows.Forms.DataGridView
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numeroat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numeropr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechaenv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Btoconsulta = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btoregistrar = New System.Windows.Forms.Button
        CType(Me.Dataenvios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txtcod
        '
        Me.Txtcod.Enabled = False
        Me.Txtcod.Location = New System.Drawing.Point(96, 50)
        Me.Txtcod.Name = "Txtcod"
        Me.Txtcod.Size = New System.Drawing.Size(100, 20)
        Me.Txtcod.TabIndex = 1
        '
        'TxtNumAt
        '
        Me.TxtNumAt.Enabled = False
        Me.TxtNumAt.Location = New System.Drawing.Point(288, 50)
        Me.TxtNumAt.Name = "TxtNumAt"
        Me.TxtNumAt.Size = New System.Drawing.Size(191, 20)
        Me.TxtNumAt.TabIndex = 2
        '
        'Txtmensaje
        '
        Me.Txtmensaje.Enabled = False
        Me.Txtmensaje.ForeColor = System.Drawing.Color.Red
        Me.Txtmensaje.Location = New System.Drawing.Point(96, 86)
        Me.Txtmensaje.Name = "Txtmensaje"
        Me.Txtmensaje.Size = New System.Drawing.Size(383, 20)
        Me.Txtmensaje.TabIndex = 3
        '
        'DecIDGlobal
        '
        Me.DecIDGlobal.Enabled = False
        Me.DecIDGlobal.Location = New System.Drawing.Point(96, 9)
        Me.DecIDGlobal.Name = "DecIDGlobal"
        Me.DecIDGlobal.Size = New System.Drawing.Size(100, 20)
        Me.DecIDGlobal.TabIndex = 7
        '
        'Cborecintos
        '
        Me.Cborecintos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Cborecintos.BackColor = System.Drawing.SystemColors.Window
        Me.Cborecintos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cborecintos.FormattingEnabled = True
        Me.Cborecintos.Location = New System.Drawing.Point(288, 9)
        Me.Cborecintos.Name = "Cborecintos"
        Me.Cborecintos.Size = New System.Drawing.Size(132, 21)
        Me.Cborecintos.TabIndex = 40
        Me.Cborecintos.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "N° Interno"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Cod. Aduanero"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "N° Atención"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Mensaje"
        '
        'Dataenvios
        '
        Me.Dataenvios.AllowUserToAddRows = False
        Me.Dataenvios.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataenvios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dataenvios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataenvios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.numeroat, Me.numeropr, Me.fechaenv, Me.doc})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataenvios.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dataenvios.Location = New System.Drawing.Point(12, 127)
        Me.Dataenvios.Name = "Dataenvios"
        Me.Dataenvios.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataenvios.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dataenvios.Size = New System.Drawing.Size(523, 198)
        Me.Dataenvios.TabIndex = 45
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N° Factura"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        '
        'numeroat
        '
        Me.numeroat.DataPropertyName = "numeroat"
        Me.numeroat.HeaderText = "N° Atención"
        Me.numeroat.Name = "numeroat"
        Me.numeroat.ReadOnly = True
        '
        'numeropr
        '
        Me.numeropr.DataPropertyName = "numeropr"
        Me.numeropr.HeaderText = "N° Provisorio"
        Me.numeropr.Name = "numeropr"
        Me.numeropr.ReadOnly = True
        '
        'fechaenv
        '
        Me.fechaenv.DataPropertyName = "fechaenv"
        Me.fechaenv.HeaderText = "Fecha Envio"
        Me.fechaenv.Name = "fechaenv"
        Me.fechaenv.ReadOnly = True
        '
        'doc
        '
        Me.doc.DataPropertyName = "doc"
        Me.doc.HeaderText = "doc"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Visible = False
        '
        'Btoconsulta
        '
        Me.Btoconsulta.Image = Global.My.Resources.Resources.VIEW03B
        Me.Btoconsulta.Location = New System.Drawing.Point(202, 8)
        Me.Btoconsulta.Name = "Btoconsulta"
        Me.Btoconsulta.Size = New System.Drawing.Size(34, 23)
        Me.Btoconsulta.TabIndex = 39
        Me.Btoconsulta.UseVisualStyleBackColor = True
        Me.Btoconsulta.Visible = False
        '
        'Button1
        '
        Me.Button1.Image = Global.My.Resources.Resources.SALIDA
        Me.Button1.Location = New System.Drawing.Point(404, 345)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 67)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Salir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btoregistrar
        '
        Me.Btoregistrar.Image = Global.My.Resources.Resources.checkOk
        Me.Btoregistrar.Location = New System.Drawing.Point(46, 345)
        Me.Btoregistrar.Name = "Btoregistrar"
        Me.Btoregistrar.Size = New System.Drawing.Size(96, 67)
        Me.Btoregistrar.TabIndex = 0
        Me.Btoregistrar.Text = "Registrar"
        Me.Btoregistrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoregistrar.UseVisualStyleBackColor = True
        '
        'frmRegistroEntradas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 424)
        Me.Controls.Add(Me.Dataenvios)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cborecintos)
        Me.Controls.Add(Me.Btoconsulta)
        Me.Controls.Add(Me.DecIDGlobal)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Txtmensaje)
        Me.Controls.Add(Me.TxtNumAt)
        Me.Controls.Add(Me.Txtcod)
        Me.Controls.Add(Me.Btoregistrar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRegistroEntradas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informa  Entrada a Bodega  a Garsaro"
        CType(Me.Dataenvios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btoregistrar As System.Windows.Forms.Button
    Friend WithEvents Txtcod As System.Windows.Forms.TextBox
    Friend WithEvents TxtNumAt As System.Windows.Forms.TextBox
    Friend WithEvents Txtmensaje As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DecIDGlobal As System.Windows.Forms.TextBox
    Friend WithEvents Btoconsulta As System.Windows.Forms.Button
    Friend WithEvents Cborecintos As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dataenvios As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeroat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeropr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechaenv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doc As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
