Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformesaldos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInformesaldos))
        Me.ReportSaldos = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'ReportSaldos
        '
        Me.ReportSaldos.ActiveViewIndex = -1
        Me.ReportSaldos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReportSaldos.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportSaldos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportSaldos.Location = New System.Drawing.Point(0, 0)
        Me.ReportSaldos.Name = "ReportSaldos"
        Me.ReportSaldos.SelectionFormula = ""
        Me.ReportSaldos.ShowGroupTreeButton = False
        Me.ReportSaldos.ShowParameterPanelButton = False
        Me.ReportSaldos.ShowTextSearchButton = False
        Me.ReportSaldos.Size = New System.Drawing.Size(697, 507)
        Me.ReportSaldos.TabIndex = 2
        Me.ReportSaldos.ToolPanelView = Global.CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.ReportSaldos.ViewTimeSelectionFormula = ""
        '
        'frmInformesaldos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 507)
        Me.Controls.Add(Me.ReportSaldos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInformesaldos"
        Me.Text = "Imprimir Documentos de Ingreso"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportSaldos As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
End Namespace
