Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaDescriptor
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
        Me.Datadescriptores = New System.Windows.Forms.DataGridView()
        Me.cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Datadescriptores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Datadescriptores
        '
        Me.Datadescriptores.AllowUserToAddRows = False
        Me.Datadescriptores.AllowUserToDeleteRows = False
        Me.Datadescriptores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Datadescriptores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod, Me.des})
        Me.Datadescriptores.Location = New System.Drawing.Point(22, 25)
        Me.Datadescriptores.Name = "Datadescriptores"
        Me.Datadescriptores.ReadOnly = True
        Me.Datadescriptores.Size = New System.Drawing.Size(375, 431)
        Me.Datadescriptores.TabIndex = 0
        '
        'cod
        '
        Me.cod.DataPropertyName = "codigo"
        Me.cod.HeaderText = "Código"
        Me.cod.Name = "cod"
        Me.cod.ReadOnly = True
        Me.cod.Width = 50
        '
        'des
        '
        Me.des.DataPropertyName = "nombre"
        Me.des.HeaderText = "Nombre"
        Me.des.Name = "des"
        Me.des.ReadOnly = True
        Me.des.Width = 250
        '
        'frmListaDescriptor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 468)
        Me.Controls.Add(Me.Datadescriptores)
        Me.Name = "frmListaDescriptor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista de Descriptores"
        CType(Me.Datadescriptores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Datadescriptores As System.Windows.Forms.DataGridView
    Friend WithEvents cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
