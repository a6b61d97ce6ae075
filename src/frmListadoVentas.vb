Namespace Renvalio
Public Class frmListadoVentas

    Private lista As List(Of DocumentoVenta)

    ''' <summary>
    ''' Raised only by the two buttons; closing the window another way raises none.
    ''' </summary>
    Event ContinueEvent As Action(Of Boolean) '// true: continuar , false: cancela

    Public Sub New(ByRef listado As List(Of DocumentoVenta))
        ' Llamada necesaria para inicializar los componentes del diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        lista = listado
    End Sub

    Private Sub frmListadoVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DocumentoVentaBindingSource.DataSource = lista
    End Sub

    Private Sub btnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuar.Click
        ' Hidden first so the window is gone while ContinueEvent handlers run; it closes only
        ' after they return.
        Me.Hide()
        RaiseEvent ContinueEvent(True)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Hide()
        RaiseEvent ContinueEvent(False)
        Me.Close()
    End Sub
End Class
End Namespace
