Imports System.Resources
Imports System.Windows.Forms

' Mono's Windows Forms is not safe across threads: tests that build controls share this collection.
<Collection("WinForms")>
Public Class ResourceTests
    ' Each form and UserControl reads its .resx (and My.Resources) in InitializeComponent; needs a display (xvfb-run).
    <Fact>
    Public Sub CadaFormularioEncuentraSusRecursos()
        Dim faltan As New List(Of String)
        For Each t In GetType(Renvalio.ClTipoDoc).Assembly.GetTypes()
            If t.IsAbstract OrElse Not GetType(UserControl).IsAssignableFrom(t) AndAlso Not GetType(Form).IsAssignableFrom(t) OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
            Try
                CType(Activator.CreateInstance(t), IDisposable).Dispose()
            Catch ex As Exception
                Dim e = ex
                Do Until e Is Nothing OrElse TypeOf e Is MissingManifestResourceException OrElse TypeOf e Is InvalidCastException
                    e = e.InnerException
                Loop
                If e IsNot Nothing Then faltan.Add(t.FullName & ": " & e.Message)
            End Try
        Next
        Assert.Empty(faltan)
    End Sub
End Class
