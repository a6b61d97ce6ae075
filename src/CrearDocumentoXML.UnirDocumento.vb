' Merges two XML files saved for the same document number into one file under a Documents root.
' unir_documento picks the two source paths and the output path under C:\xml from a type code and
' the number, and stores them in class-level fields. It then hands them to LeerXMLsve_adu, which
' loads both sources with LINQ to XML and writes their content into the combined file.
Imports System
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.XPath
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
Imports System.Xml.Linq


Namespace Renvalio
Partial Public Class CrearDocumentoXML

    ''' <summary>
    ''' For example, tiposal 201 with Numdocumento 7 reads DocSalida_sve_7.xml and
    ''' DocSalida_adu_7.xml and writes DocSalida7.xml. A code other than 101 or 201 leaves the three
    ''' paths at whatever values they already held.
    ''' </summary>
    Sub unir_documento(ByVal tiposal As Integer, ByVal Numdocumento As Integer)

        Select Case tiposal

            Case 101
                textruta_sve = "C:\xml\" & "DocIngreso_sve_" & Numdocumento & ".xml"
                textruta_adu = "C:\xml\" & "DocIngreso_adu_" & Numdocumento & ".xml"
                textruta_fil = "C:\xml\" & "DocIngreso" & Numdocumento & ".xml"

            Case 201
                textruta_sve = "C:\xml\" & "DocSalida_sve_" & Numdocumento & ".xml"
                textruta_adu = "C:\xml\" & "DocSalida_adu_" & Numdocumento & ".xml"
                textruta_fil = "C:\xml\" & "DocSalida" & Numdocumento & ".xml"

        End Select

        LeerXMLsve_adu(textruta_sve, textruta_adu, textruta_fil)

        MsgBox("Archivo Generado con exito", vbExclamation, "Sistema STE")


    End Sub

    Sub LeerXMLsve_adu(ByVal strFile_sve As String, ByVal strFile_adu As String, ByVal strFile As String)

        Dim Doc_sve As System.Xml.Linq.XDocument
        Dim Doc_adu As System.Xml.Linq.XDocument


        Dim oSettings As System.Xml.XmlWriterSettings = New XmlWriterSettings With {.NewLineChars = (vbCr)}


        '// load the XML file
        Doc_sve = System.Xml.Linq.XDocument.Load(strFile_sve)

        '// load the XML file
        Doc_adu = System.Xml.Linq.XDocument.Load(strFile_adu)


        Dim x As New XmlTextWriter(strFile, System.Text.Encoding.UTF8)

        ' Passing True writes the XML declaration with standalone="yes".
        x.WriteStartDocument(True)
        x.Formatting = System.Xml.Formatting.Indented
        x.Indentation = 2

        x.WriteStartElement("Documents")
        ' XDocument.ToString leaves out the source's XML declaration, so each source root becomes
        ' a child of Documents. The writer neither checks nor re-indents raw text.
        x.WriteRaw(Doc_sve.ToString)
        x.WriteRaw(Doc_adu.ToString)
        x.WriteEndElement()

        x.Close()

    End Sub


End Class
End Namespace
