Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncadores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncadores))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dfecha = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txtvalor_utm = New System.Windows.Forms.TextBox()
        Me.Txtvalor_dolar = New System.Windows.Forms.TextBox()
        Me.Btosalitem = New System.Windows.Forms.Button()
        Me.BtograbaItem = New System.Windows.Forms.Button()
        Me.DgIndicadores = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.anio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor_UTM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor_dolar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgIndicadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(62, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fecha"
        '
        'Dfecha
        '
        Me.Dfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dfecha.Location = New System.Drawing.Point(162, 63)
        Me.Dfecha.Name = "Dfecha"
        Me.Dfecha.Size = New System.Drawing.Size(112, 20)
        Me.Dfecha.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = " Dolar Aduanero"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(62, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Valor UTM"
        '
        'Txtvalor_utm
        '
        Me.Txtvalor_utm.Location = New System.Drawing.Point(162, 89)
        Me.Txtvalor_utm.Name = "Txtvalor_utm"
        Me.Txtvalor_utm.Size = New System.Drawing.Size(112, 20)
        Me.Txtvalor_utm.TabIndex = 6
        Me.Txtvalor_utm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtvalor_dolar
        '
        Me.Txtvalor_dolar.Location = New System.Drawing.Point(162, 122)
        Me.Txtvalor_dolar.Name = "Txtvalor_dolar"
        Me.Txtvalor_dolar.Size = New System.Drawing.Size(112, 20)
        Me.Txtvalor_dolar.TabIndex = 7
        Me.Txtvalor_dolar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btosalitem
        '
        Me.Btosalitem.Image = My.Resources.Resources.SALIDA
        Me.Btosalitem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btosalitem.Location = New System.Drawing.Point(175, 181)
        Me.Btosalitem.Name = "Btosalitem"
        Me.Btosalitem.Size = New System.Drawing.Size(83, 56)
        Me.Btosalitem.TabIndex = 9
        Me.Btosalitem.Text = "Salir"
        Me.Btosalitem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btosalitem.UseVisualStyleBackColor = True
        '
        'BtograbaItem
        '
        Me.BtograbaItem.Image = My.Resources.Resources.Floppy
        Me.BtograbaItem.Location = New System.Drawing.Point(65, 181)
        Me.BtograbaItem.Name = "BtograbaItem"
        Me.BtograbaItem.Size = New System.Drawing.Size(83, 56)
        Me.BtograbaItem.TabIndex = 8
        Me.BtograbaItem.Text = "Grabar"
        Me.BtograbaItem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtograbaItem.UseVisualStyleBackColor = True
        '
        'DgIndicadores
        '
        Me.DgIndicadores.AllowUserToAddRows = False
        Me.DgIndicadores.AllowUserToDeleteRows = False
        Me.DgIndicadores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgIndicadores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.mes, Me.anio, Me.Valor_UTM, Me.Valor_dolar})
        Me.DgIndicadores.Location = New System.Drawing.Point(307, 63)
        Me.DgIndicadores.Name = "DgIndicadores"
        Me.DgIndicadores.ReadOnly = True
        Me.DgIndicadores.Size = New System.Drawing.Size(421, 174)
        Me.DgIndicadores.TabIndex = 10
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "Id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Width = 50
        '
        'mes
        '
        Me.mes.DataPropertyName = "mes"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.mes.DefaultCellStyle = DataGridViewCellStyle1
        Me.mes.HeaderText = "Mes"
        Me.mes.Name = "mes"
        Me.mes.ReadOnly = True
        Me.mes.Width = 80
        '
        'anio
        '
        Me.anio.DataPropertyName = "anio"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        Me.anio.DefaultCellStyle = DataGridViewCellStyle2
        Me.anio.HeaderText = "Año"
        Me.anio.Name = "anio"
        Me.anio.ReadOnly = True
        Me.anio.Width = 80
        '
        'Valor_UTM
        '
        Me.Valor_UTM.DataPropertyName = "UTM"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Valor_UTM.DefaultCellStyle = DataGridViewCellStyle3
        Me.Valor_UTM.HeaderText = "UTM"
        Me.Valor_UTM.Name = "Valor_UTM"
        Me.Valor_UTM.ReadOnly = True
        Me.Valor_UTM.Width = 80
        '
        'Valor_dolar
        '
        Me.Valor_dolar.DataPropertyName = "daduana"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Valor_dolar.DefaultCellStyle = DataGridViewCellStyle4
        Me.Valor_dolar.HeaderText = "Dolar"
        Me.Valor_dolar.Name = "Valor_dolar"
        Me.Valor_dolar.ReadOnly = True
        Me.Valor_dolar.Width = 80
        '
        'frmIncadores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(769, 291)
        Me.Controls.Add(Me.DgIndicadores)
        Me.Controls.Add(Me.Btosalitem)
        Me.Controls.Add(Me.BtograbaItem)
        Me.Controls.Add(Me.Txtvalor_dolar)
        Me.Controls.Add(Me.Txtvalor_utm)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Dfecha)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIncadores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Indicadores"
        CType(Me.DgIndicadores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dfecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtvalor_utm As System.Windows.Forms.TextBox
    Friend WithEvents Txtvalor_dolar As System.Windows.Forms.TextBox
    Friend WithEvents Btosalitem As System.Windows.Forms.Button
    Friend WithEvents BtograbaItem As System.Windows.Forms.Button
    Friend WithEvents DgIndicadores As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents anio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor_UTM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valor_dolar As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
