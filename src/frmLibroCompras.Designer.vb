Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLibroCompras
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLibroCompras))
        Me.DateHasta = New System.Windows.Forms.DateTimePicker
        Me.DateDesde = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtoBuscar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtoImprime = New System.Windows.Forms.Button
        Me.Datadetalle = New System.Windows.Forms.DataGridView
        Me.doc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nompro = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nrovis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CifTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.compra_tot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dolar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ing_total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ciftopesos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.compra_pesos = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipdoc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.doc1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.moneda = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(178, 33)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(98, 20)
        Me.DateHasta.TabIndex = 6
        '
        'DateDesde
        '
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDesde.Location = New System.Drawing.Point(25, 33)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(98, 20)
        Me.DateDesde.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtoBuscar)
        Me.GroupBox1.Controls.Add(Me.DateDesde)
        Me.GroupBox1.Controls.Add(Me.DateHasta)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 76)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione Rango de Fechas"
        '
        'BtoBuscar
        '
        Me.BtoBuscar.Location = New System.Drawing.Point(304, 30)
        Me.BtoBuscar.Name = "BtoBuscar"
        Me.BtoBuscar.Size = New System.Drawing.Size(75, 23)
        Me.BtoBuscar.TabIndex = 7
        Me.BtoBuscar.Text = "Buscar"
        Me.BtoBuscar.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.SALIDA
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(521, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 56)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Salir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtoImprime
        '
        Me.BtoImprime.Enabled = False
        Me.BtoImprime.Image = My.Resources.Resources.PRINTR01
        Me.BtoImprime.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoImprime.Location = New System.Drawing.Point(39, 370)
        Me.BtoImprime.Name = "BtoImprime"
        Me.BtoImprime.Size = New System.Drawing.Size(98, 55)
        Me.BtoImprime.TabIndex = 7
        Me.BtoImprime.Text = "Ver/Imprimir"
        Me.BtoImprime.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoImprime.UseVisualStyleBackColor = True
        '
        'Datadetalle
        '
        Me.Datadetalle.AllowUserToAddRows = False
        Me.Datadetalle.AllowUserToDeleteRows = False
        Me.Datadetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.doc, Me.fechavis, Me.nompro, Me.nrovis, Me.CifTotal, Me.compra_tot, Me.Dolar, Me.ing_total, Me.ciftopesos, Me.compra_pesos, Me.tipdoc, Me.doc1, Me.moneda})
        Me.Datadetalle.Location = New System.Drawing.Point(19, 19)
        Me.Datadetalle.Name = "Datadetalle"
        Me.Datadetalle.ReadOnly = True
        Me.Datadetalle.Size = New System.Drawing.Size(561, 207)
        Me.Datadetalle.TabIndex = 10
        '
        'doc
        '
        Me.doc.DataPropertyName = "descrip"
        Me.doc.HeaderText = "Tipo Ducumento"
        Me.doc.Name = "doc"
        Me.doc.ReadOnly = True
        Me.doc.Width = 200
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        DataGridViewCellStyle1.Format = "g"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.fechavis.DefaultCellStyle = DataGridViewCellStyle1
        Me.fechavis.HeaderText = "Fecha Visación"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        Me.fechavis.Width = 80
        '
        'nompro
        '
        Me.nompro.DataPropertyName = "nompro"
        Me.nompro.HeaderText = "nompro"
        Me.nompro.Name = "nompro"
        Me.nompro.ReadOnly = True
        Me.nompro.Visible = False
        '
        'nrovis
        '
        Me.nrovis.DataPropertyName = "nrovis"
        Me.nrovis.HeaderText = "N°Visación"
        Me.nrovis.Name = "nrovis"
        Me.nrovis.ReadOnly = True
        Me.nrovis.Width = 80
        '
        'CifTotal
        '
        Me.CifTotal.DataPropertyName = "ciftotal"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CifTotal.DefaultCellStyle = DataGridViewCellStyle2
        Me.CifTotal.HeaderText = "Cif Total"
        Me.CifTotal.Name = "CifTotal"
        Me.CifTotal.ReadOnly = True
        Me.CifTotal.Width = 80
        '
        'compra_tot
        '
        Me.compra_tot.DataPropertyName = "compra_tot"
        Me.compra_tot.HeaderText = "Compra_tot"
        Me.compra_tot.Name = "compra_tot"
        Me.compra_tot.ReadOnly = True
        Me.compra_tot.Visible = False
        '
        'Dolar
        '
        Me.Dolar.DataPropertyName = "dolar"
        Me.Dolar.HeaderText = "Dolar"
        Me.Dolar.Name = "Dolar"
        Me.Dolar.ReadOnly = True
        Me.Dolar.Visible = False
        '
        'ing_total
        '
        Me.ing_total.DataPropertyName = "ing_total"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.ing_total.DefaultCellStyle = DataGridViewCellStyle3
        Me.ing_total.HeaderText = "Ing_Total"
        Me.ing_total.Name = "ing_total"
        Me.ing_total.ReadOnly = True
        '
        'ciftopesos
        '
        Me.ciftopesos.DataPropertyName = "ciftopesos"
        Me.ciftopesos.HeaderText = "ciftopesos"
        Me.ciftopesos.Name = "ciftopesos"
        Me.ciftopesos.ReadOnly = True
        Me.ciftopesos.Visible = False
        '
        'compra_pesos
        '
        Me.compra_pesos.DataPropertyName = "compra_pesos"
        Me.compra_pesos.HeaderText = "compra_pesos"
        Me.compra_pesos.Name = "compra_pesos"
        Me.compra_pesos.ReadOnly = True
        Me.compra_pesos.Visible = False
        '
        'tipdoc
        '
        Me.tipdoc.DataPropertyName = "tipdoc"
        Me.tipdoc.HeaderText = "tipdoc"
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.ReadOnly = True
        Me.tipdoc.Visible = False
        '
        'doc1
        '
        Me.doc1.DataPropertyName = "doc"
        Me.doc1.HeaderText = "doc"
        Me.doc1.Name = "doc1"
        Me.doc1.ReadOnly = True
        Me.doc1.Visible = False
        '
        'moneda
        '
        Me.moneda.DataPropertyName = "moneda"
        Me.moneda.HeaderText = "moneda"
        Me.moneda.Name = "moneda"
        Me.moneda.ReadOnly = True
        Me.moneda.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Datadetalle)
        Me.GroupBox2.Location = New System.Drawing.Point(39, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(602, 245)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Documentos de Ingreso    Doble Click  Seleccina Documento"
        '
        'frmLibroCompras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 437)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtoImprime)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLibroCompras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Libro Compras"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Datadetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtoImprime As System.Windows.Forms.Button
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtoBuscar As System.Windows.Forms.Button
    Friend WithEvents Datadetalle As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nompro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrovis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CifTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents compra_tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dolar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ing_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ciftopesos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents compra_pesos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipdoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents moneda As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
