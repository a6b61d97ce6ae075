' Serializes a hard-coded exit record into an indented UTF-8 XML file under C:\XML with
' XmlSerializer, then shows the file path in a message box. The record holds an agent RUT, one
' exit with an origin location code, and one package with two item entries.
Imports System.Data.OleDb
Imports System.Xml
Imports System
Imports System.Xml.Serialization
Imports System.Text
Namespace Renvalio
Public Class frm_RegistroSalidas
    Dim myfile As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim nombre_archivo As String = ""
        Dim i As Object

        Dim bulto(0) As CIRegistroSalida.bulto
        Dim b As New CIRegistroSalida.bulto
        Dim item As New CIRegistroSalida.items
        Dim items(2) As CIRegistroSalida.items


        ' The name is fixed, so each click writes the same path, and the C:\XML folder must
        ' already exist for the writer below.
        nombre_archivo = "C:\XML\" & "DocRegistraSalida" & 11111 & ".xml"

        Dim XW As New System.Xml.XmlTextWriter(nombre_archivo, System.Text.Encoding.UTF8)
      
        Dim reg As New CIRegistro.xml
        Dim sal(0) As CIRegistroSalida.salida
        Dim s As New CIRegistroSalida.salida


        ''Empezamos el Serializador
        Dim XS As New XmlSerializer(GetType(CIRegistroSalida.xml))

        Dim reg_salida As New CIRegistroSalida.xml
        With reg_salida

            .agente_rut_numero = 1111111
            .agente_rut_dv = CIRegistroSalida.agente_rut_dv.Item0
            s.ubicacion_origen_codigo = "FFFF"
            sal(0) = s
            .salida = sal
            b.cantidad_bulto = "4"
            b.peso_bulto = 3.4
            b.tipo_bulto_codigo = "22"
            bulto(0) = b
            s.bulto = bulto


            ' ReDim Preserve grows b.items by one slot per pass and keeps earlier entries: after i
            ' = 0 it holds "0", after i = 1 it holds "0" and "1".
            For i = 0 To 1
                ReDim Preserve b.items(i)
                b.items(i) = i.ToString
            Next
        End With

        'Generamos nuestro XML
        XW.WriteStartDocument(True)
        XW.Formatting = Formatting.Indented
        XW.Indentation = 2
        ' Serializing through XW applies the indentation settings above to the output.
        XS.Serialize(XW, reg_salida)
        ' Closing flushes the writer and releases the file before the message reports it.
        XW.Close()


        ''Mostramos informe
        MsgBox("Archivo  Creado : " + nombre_archivo, MsgBoxStyle.Information, "Sistema SVE ")
    End Sub
End Class
End Namespace
