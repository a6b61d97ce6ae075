Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirVista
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimirVista))
        Me.ReportVista = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'ReportVista
        '
        Me.ReportVista.ActiveViewIndex = -1
        Me.ReportVista.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReportVista.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportVista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportVista.Location = New System.Drawing.Point(0, 0)
        Me.ReportVista.Name = "ReportVista"
        Me.ReportVista.ShowGroupTreeButton = False
        Me.ReportVista.ShowLogo = False
        Me.ReportVista.ShowParameterPanelButton = False
        Me.ReportVista.ShowTextSearchButton = False
        Me.ReportVista.Size = New System.Drawing.Size(575, 451)
        Me.ReportVista.TabIndex = 2
        Me.ReportVista.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'frmImprimirVista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 451)
        Me.Controls.Add(Me.ReportVista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmImprimirVista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vista Documentos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportVista As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
End Namespace
