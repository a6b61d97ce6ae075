Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZetadescriptores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZetadescriptores))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Btoquitar = New System.Windows.Forms.Button
        Me.BtoDescriptor = New System.Windows.Forms.Button
        Me.BtoEliminar = New System.Windows.Forms.Button
        Me.Datadescriptor = New System.Windows.Forms.DataGridView
        Me.nombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descriptor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.arancel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vista = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lista = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.descrip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Btogrbar = New System.Windows.Forms.Button
        Me.BtoAgregar = New System.Windows.Forms.Button
        Me.Cbolista = New System.Windows.Forms.ComboBox
        Me.Txtarancel = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.Datadescriptor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btoquitar)
        Me.GroupBox2.Controls.Add(Me.BtoDescriptor)
        Me.GroupBox2.Controls.Add(Me.BtoEliminar)
        Me.GroupBox2.Controls.Add(Me.Datadescriptor)
        Me.GroupBox2.Controls.Add(Me.Btogrbar)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 108)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1001, 465)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Descriptores"
        '
        'Btoquitar
        '
        Me.Btoquitar.Image = My.Resources.Resources.TRASH1
        Me.Btoquitar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btoquitar.Location = New System.Drawing.Point(889, 196)
        Me.Btoquitar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btoquitar.Name = "Btoquitar"
        Me.Btoquitar.Size = New System.Drawing.Size(104, 79)
        Me.Btoquitar.TabIndex = 4
        Me.Btoquitar.Text = "Quitar Descriptor"
        Me.Btoquitar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btoquitar.UseVisualStyleBackColor = True
        '
        'BtoDescriptor
        '
        Me.BtoDescriptor.Image = My.Resources.Resources.BACKUP
        Me.BtoDescriptor.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoDescriptor.Location = New System.Drawing.Point(889, 110)
        Me.BtoDescriptor.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoDescriptor.Name = "BtoDescriptor"
        Me.BtoDescriptor.Size = New System.Drawing.Size(104, 79)
        Me.BtoDescriptor.TabIndex = 3
        Me.BtoDescriptor.Text = "Agrega Descriptor"
        Me.BtoDescriptor.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoDescriptor.UseVisualStyleBackColor = True
        '
        'BtoEliminar
        '
        Me.BtoEliminar.Image = My.Resources.Resources.Error3
        Me.BtoEliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtoEliminar.Location = New System.Drawing.Point(3, 384)
        Me.BtoEliminar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoEliminar.Name = "BtoEliminar"
        Me.BtoEliminar.Size = New System.Drawing.Size(104, 79)
        Me.BtoEliminar.TabIndex = 2
        Me.BtoEliminar.Text = "Eliminar Código"
        Me.BtoEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtoEliminar.UseVisualStyleBackColor = True
        Me.BtoEliminar.Visible = False
        '
        'Datadescriptor
        '
        Me.Datadescriptor.AllowUserToAddRows = False
        Me.Datadescriptor.AllowUserToDeleteRows = False
        Me.Datadescriptor.AllowUserToOrderColumns = True
        Me.Datadescriptor.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadescriptor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Datadescriptor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadescriptor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nombre, Me.descriptor, Me.codigo, Me.arancel, Me.vista, Me.lista, Me.tipo, Me.descrip})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Datadescriptor.DefaultCellStyle = DataGridViewCellStyle2
        Me.Datadescriptor.Location = New System.Drawing.Point(3, 23)
        Me.Datadescriptor.Margin = New System.Windows.Forms.Padding(4)
        Me.Datadescriptor.Name = "Datadescriptor"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Datadescriptor.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Datadescriptor.Size = New System.Drawing.Size(876, 353)
        Me.Datadescriptor.TabIndex = 0
        '
        'nombre
        '
        Me.nombre.DataPropertyName = "nombre"
        Me.nombre.HeaderText = "Descriptor"
        Me.nombre.Name = "nombre"
        Me.nombre.ReadOnly = True
        Me.nombre.Width = 150
        '
        'descriptor
        '
        Me.descriptor.DataPropertyName = "descriptor"
        Me.descriptor.HeaderText = "descriptor"
        Me.descriptor.Name = "descriptor"
        Me.descriptor.ReadOnly = True
        Me.descriptor.Visible = False
        '
        'codigo
        '
        Me.codigo.DataPropertyName = "codigo"
        Me.codigo.HeaderText = "codigo"
        Me.codigo.Name = "codigo"
        Me.codigo.ReadOnly = True
        Me.codigo.Visible = False
        '
        'arancel
        '
        Me.arancel.DataPropertyName = "arancel"
        Me.arancel.HeaderText = "arancel"
        Me.arancel.Name = "arancel"
        Me.arancel.ReadOnly = True
        Me.arancel.Visible = False
        '
        'vista
        '
        Me.vista.DataPropertyName = "vista"
        Me.vista.HeaderText = "Valor"
        Me.vista.Name = "vista"
        Me.vista.Width = 350
        '
        'lista
        '
        Me.lista.DataPropertyName = "lista"
        Me.lista.HeaderText = "lista"
        Me.lista.Name = "lista"
        Me.lista.Visible = False
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        Me.tipo.HeaderText = "Tipo Valor"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tipo.Width = 60
        '
        'descrip
        '
        Me.descrip.DataPropertyName = "descrip"
        Me.descrip.HeaderText = "descrip"
        Me.descrip.Name = "descrip"
        Me.descrip.ReadOnly = True
        Me.descrip.Visible = False
        '
        'Btogrbar
        '
        Me.Btogrbar.Image = My.Resources.Resources.Floppy
        Me.Btogrbar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btogrbar.Location = New System.Drawing.Point(887, 23)
        Me.Btogrbar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btogrbar.Name = "Btogrbar"
        Me.Btogrbar.Size = New System.Drawing.Size(104, 79)
        Me.Btogrbar.TabIndex = 1
        Me.Btogrbar.Text = "Grabar"
        Me.Btogrbar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btogrbar.UseVisualStyleBackColor = True
        '
        'BtoAgregar
        '
        Me.BtoAgregar.Location = New System.Drawing.Point(741, 76)
        Me.BtoAgregar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtoAgregar.Name = "BtoAgregar"
        Me.BtoAgregar.Size = New System.Drawing.Size(129, 31)
        Me.BtoAgregar.TabIndex = 8
        Me.BtoAgregar.Text = "Agregar"
        Me.BtoAgregar.UseVisualStyleBackColor = True
        Me.BtoAgregar.Visible = False
        '
        'Cbolista
        '
        Me.Cbolista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbolista.FormattingEnabled = True
        Me.Cbolista.Location = New System.Drawing.Point(333, 76)
        Me.Cbolista.Margin = New System.Windows.Forms.Padding(4)
        Me.Cbolista.Name = "Cbolista"
        Me.Cbolista.Size = New System.Drawing.Size(356, 24)
        Me.Cbolista.TabIndex = 7
        Me.Cbolista.Visible = False
        '
        'Txtarancel
        '
        Me.Txtarancel.Location = New System.Drawing.Point(25, 75)
        Me.Txtarancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Txtarancel.MaxLength = 8
        Me.Txtarancel.Name = "Txtarancel"
        Me.Txtarancel.Size = New System.Drawing.Size(195, 22)
        Me.Txtarancel.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 54)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Código Arancelario"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(330, 55)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Descriptores"
        Me.Label1.Visible = False
        '
        'frmZetadescriptores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1045, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtoAgregar)
        Me.Controls.Add(Me.Cbolista)
        Me.Controls.Add(Me.Txtarancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmZetadescriptores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Descriptores de Documentos"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Datadescriptor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btoquitar As System.Windows.Forms.Button
    Friend WithEvents BtoDescriptor As System.Windows.Forms.Button
    Friend WithEvents BtoEliminar As System.Windows.Forms.Button
    Friend WithEvents Datadescriptor As System.Windows.Forms.DataGridView
    Friend WithEvents nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descriptor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents arancel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vista As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lista As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btogrbar As System.Windows.Forms.Button
    Friend WithEvents BtoAgregar As System.Windows.Forms.Button
    Friend WithEvents Cbolista As System.Windows.Forms.ComboBox
    Friend WithEvents Txtarancel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
End Namespace
