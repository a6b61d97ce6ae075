Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaImpresion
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscaImpresion))
        Me.Dataprueba = New System.Windows.Forms.DataGridView
        Me.numint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.estado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numeroat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numeropr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.numerovis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechaenv = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dataprueba
        '
        Me.Dataprueba.AllowUserToAddRows = False
        Me.Dataprueba.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dataprueba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dataprueba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numint, Me.estado, Me.numeroat, Me.numeropr, Me.numerovis, Me.fechavis, Me.tipodoc, Me.doc, Me.fechaenv})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dataprueba.DefaultCellStyle = DataGridViewCellStyle5
        Me.Dataprueba.Location = New System.Drawing.Point(22, 12)
        Me.Dataprueba.Name = "Dataprueba"
        Me.Dataprueba.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dataprueba.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Dataprueba.Size = New System.Drawing.Size(456, 400)
        Me.Dataprueba.TabIndex = 44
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
        Me.numeropr.Visible = False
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
        Me.fechavis.Visible = False
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "tipodoc"
        Me.tipodoc.HeaderText = "Tipo Doc."
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Visible = False
        '
        'doc
        '
        Me.doc.DataPropertyName = "doc"
        Me.doc.HeaderText = "Documento"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Visible = False
        '
        'fechaenv
        '
        Me.fechaenv.DataPropertyName = "fechaenv"
        Me.fechaenv.HeaderText = "fechaenvio"
        Me.fechaenv.Name = "fechaenv"
        Me.fechaenv.ReadOnly = True
        Me.fechaenv.Visible = False
        '
        'frmBuscaImpresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 424)
        Me.Controls.Add(Me.Dataprueba)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuscaImpresion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Busca Documentos a Impresión"
        CType(Me.Dataprueba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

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
End Class
End Namespace
