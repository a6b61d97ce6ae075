' Signs XML files on disk with an RSA certificate the user picks from the current user's
' certificate store. There are two entry points: Buscar_Firma handles sve files and
' Buscar_FirmaAdu handles adu files. Each maps the shared tiposal code and a document number to an
' input path under C:\xml and an output path under C:\xml\firmados, keeps them in instance fields,
' picks a certificate, loads the file with whitespace preserved, and passes each matching element
' to firmar or firmarAdu. Those shared methods build an XML-DSig signature over the element whose
' Id is Documento plus tiposal, put it in place of the element's Signature child, and write the
' document either to the signed path or through Unir to ArchivoUnido. Failures anywhere in that
' sequence end in a message box in the calling Buscar method.
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates
Imports System.IO


Namespace Renvalio
    ''' <summary>
    ''' Holds the chosen certificate, its key and the two paths between a Buscar call and the
    ''' signing it triggers; an instance keeps these values from one call to the next.
    ''' </summary>
    Public Class FirmarXML

        ''' <summary>
        ''' Last certificate chosen in the picker; it is reset when a later pick is cancelled.
        ''' </summary>
        Dim _X509Cert As X509Certificate2
        ''' <summary>
        ''' Private key of _X509Cert, passed to firmar or firmarAdu as the signing key.
        ''' </summary>
        Dim rsa_Key As RSACryptoServiceProvider
        ''' <summary>
        ''' Path of the unsigned input file for the current tiposal.
        ''' </summary>
        Dim archivo As String = ""
        ''' <summary>
        ''' Path handed to firmar or firmarAdu as SignedFileName.
        ''' </summary>
        Dim ArchivoDesfirmado As String = ""

        'Inicio Firma
        Sub Buscar_Firma(ByVal Documento As String)
            ' Exceptions from path mapping, loading, the key cast or the signing in firmar are all
            ' caught below and shown as a message, so the caller never sees a failure.
            Try
                'Seleccionar Certificado
                Select Case tiposal
                    ' Example: tiposal 101 and Documento "55" read C:\xml\DocIngreso_sve_55.xml,
                    ' target C:\xml\firmados\DocIngreso_sve_55.xml and set ArchivoUnido to
                    ' C:\xml\firmados\DocIngreso55.xml. A tiposal with no Case leaves archivo and
                    ' ArchivoDesfirmado at their values from the previous call. On the first call
                    ' they are empty, Load fails and the Catch reports it.
                    Case 101
                        archivo = "C:\xml\DocIngreso_sve_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocIngreso_sve_" & Documento & ".xml"
                        ' ArchivoUnido is set only for 101 and 201, the two types that firmar
                        ' sends through Unir; other types leave it unchanged.
                        ArchivoUnido = "C:\xml\firmados\DocIngreso" & Documento & ".xml"

                    Case 104
                        archivo = "C:\xml\DocInforme" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocInforme" & Documento & ".xml"

                    Case 201
                        archivo = "C:\xml\DocSalida_sve_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocSalida_sve_" & Documento & ".xml"
                        ArchivoUnido = "C:\xml\firmados\DocSalida" & Documento & ".xml"

                    Case 203
                        archivo = "C:\xml\DocTraspaso" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocTraspaso" & Documento & ".xml"

                    Case 301
                        archivo = "C:\XML\DocCambio" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocCambio" & Documento & ".xml"

                    Case 402
                        archivo = "C:\XML\DocConsumo" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocConsumo" & Documento & ".xml"

                    Case 401
                        archivo = "C:\XML\DocActaDes" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocActasDes" & Documento & ".xml"

                End Select

                Dim ArchivoOriginal As String
                Dim ArchivoFirmado As String
                ArchivoOriginal = ""
                ArchivoFirmado = ""
                ' Only the current user's personal store is searched; OpenExistingOnly makes Open
                ' throw instead of creating the store when it does not exist.
                Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
                store.Open(OpenFlags.OpenExistingOnly)
                Dim Certificados As X509Certificate2Collection = store.Certificates
                ' Keeps certificates whose validity period includes the local current time; with
                ' validOnly False the chain is not checked.
                Dim Certificadosvalidos As X509Certificate2Collection = Certificados.Find(X509FindType.FindByTimeValid, Date.Now, False)
                store.Close()

                ' The picker offers only time-valid certificates with the DigitalSignature key usage.
                Dim CertificadosConFirma As X509Certificate2Collection = Certificadosvalidos.Find(X509FindType.FindByKeyUsage, X509KeyUsageFlags.DigitalSignature, False)

                Dim Certificados_validos As X509Certificate2Collection
                ' With SingleSelection the dialog returns at most one certificate; cancelling or
                ' an empty list gives Count 0.
                Certificados_validos = X509Certificate2UI.SelectFromCollection(CertificadosConFirma, _
                                       "Certificado(s) Digital(is) disponível(is)", _
                                       "Selecione o Certificado Digital para uso no aplicativo", _
                                       X509SelectionFlag.SingleSelection)

                If Certificados_validos.Count = 0 Then
                    ' Reset empties the certificate kept from an earlier call, so a cancelled pick
                    ' does not leave the old one in the field.
                    If _X509Cert IsNot Nothing Then _X509Cert.Reset()
                    MsgBox("No hay Certificado...... ", MsgBoxStyle.Exclamation, "AVISO")
                    System.Windows.Forms.MessageBox.Show("no hay certificado")
                    Exit Sub
                End If
                _X509Cert = Certificados_validos(0)
                ' The private key must be an RSACryptoServiceProvider; any other key type makes
                ' DirectCast throw, which the Catch reports. A certificate without a private key
                ' gives Nothing here, and the failure then happens inside firmar.
                rsa_Key = DirectCast(_X509Cert.PrivateKey, RSACryptoServiceProvider)

                ArchivoOriginal = archivo
                ArchivoFirmado = ArchivoDesfirmado
                Dim doc As New XmlDocument()
                ' Whitespace nodes stay in the tree, so the content that is canonicalized and
                ' digested is the same content written out afterwards.
                doc.PreserveWhitespace = True
                doc.Load(ArchivoOriginal)
                Dim nsMgr As New XmlNamespaceManager(doc.NameTable)
                nsMgr.AddNamespace("soapenv", "http://schemas.xmlsoap.org/soap/envelope/")
                nsMgr.AddNamespace("cl", "cl.garsaro.sve")
                nsMgr.AddNamespace("wsn", "http://cl/garsaro/sve/prd/wsn")
                nsMgr.AddNamespace("test", "http://www.w3.org/2000/09/xmldsig#")
                ' GetElementsByTagName matches the qualified name sve at any depth, in document
                ' order. firmar writes output on every call, so with several matches the output is
                ' produced once per match.
                Dim elemList As XmlNodeList = doc.GetElementsByTagName("sve")
                If elemList.Count > 0 Then
                    For i As Integer = 0 To elemList.Count - 1
                        Dim xElemento As XmlElement = DirectCast(elemList.Item(i), XmlElement)
                        firmar(doc, ArchivoFirmado, rsa_Key, _X509Cert, xElemento)
                    Next
                End If

            Catch ex As Exception
                MsgBox(ex.Message & "...... ", MsgBoxStyle.Exclamation, "AVISO")
            End Try
        End Sub


        ' firmado de xml
        Public Shared Sub firmar(ByVal Doc As XmlDocument, ByVal SignedFileName As String, ByVal rsa_Key As RSA, ByVal _X509Cert As X509Certificate2, ByVal Ele As XmlElement)
            ' Building SignedXml on Ele makes the #Id reference below resolve within Ele's owner
            ' document.
            Dim MySignedXML As New SignedXml(Ele)
            MySignedXML.SigningKey = rsa_Key

            ' Crear una referencia al documento a enviar
            Dim MyReference As New Reference()
            ' Example: tiposal 201 gives #Documento201, the element whose Id attribute is
            ' Documento201. The URI depends only on tiposal, so every element signed in one run
            ' references the same target. No transforms are added, so the digest covers that
            ' element as it stands at this moment.
            MyReference.Uri = "#Documento" & tiposal
            MySignedXML.AddReference(MyReference)

            ' Agregar la información del Key al documento
            Dim MyKeyInfo As New KeyInfo()
            ' The KeyInfo carries both the raw RSA public key and the certificate, so a verifier
            ' can check the signature from either one.
            MyKeyInfo.AddClause(New RSAKeyValue(rsa_Key))
            MyKeyInfo.AddClause(New KeyInfoX509Data(_X509Cert))
            MySignedXML.KeyInfo = MyKeyInfo

            ' Seleccionar el algoritmo para firmar
            MySignedXML.SignedInfo.SignatureMethod = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
            ' Inclusive canonicalization without comments, paired with the RSA-SHA1 signature
            ' method set above.
            MySignedXML.SignedInfo.CanonicalizationMethod = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"

            ' Generar la firma
            MySignedXML.ComputeSignature()

            ' Obtener la firma y empaquetarla en Xml
            Dim MyXMLDigitalSignature As XmlElement = MySignedXML.GetXml()

            'Reemplazar de forma manual los elementos de la firma con la digital signature
            Dim nsMgr As New XmlNamespaceManager(Doc.NameTable)
            ' Only the test prefix is used in the lookup below; because it maps to the XML-DSig
            ' namespace, the placeholder matches whatever prefix the file itself uses.
            nsMgr.AddNamespace("soapenv", "http://schemas.xmlsoap.org/soap/envelope/")
            nsMgr.AddNamespace("cl", "cl.garsaro.sve")
            nsMgr.AddNamespace("wsn", "http://cl/garsaro/sve/prd/wsn")
            nsMgr.AddNamespace("test", "http://www.w3.org/2000/09/xmldsig#")
            ' If Ele has no such child, SignatureNode is Nothing and ReplaceChild throws; the
            ' exception reaches the caller's Catch.
            Dim SignatureNode As XmlNode = Ele.SelectSingleNode("test:Signature", nsMgr)

            ' ReplaceChild needs the placeholder to be a direct child of Ele. The lookup above
            ' takes the first ds:Signature that is a direct child of Ele, so the
            ' unsigned template must already hold that placeholder inside the signed element.
            Ele.ReplaceChild(MyXMLDigitalSignature, SignatureNode)

            ' This message appears once per signed element, before anything is written.
            MsgBox("Documento SVE Firmado ", MsgBoxStyle.Exclamation, "Firmar Documento XML SVE")

            'Grabar archivo firmado
            Dim myXmlTextWriter As New XmlTextWriter(SignedFileName, New System.Text.UTF8Encoding(False))
            Try
            ' Every type other than 101 and 201 saves the whole document, not only Ele, to the
            ' signed path with two-space indentation.
            If tiposal <> 101 And tiposal <> 201 Then
                myXmlTextWriter.Formatting = Formatting.Indented
                myXmlTextWriter.Indentation = 2
                Doc.WriteTo(myXmlTextWriter)
            Else
                ' Any earlier file at ArchivoUnido is removed before Unir is called; backslashes
                ' become forward slashes, which Windows file APIs accept as separators.
                If IO.File.Exists(ArchivoUnido.Replace("\", "/")) Then IO.File.Delete(ArchivoUnido.Replace("\", "/"))
                Dim objUnir As New Unir
                ' Unir receives the whole document and the ArchivoUnido path that the Buscar
                ' method set for this tiposal.
                objUnir.UnirXML(Doc, ArchivoUnido)

            End If

            Finally
                ' cerrando el archivo
                myXmlTextWriter.Close()
            End Try

            'espera que acabe os processos pendentes
            Application.DoEvents()
            ' DoEvents lets pending window messages, such as the message box's, be processed on
            ' the UI thread before control returns.
            Threading.Thread.Sleep(10)

            ' These assignments only clear local variables; the writer was already closed in the
            ' Finally block.
            myXmlTextWriter = Nothing
            MyKeyInfo = Nothing
            MyReference = Nothing
            MySignedXML = Nothing

        End Sub


        'Inicio Firma ADU
        Sub Buscar_FirmaAdu(ByVal Documento As String)
            ' Follows the same flow as Buscar_Firma, with _adu_ file names and a single message on
            ' a cancelled pick, but which elements get signed depends on tiposal.
            Try
                'Seleccionar Certificado
                Select Case tiposal
                    ' Example: tiposal 201 and Documento "7" read C:\xml\DocSalida_adu_7.xml and
                    ' set ArchivoUnido to C:\xml\firmados\DocSalida7.xml, the same path
                    ' Buscar_Firma uses for that type and number.
                    Case 101
                        archivo = "C:\xml\DocIngreso_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocIngreso_adu_" & Documento & ".xml"
                        ArchivoUnido = "C:\xml\firmados\DocIngreso" & Documento & ".xml"

                    Case 104
                        archivo = "C:\xml\DocInforme_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocInforme_adu_" & Documento & ".xml"

                    Case 201
                        archivo = "C:\xml\DocSalida_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocSalida_adu_" & Documento & ".xml"
                        ArchivoUnido = "C:\xml\firmados\DocSalida" & Documento & ".xml"

                    Case 203
                        archivo = "C:\xml\DocTraspaso_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocTraspaso_adu_" & Documento & ".xml"

                    Case 301
                        archivo = "C:\XML\DocCambio_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocCambioa_adu_" & Documento & ".xml"

                    Case 402
                        archivo = "C:\XML\DocConsumo_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocConsumo_adu_" & Documento & ".xml"

                    Case 401
                        archivo = "C:\XML\DocActaDes_adu_" & Documento & ".xml"
                        ArchivoDesfirmado = "C:\xml\firmados\DocActasDes_adu_" & Documento & ".xml"

                End Select

                Dim ArchivoOriginal As String
                Dim ArchivoFirmado As String
                ArchivoOriginal = ""
                ArchivoFirmado = ""
                Dim store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
                store.Open(OpenFlags.OpenExistingOnly)
                Dim Certificados As X509Certificate2Collection = store.Certificates
                Dim Certificadosvalidos As X509Certificate2Collection = Certificados.Find(X509FindType.FindByTimeValid, Date.Now, False)
                store.Close()

                Dim CertificadosConFirma As X509Certificate2Collection = Certificadosvalidos.Find(X509FindType.FindByKeyUsage, X509KeyUsageFlags.DigitalSignature, False)

                Dim Certificados_validos As X509Certificate2Collection
                Certificados_validos = X509Certificate2UI.SelectFromCollection(CertificadosConFirma, _
                                       "Certificado(s) Digital(is) disponível(is)", _
                                       "Selecione o Certificado Digital para uso no aplicativo", _
                                       X509SelectionFlag.SingleSelection)

                If Certificados_validos.Count = 0 Then
                    If _X509Cert IsNot Nothing Then _X509Cert.Reset()
                    MsgBox("No hay Certificado...... ", MsgBoxStyle.Exclamation, "AVISO")
                    Exit Sub
                End If
                _X509Cert = Certificados_validos(0)
                rsa_Key = DirectCast(_X509Cert.PrivateKey, RSACryptoServiceProvider)

                ArchivoOriginal = archivo
                ArchivoFirmado = ArchivoDesfirmado
                Dim doc As New XmlDocument()
                doc.PreserveWhitespace = True
                doc.Load(ArchivoOriginal)
                Dim nsMgr As New XmlNamespaceManager(doc.NameTable)
                nsMgr.AddNamespace("soapenv", "http://schemas.xmlsoap.org/soap/envelope/")
                nsMgr.AddNamespace("cl", "cl.garsaro.sve")
                nsMgr.AddNamespace("wsn", "http://cl/garsaro/sve/prd/wsn")
                nsMgr.AddNamespace("test", "http://www.w3.org/2000/09/xmldsig#")

                ' Only 101 and 201 sign anything: 101 signs every adu element and 201 every ds
                ' element. For 104, 203, 301, 401 and 402 the paths are set, a certificate is
                ' picked and the file is loaded, but nothing is signed or written.
                Select Case tiposal
                    Case 101
                        Dim elemList As XmlNodeList = doc.GetElementsByTagName("adu")
                        If elemList.Count > 0 Then
                            For i As Integer = 0 To elemList.Count - 1
                                Dim xElemento As XmlElement = DirectCast(elemList.Item(i), XmlElement)
                                firmarAdu(doc, ArchivoFirmado, rsa_Key, _X509Cert, xElemento)
                            Next
                        End If

                    Case 201
                        ' Matching is by qualified name, so only elements named exactly ds are
                        ' found; a prefixed name such as ds:Signature does not match.
                        Dim elemList As XmlNodeList = doc.GetElementsByTagName("ds")
                        If elemList.Count > 0 Then
                            For i As Integer = 0 To elemList.Count - 1
                                Dim xElemento As XmlElement = DirectCast(elemList.Item(i), XmlElement)
                                firmarAdu(doc, ArchivoFirmado, rsa_Key, _X509Cert, xElemento)
                            Next
                        End If

                End Select

            Catch ex As Exception
                MsgBox(ex.Message & "...... ", MsgBoxStyle.Exclamation, "AVISO")
            End Try
        End Sub

        ' firmado de xml
        Public Shared Sub firmarAdu(ByVal Doc As XmlDocument, ByVal SignedFileName As String, ByVal rsa_Key As RSA, ByVal _X509Cert As X509Certificate2, ByVal Ele As XmlElement)
            ' Builds the signature the same way firmar does; only the output step differs.
            Dim MySignedXML As New SignedXml(Ele)
            MySignedXML.SigningKey = rsa_Key

            ' Crear una referencia al documento a enviar
            Dim MyReference As New Reference()
            MyReference.Uri = "#Documento" & tiposal
            MySignedXML.AddReference(MyReference)

            ' Agregar la información del Key al documento
            Dim MyKeyInfo As New KeyInfo()
            MyKeyInfo.AddClause(New RSAKeyValue(rsa_Key))
            MyKeyInfo.AddClause(New KeyInfoX509Data(_X509Cert))
            MySignedXML.KeyInfo = MyKeyInfo

            ' Seleccionar el algoritmo para firmar
            MySignedXML.SignedInfo.SignatureMethod = "http://www.w3.org/2000/09/xmldsig#rsa-sha1"
            MySignedXML.SignedInfo.CanonicalizationMethod = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"

            ' Generar la firma
            MySignedXML.ComputeSignature()

            ' Obtener la firma y empaquetarla en Xml
            Dim MyXMLDigitalSignature As XmlElement = MySignedXML.GetXml()

            'Reemplazar de forma manual los elementos de la firma con la digital signature
            Dim nsMgr As New XmlNamespaceManager(Doc.NameTable)
            nsMgr.AddNamespace("soapenv", "http://schemas.xmlsoap.org/soap/envelope/")
            nsMgr.AddNamespace("cl", "cl.garsaro.sve")
            nsMgr.AddNamespace("wsn", "http://cl/garsaro/sve/prd/wsn")
            nsMgr.AddNamespace("test", "http://www.w3.org/2000/09/xmldsig#")
            Dim SignatureNode As XmlNode = Ele.SelectSingleNode("test:Signature", nsMgr)

            ' Same placeholder rule as in firmar: Ele needs a Signature child in the XML-DSig
            ' namespace, otherwise this throws and the caller's Catch reports it.
            Ele.ReplaceChild(MyXMLDigitalSignature, SignatureNode)

            MsgBox("Documento ADU Firmado ", MsgBoxStyle.Exclamation, "Firmar Documento XML ADU")

            'Grabar archivo firmado
            Dim myXmlTextWriter As New XmlTextWriter(SignedFileName, New System.Text.UTF8Encoding(False))
            Try
            ' When called from Buscar_FirmaAdu this is already True, because the document was
            ' loaded with it.
            Doc.PreserveWhitespace = True
            Dim objUnir As New Unir
            ' Output always goes to ArchivoUnido through Unir, whatever tiposal is; unlike firmar,
            ' an existing file at that path is not deleted first.
            objUnir.UnirXML(Doc, ArchivoUnido)

            Finally
                ' cerrando el archivo
                myXmlTextWriter.Close()
            End Try

            'espera que acabe os processos pendentes
            Application.DoEvents()
            ' Same short pause as in firmar after each signed element.
            Threading.Thread.Sleep(10)

            myXmlTextWriter = Nothing
            MyKeyInfo = Nothing
            MyReference = Nothing
            MySignedXML = Nothing

        End Sub

    End Class
End Namespace
