Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmsaldos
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmsaldos))
        Me.Datasaldos = New System.Windows.Forms.DataGridView()
        Me.zeta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechavis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldofis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cifuni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txtcodigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CboBodega = New System.Windows.Forms.ComboBox()
        CType(Me.Datasaldos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datasaldos
        '
        Me.Datasaldos.AllowUserToAddRows = False
        Me.Datasaldos.AllowUserToDeleteRows = False
        Me.Datasaldos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datasaldos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.zeta, Me.fechavis, Me.Saldofis, Me.cifuni})
        Me.Datasaldos.Location = New System.Drawing.Point(12, 70)
        Me.Datasaldos.Name = "Datasaldos"
        Me.Datasaldos.ReadOnly = True
        Me.Datasaldos.Size = New System.Drawing.Size(536, 318)
        Me.Datasaldos.TabIndex = 0
        '
        'zeta
        '
        Me.zeta.DataPropertyName = "zeta"
        Me.zeta.HeaderText = "Zeta"
        Me.zeta.Name = "zeta"
        Me.zeta.ReadOnly = True
        Me.zeta.Width = 130
        '
        'fechavis
        '
        Me.fechavis.DataPropertyName = "fechavis"
        Me.fechavis.HeaderText = "Fecha Visación"
        Me.fechavis.Name = "fechavis"
        Me.fechavis.ReadOnly = True
        '
        'Saldofis
        '
        Me.Saldofis.DataPropertyName = "Saldofis"
        Me.Saldofis.HeaderText = "Saldo"
        Me.Saldofis.Name = "Saldofis"
        Me.Saldofis.ReadOnly = True
        '
        'cifuni
        '
        Me.cifuni.DataPropertyName = "cifuni"
        Me.cifuni.HeaderText = "Cif Unitario"
        Me.cifuni.Name = "cifuni"
        Me.cifuni.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Código"
        '
        'Txtcodigo
        '
        Me.Txtcodigo.Location = New System.Drawing.Point(70, 12)
        Me.Txtcodigo.Name = "Txtcodigo"
        Me.Txtcodigo.ReadOnly = True
        Me.Txtcodigo.Size = New System.Drawing.Size(150, 20)
        Me.Txtcodigo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bodega"
        '
        'CboBodega
        '
        Me.CboBodega.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboBodega.Location = New System.Drawing.Point(70, 41)
        Me.CboBodega.Name = "CboBodega"
        Me.CboBodega.Size = New System.Drawing.Size(300, 21)
        Me.CboBodega.TabIndex = 4
        '
        'frmsaldos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.Add(Me.Datasaldos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtcodigo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CboBodega)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmsaldos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saldos por Zeta"
        CType(Me.Datasaldos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Datasaldos As System.Windows.Forms.DataGridView
    Friend WithEvents zeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechavis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldofis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cifuni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CboBodega As System.Windows.Forms.ComboBox
End Class
End Namespace
