Imports System.Reflection
Imports System.Windows.Forms
Imports Renvalio

' Each menu item and toolbar button of frmMenu opens its screen, which loads (its Load reads the
' database) with no error; through the SQL Server stand-in and a display. What a screen's own
' handlers do when it is closed unused is not judged.
<Collection("WinForms")>
Public Class MenuTests
    Private Shared Iterator Function Hojas(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each i As ToolStripItem In items
            Dim m = TryCast(i, ToolStripMenuItem)
            If m IsNot Nothing AndAlso m.HasDropDownItems Then
                For Each h In Hojas(m.DropDownItems) : Yield h : Next
            ElseIf TypeOf i Is ToolStripMenuItem OrElse TypeOf i Is ToolStripButton Then
                Yield i
            End If
        Next
    End Function

    <Fact>
    Public Sub CadaOpcionAbreSuPantalla()
        Conexion.Preparar()
        variables.nivel = 3
        Dim fallas As New List(Of String), sinPantalla As New List(Of String), cerrando As Boolean
        Dim falla As Threading.ThreadExceptionEventHandler = Sub(s, e) If Not cerrando Then fallas.Add(e.Exception.Message)
        AddHandler Application.ThreadException, falla
        Using menu As New frmMenu
            menu.Show()
            For Each item In menu.Controls.OfType(Of ToolStrip).SelectMany(Function(t) Hojas(t.Items)).Where(Function(i) i.Text <> "Salir").ToList()
                Dim abiertas = 0
                cerrando = False
                OtherScreensTests.Clic(AddressOf item.PerformClick,
                    Sub(f)
                        Dim texto = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)
                        If Not cerrando AndAlso CStr(texto) Like "*Error*" Then fallas.Add(item.Text & ": " & CStr(texto))
                        abiertas += 1
                        cerrando = True
                        f.BeginInvoke(New Action(AddressOf f.Close))
                    End Sub)
                If abiertas = 0 Then sinPantalla.Add(item.Text)
            Next
        End Using
        RemoveHandler Application.ThreadException, falla
        Assert.Empty(fallas)
        Assert.Empty(sinPantalla)
    End Sub
End Class
