' Designer-side part of a Windows Forms form: it disposes designer components, keeps the form's
' state in private fields and datasets, and its constructor builds the controls.
Imports System.Security.Cryptography.X509Certificates
Namespace Renvalio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConsultaResultados
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block disposes the base form even if disposing the components container
        ' throws.
        Try
            ' Components are released only on explicit disposal, not during finalization, and only
            ' when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents salida As System.Windows.Forms.DataGridViewButtonColumn

    Private textvar As String
    ''' <summary>
    ''' Each dataset is created with the form instance.
    ''' </summary>
    Dim dS As New DataSet
    Dim dsdoc As New DataSet
    Dim drca As New DataSet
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
    Private facturarNumeroAtencion As [Decimal]
    Private mdolar_aduana As [Decimal]
    ' ''''''GLOBALES PARA EL ENVIO DE INFORMACION
    Private NumeroDocumento As Integer
    Private MensajeRespuesta As String
    Private Codmensaje As String
    ''' <summary>
    ''' The service client is not created here, so it stays Nothing until assigned.
    ''' </summary>
    Private consulta As WsResultadosVisacion.ConsultasResultadosVisacionService

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
