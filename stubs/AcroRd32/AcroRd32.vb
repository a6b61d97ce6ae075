' Stands in for Adobe Acrobat Reader (AcroRd32.exe), which frmEmisionDcto starts with the PDF of an
' issued document. A small window shows which file it was given and its size. Under Mono a path
' with spaces comes as several arguments, so they are joined again.
Imports System.IO
Imports System.Windows.Forms

Namespace AcroRd32
    Module Programa
        Sub Main(ByVal argumentos As String())
            Dim archivo As String = String.Join(" ", argumentos)
            Dim texto As String = If(File.Exists(archivo), "Archivo: " & archivo & vbCrLf & "Tamaño: " & New FileInfo(archivo).Length & " bytes", "Archivo no encontrado: " & archivo)
            Dim ventana As New Form With {.Text = "AcroRd32 - " & Path.GetFileName(archivo), .Width = 520, .Height = 140}
            ventana.Controls.Add(New Label With {.Text = texto, .Dock = DockStyle.Fill})
            Application.Run(ventana)
        End Sub
    End Module
End Namespace
