Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Dataprueba = New System.Windows.Forms.DataGridView()
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.estado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numeroat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numeropr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numerovis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaenv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrolegal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.salida = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEnvio = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.barra = New System.Windows.Forms.ProgressBar()
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dataprueba
        '
        Me.Dataprueba.AllowUserToAddRows = False
        Me.Dataprueba.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dataprueba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataprueba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.estado, Me.numeroat, Me.numeropr, Me.numerovis, Me.fechavis, Me.tipodoc, Me.doc, Me.fechaenv, Me.nrolegal, Me.nombre, Me.salida})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataprueba.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dataprueba.Location = New System.Drawing.Point(101, 81)
        Me.Dataprueba.Margin = New System.Windows.Forms.Padding(4)
        Me.Dataprueba.Name = "Dataprueba"
        Me.Dataprueba.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Dataprueba.Size = New System.Drawing.Size(1231, 397)
        Me.Dataprueba.TabIndex = 43
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N°Interno /Factura"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
        Me.numint.Width = 80
        '
        'estado
        '
        Me.estado.DataPropertyName = "estado"
        Me.estado.HeaderText = "Estado"
        Me.estado.Name = "estado"
        Me.estado.ReadOnly = True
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
        'numerovis
        '
        Me.numerovis.DataPropertyName = "numerovis"
        Me.numerovis.HeaderText = "N° Visación"
        Me.numerovis.Name = "numerovis"
        Me.numerovis.ReadOnly = True
        Me.numerovis.Width = 80
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        DataGridViewCellStyle4.Format = "g"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.fechavis.DefaultCellStyle = DataGridViewCellStyle4
        Me.fechavis.HeaderText = "Fecha Visación"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "tipodoc"
        Me.tipodoc.HeaderText = "Tipo Doc."
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Width = 40
        '
        'doc
        '
        Me.doc.DataPropertyName = "doc"
        Me.doc.HeaderText = "Documento"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Width = 80
        '
        'fechaenv
        '
        Me.fechaenv.DataPropertyName = "fechaenv"
        Me.fechaenv.HeaderText = "fechaenvio"
        Me.fechaenv.Name = "fechaenv"
        Me.fechaenv.ReadOnly = True
        Me.fechaenv.Visible = False
        '
        'nrolegal
        '
        Me.nrolegal.DataPropertyName = "numlegal"
        Me.nrolegal.HeaderText = "N°Legalización"
        Me.nrolegal.Name = "nrolegal"
        Me.nrolegal.ReadOnly = True
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Nombre Tipo Documento"
        Me.nombre.Name = "nombre"
        Me.nombre.ReadOnly = True
        Me.nombre.Width = 200
        '
        'salida
        '
        Me.salida.DataPropertyName = "salida"
        Me.salida.HeaderText = "Salida Bodega"
        Me.salida.Name = "salida"
        Me.salida.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(329, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 17)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Hasta"
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(333, 32)
        Me.DateHasta.Margin = New System.Windows.Forms.Padding(4)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(175, 22)
        Me.DateHasta.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(107, 9)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 17)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Fecha  Envio desde"
        '
        'DateEnvio
        '
        Me.DateEnvio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEnvio.Location = New System.Drawing.Point(113, 31)
        Me.DateEnvio.Margin = New System.Windows.Forms.Padding(4)
        Me.DateEnvio.Name = "DateEnvio"
        Me.DateEnvio.Size = New System.Drawing.Size(175, 22)
        Me.DateEnvio.TabIndex = 47
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1130, 504)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(202, 83)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Actualizar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(542, 22)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 45)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "Buscar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'barra
        '
        Me.barra.Location = New System.Drawing.Point(101, 515)
        Me.barra.Margin = New System.Windows.Forms.Padding(4)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(1022, 33)
        Me.barra.TabIndex = 53
        Me.barra.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1439, 599)
        Me.Controls.Add(Me.barra)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateEnvio)
        Me.Controls.Add(Me.Dataprueba)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Actualiza Números de Legalización Documentos de Ingreso"
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dataprueba As System.Windows.Forms.DataGridView
    Friend WithEvents numint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeroat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numeropr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numerovis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechaenv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrolegal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salida As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateEnvio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
End Class
End Namespace
