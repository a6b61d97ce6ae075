' Designer-side part of a Windows Forms form: it holds the component container that Dispose
' releases before the base form cleans up, private DataSet, string and numeric fields, and a
' service field typed from the imported namespace.
Imports Renvalio.WsResultadosVisacion

Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConsultaResultados2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and a
            ' Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private textvar As String
    ''' <summary>
    ''' The three DataSet fields are created with the form, so they are never Nothing after
    ''' construction.
    ''' </summary>
    Private dS As New DataSet
    Private dsdoc As New DataSet
    Private drca As New DataSet
    Private tipodocumento As Integer
    Private cifpes As String
    Private ingzeta As String
    Private mmoneda As String
    Private costopes As String
    Private mrutusu As String
    Private diver As String
    Private estados As String
    Private EstadoEnvio As String
    Private tdocumento As Integer
    Private codaduanero As String
    Private facturaActualizar As Integer
    Private facturarNumeroAtencion As Decimal
    Private mdolar_aduana As Decimal

    Private NumeroDocumento As Integer
    Private consulta As ConsultasResultadosVisacionService

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
