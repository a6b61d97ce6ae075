' Holds the form's working state, with numeric fields starting at zero and two empty DataSets,
' plus the constructor and disposal that create and release its designer components.
Namespace Renvalio
Partial Public Class frmDocumentosIngreso
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim clValida As New ClValidacion.ValidaTexts

    Dim procesa As Integer = 0
    Dim modifica As Integer = 0
    Dim moditem As Integer = 0
    Dim corre As Integer = 0
    Dim xvalor As Double = 0
    Dim xfactor As Double = 0
    Dim modadj As Integer = 0
    Dim modbul As Integer = 0
    Dim modicon As Integer = 0
    Dim modiorg As Integer = 0
    Dim mdescrip As String = ""

    Dim dSDes As New DataSet
    Dim dsfile As New DataSet

    ''' <summary>
    ''' Field initializers run before this body, so the fields are set before the designer controls
    ''' are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
