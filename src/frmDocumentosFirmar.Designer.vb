Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentosFirmar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentosFirmar))
        Me.tabresul = New System.Windows.Forms.TabControl()
        Me.Tabresultados = New System.Windows.Forms.TabPage()
        Me.Lmensaje = New System.Windows.Forms.Label()
        Me.Datafirma = New System.Windows.Forms.DataGridView()
        Me.Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.est = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipdoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Lmsg = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEnvio = New System.Windows.Forms.DateTimePicker()
        Me.bwPrecarga = New System.ComponentModel.BackgroundWorker()
        Me.BtonRechazar = New System.Windows.Forms.Button()
        Me.btoimprimir = New System.Windows.Forms.Button()
        Me.BtoFirmar = New System.Windows.Forms.Button()
        Me.Btoselecion = New System.Windows.Forms.Button()
        Me.btosalir = New System.Windows.Forms.Button()
        Me.Btorechazos = New System.Windows.Forms.Button()
        Me.tabresul.SuspendLayout()
        Me.Tabresultados.SuspendLayout()
        CType(Me.Datafirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabresul
        '
        Me.tabresul.Controls.Add(Me.Tabresultados)
        Me.tabresul.Location = New System.Drawing.Point(36, 64)
        Me.tabresul.Name = "tabresul"
        Me.tabresul.SelectedIndex = 0
        Me.tabresul.Size = New System.Drawing.Size(936, 546)
        Me.tabresul.TabIndex = 2
        '
        'Tabresultados
        '
        Me.Tabresultados.Controls.Add(Me.BtonRechazar)
        Me.Tabresultados.Controls.Add(Me.Lmensaje)
        Me.Tabresultados.Controls.Add(Me.Datafirma)
        Me.Tabresultados.Controls.Add(Me.btoimprimir)
        Me.Tabresultados.Controls.Add(Me.BtoFirmar)
        Me.Tabresultados.Controls.Add(Me.Lmsg)
        Me.Tabresultados.Controls.Add(Me.Btoselecion)
        Me.Tabresultados.Controls.Add(Me.btosalir)
        Me.Tabresultados.Controls.Add(Me.Btorechazos)
        Me.Tabresultados.Location = New System.Drawing.Point(4, 22)
        Me.Tabresultados.Name = "Tabresultados"
        Me.Tabresultados.Padding = New System.Windows.Forms.Padding(3)
        Me.Tabresultados.Size = New System.Drawing.Size(928, 520)
        Me.Tabresultados.TabIndex = 0
        Me.Tabresultados.Text = "Documentos Pendientes de Firma"
        Me.Tabresultados.UseVisualStyleBackColor = True
        '
        'Lmensaje
        '
        Me.Lmensaje.AutoSize = True
        Me.Lmensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lmensaje.ForeColor = System.Drawing.Color.Red
        Me.Lmensaje.Location = New System.Drawing.Point(265, 418)
        Me.Lmensaje.Name = "Lmensaje"
        Me.Lmensaje.Size = New System.Drawing.Size(0, 24)
        Me.Lmensaje.TabIndex = 70
        '
        'Datafirma
        '
        Me.Datafirma.AllowUserToAddRows = False
        Me.Datafirma.AllowUserToDeleteRows = False
        Me.Datafirma.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datafirma.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Doc, Me.est, Me.nom, Me.tipdoc, Me.sel})
        Me.Datafirma.Location = New System.Drawing.Point(6, 6)
        Me.Datafirma.Name = "Datafirma"
        Me.Datafirma.Size = New System.Drawing.Size(892, 396)
        Me.Datafirma.TabIndex = 69
        '
        'Doc
        '
        Me.Doc.DataPropertyName = "numint"
        Me.Doc.HeaderText = "Documento"
        Me.Doc.Name = "Doc"
        Me.Doc.ReadOnly = True
        '
        'est
        '
        Me.est.DataPropertyName = "estado"
        Me.est.HeaderText = "Estado"
        Me.est.Name = "est"
        Me.est.ReadOnly = True
        '
        'nom
        '
        Me.nom.DataPropertyName = "nombre"
        Me.nom.HeaderText = "Nombre Doc."
        Me.nom.Name = "nom"
        Me.nom.ReadOnly = True
        '
        'tipdoc
        '
        Me.tipdoc.DataPropertyName = "tipodoc"
        Me.tipdoc.HeaderText = "Tipo Doc."
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.ReadOnly = True
        '
        'sel
        '
        Me.sel.HeaderText = "Seleccionar"
        Me.sel.Name = "sel"
        '
        'Lmsg
        '
        Me.Lmsg.AutoSize = True
        Me.Lmsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lmsg.ForeColor = System.Drawing.Color.Red
        Me.Lmsg.Location = New System.Drawing.Point(265, 418)
        Me.Lmsg.Name = "Lmsg"
        Me.Lmsg.Size = New System.Drawing.Size(0, 24)
        Me.Lmsg.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(324, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Hasta"
        '
        'DateHasta
        '
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(327, 25)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(132, 20)
        Me.DateHasta.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(113, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Fecha  Envio desde"
        '
        'DateEnvio
        '
        Me.DateEnvio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateEnvio.Location = New System.Drawing.Point(116, 25)
        Me.DateEnvio.Name = "DateEnvio"
        Me.DateEnvio.Size = New System.Drawing.Size(132, 20)
        Me.DateEnvio.TabIndex = 47
        '
        'bwPrecarga
        '
        Me.bwPrecarga.WorkerReportsProgress = True
        Me.bwPrecarga.WorkerSupportsCancellation = True
        '
        'BtonRechazar
        '
        Me.BtonRechazar.Enabled = False
        Me.BtonRechazar.Image = My.Resources.Resources.Delete
        Me.BtonRechazar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtonRechazar.Location = New System.Drawing.Point(523, 454)
        Me.BtonRechazar.Name = "BtonRechazar"
        Me.BtonRechazar.Size = New System.Drawing.Size(130, 60)
        Me.BtonRechazar.TabIndex = 72
        Me.BtonRechazar.Text = "Rechazar"
        Me.BtonRechazar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtonRechazar.UseVisualStyleBackColor = True
        '
        'btoimprimir
        '
        Me.btoimprimir.Image = My.Resources.Resources.PRINTR01
        Me.btoimprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btoimprimir.Location = New System.Drawing.Point(274, 454)
        Me.btoimprimir.Name = "btoimprimir"
        Me.btoimprimir.Size = New System.Drawing.Size(129, 60)
        Me.btoimprimir.TabIndex = 68
        Me.btoimprimir.Text = "ver/Imprimir"
        Me.btoimprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btoimprimir.UseVisualStyleBackColor = True
        '
        'BtoFirmar
        '
        Me.BtoFirmar.Enabled = False
        Me.BtoFirmar.Image = My.Resources.Resources.ifirma
        Me.BtoFirmar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoFirmar.Location = New System.Drawing.Point(659, 454)
        Me.BtoFirmar.Name = "BtoFirmar"
        Me.BtoFirmar.Size = New System.Drawing.Size(130, 60)
        Me.BtoFirmar.TabIndex = 53
        Me.BtoFirmar.Text = "Firmar y Enviar"
        Me.BtoFirmar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoFirmar.UseVisualStyleBackColor = True
        '
        'Btoselecion
        '
        Me.Btoselecion.Image = My.Resources.Resources.checkOk
        Me.Btoselecion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoselecion.Location = New System.Drawing.Point(19, 454)
        Me.Btoselecion.Name = "Btoselecion"
        Me.Btoselecion.Size = New System.Drawing.Size(125, 60)
        Me.Btoselecion.TabIndex = 41
        Me.Btoselecion.Text = "Seleccionar Todos Documentos"
        Me.Btoselecion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoselecion.UseVisualStyleBackColor = True
        '
        'btosalir
        '
        Me.btosalir.Image = My.Resources.Resources.SALIDA
        Me.btosalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btosalir.Location = New System.Drawing.Point(807, 454)
        Me.btosalir.Name = "btosalir"
        Me.btosalir.Size = New System.Drawing.Size(91, 60)
        Me.btosalir.TabIndex = 40
        Me.btosalir.Text = "Salir"
        Me.btosalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btosalir.UseVisualStyleBackColor = True
        '
        'Btorechazos
        '
        Me.Btorechazos.Image = My.Resources.Resources.Error3
        Me.Btorechazos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btorechazos.Location = New System.Drawing.Point(150, 454)
        Me.Btorechazos.Name = "Btorechazos"
        Me.Btorechazos.Size = New System.Drawing.Size(118, 61)
        Me.Btorechazos.TabIndex = 31
        Me.Btorechazos.Text = "Cancela Selección"
        Me.Btorechazos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btorechazos.UseVisualStyleBackColor = True
        '
        'frmDocumentosFirmar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 614)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateEnvio)
        Me.Controls.Add(Me.tabresul)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDocumentosFirmar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos Pendiente de Firma"
        Me.tabresul.ResumeLayout(False)
        Me.Tabresultados.ResumeLayout(False)
        Me.Tabresultados.PerformLayout()
        CType(Me.Datafirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabresul As System.Windows.Forms.TabControl
    Friend WithEvents Tabresultados As System.Windows.Forms.TabPage
    Friend WithEvents BtoFirmar As System.Windows.Forms.Button
    Friend WithEvents Lmsg As System.Windows.Forms.Label
    Friend WithEvents Btoselecion As System.Windows.Forms.Button
    Friend WithEvents btosalir As System.Windows.Forms.Button
    Friend WithEvents Btorechazos As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateEnvio As System.Windows.Forms.DateTimePicker
    Friend WithEvents btoimprimir As System.Windows.Forms.Button
    Friend WithEvents Datafirma As System.Windows.Forms.DataGridView
    Friend WithEvents Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents est As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipdoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Lmensaje As System.Windows.Forms.Label
    Friend WithEvents bwPrecarga As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtonRechazar As System.Windows.Forms.Button
End Class
End Namespace
