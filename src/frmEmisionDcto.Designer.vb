Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmisionDcto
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
        Dim System_Windows_Forms_DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim System_Windows_Forms_DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim System_Windows_Forms_DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmisionDcto))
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
        Me.cbodocumentos = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Rcheck3 = New System.Windows.Forms.RadioButton()
        Me.Rcheck2 = New System.Windows.Forms.RadioButton()
        Me.Rcheck1 = New System.Windows.Forms.RadioButton()
        Me.BtoEmision = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dataprueba
        '
        Me.Dataprueba.AllowUserToAddRows = False
        Me.Dataprueba.AllowUserToDeleteRows = False
        System_Windows_Forms_DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        System_Windows_Forms_DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        System_Windows_Forms_DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        System_Windows_Forms_DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        System_Windows_Forms_DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        System_Windows_Forms_DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        System_Windows_Forms_DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.ColumnHeadersDefaultCellStyle = System_Windows_Forms_DataGridViewCellStyle16
        Me.Dataprueba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataprueba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.estado, Me.numeroat, Me.numeropr, Me.numerovis, Me.fechavis, Me.tipodoc, Me.doc, Me.fechaenv})
        System_Windows_Forms_DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        System_Windows_Forms_DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        System_Windows_Forms_DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        System_Windows_Forms_DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        System_Windows_Forms_DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        System_Windows_Forms_DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        System_Windows_Forms_DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataprueba.DefaultCellStyle = System_Windows_Forms_DataGridViewCellStyle17
        Me.Dataprueba.Location = New System.Drawing.Point(10, 125)
        Me.Dataprueba.Name = "Dataprueba"
        Me.Dataprueba.ReadOnly = True
        System_Windows_Forms_DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        System_Windows_Forms_DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        System_Windows_Forms_DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        System_Windows_Forms_DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        System_Windows_Forms_DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        System_Windows_Forms_DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        System_Windows_Forms_DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.RowHeadersDefaultCellStyle = System_Windows_Forms_DataGridViewCellStyle18
        Me.Dataprueba.Size = New System.Drawing.Size(855, 300)
        Me.Dataprueba.TabIndex = 43
        '
        'numint
        '
        Me.numint.DataPropertyName = "numint"
        Me.numint.HeaderText = "N° Factura"
        Me.numint.Name = "numint"
        Me.numint.ReadOnly = True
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
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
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
        '
        'doc
        '
        Me.doc.DataPropertyName = "doc"
        Me.doc.HeaderText = "Documento"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        '
        'fechaenv
        '
        Me.fechaenv.DataPropertyName = "fechaenv"
        Me.fechaenv.HeaderText = "fechaenvio"
        Me.fechaenv.Name = "fechaenv"
        Me.fechaenv.ReadOnly = True
        Me.fechaenv.Visible = False
        '
        'cbodocumentos
        '
        Me.cbodocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodocumentos.FormattingEnabled = True
        Me.cbodocumentos.Location = New System.Drawing.Point(314, 15)
        Me.cbodocumentos.Name = "cbodocumentos"
        Me.cbodocumentos.Size = New System.Drawing.Size(292, 21)
        Me.cbodocumentos.TabIndex = 44
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(143, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Seleccione Tipo Documento"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Rcheck3)
        Me.GroupBox1.Controls.Add(Me.Rcheck2)
        Me.GroupBox1.Controls.Add(Me.Rcheck1)
        Me.GroupBox1.Location = New System.Drawing.Point(213, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 47)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo de Impresión"
        '
        'Rcheck3
        '
        Me.Rcheck3.AutoSize = True
        Me.Rcheck3.Location = New System.Drawing.Point(277, 19)
        Me.Rcheck3.Name = "Rcheck3"
        Me.Rcheck3.Size = New System.Drawing.Size(78, 17)
        Me.Rcheck3.TabIndex = 2
        Me.Rcheck3.TabStop = True
        Me.Rcheck3.Text = "Electrónico"
        Me.Rcheck3.UseVisualStyleBackColor = True
        '
        'Rcheck2
        '
        Me.Rcheck2.AutoSize = True
        Me.Rcheck2.Location = New System.Drawing.Point(142, 19)
        Me.Rcheck2.Name = "Rcheck2"
        Me.Rcheck2.Size = New System.Drawing.Size(81, 17)
        Me.Rcheck2.TabIndex = 1
        Me.Rcheck2.TabStop = True
        Me.Rcheck2.Text = "Pre-Impreso"
        Me.Rcheck2.UseVisualStyleBackColor = True
        '
        'Rcheck1
        '
        Me.Rcheck1.AutoSize = True
        Me.Rcheck1.Location = New System.Drawing.Point(21, 19)
        Me.Rcheck1.Name = "Rcheck1"
        Me.Rcheck1.Size = New System.Drawing.Size(65, 17)
        Me.Rcheck1.TabIndex = 0
        Me.Rcheck1.TabStop = True
        Me.Rcheck1.Text = "Borrador"
        Me.Rcheck1.UseVisualStyleBackColor = True
        '
        'BtoEmision
        '
        Me.BtoEmision.Image = My.Resources.Resources.PRINTR01
        Me.BtoEmision.Location = New System.Drawing.Point(38, 445)
        Me.BtoEmision.Name = "BtoEmision"
        Me.BtoEmision.Size = New System.Drawing.Size(122, 74)
        Me.BtoEmision.TabIndex = 0
        Me.BtoEmision.Text = "Imprimir Dcto,"
        Me.BtoEmision.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoEmision.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.SALIDA
        Me.Button1.Location = New System.Drawing.Point(733, 445)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 74)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "Salir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmEmisionDcto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 557)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbodocumentos)
        Me.Controls.Add(Me.Dataprueba)
        Me.Controls.Add(Me.BtoEmision)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEmisionDcto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emision Documentos"
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtoEmision As System.Windows.Forms.Button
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
    Friend WithEvents cbodocumentos As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rcheck3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rcheck2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rcheck1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
