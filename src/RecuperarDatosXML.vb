' Fetches a customs document by code from the WSEmisionDocumentos web service and saves the
' returned payload as a fixed XML file under C:\xml. For some document types it also loads that
' file into a DataSet and copies signer, buyer and contract values into the module's public
' fields. Every branch of the Select Case follows the same order: call obtenerToken, build the
' request from CodigoAdu and mtoken, call exportarDocumento, close the proxy, then check for
' resCodigo "0". Types 506, 103 and 101 write importa.xml and only record its path in
' archivo_traspaso. The other types write exporta.xml and parse it. A field that a branch does not
' assign keeps the value left by the previous call.
Imports System.Data.OleDb
Namespace Renvalio
''' <summary>
''' The public fields hold the values RDatosDocSalida extracts, so code outside the routine can read
''' them once the call returns.
''' </summary>
Module RecuperarDatosXML
    ''' <summary>
    ''' Numeric RUT taken from row 0 of Tables(3). It is set by branches 201, 203, 104 and 301, and
    ''' by Case Else. Case Else writes 0 when the column is DBNull. No failure path resets it.
    ''' </summary>
    Public rutfirmante As Integer
    ''' <summary>
    ''' Buyer RUT from row 1 of Tables(3). Only branch 203 assigns it, and that branch sets it to 0
    ''' when the response code is not "0".
    ''' </summary>
    Public rutcomprador As Integer
    ''' <summary>
    ''' Check digit that pairs with rutfirmante, read from the same row by the same branches. Case
    ''' Else writes an empty string when the column is DBNull.
    ''' </summary>
    Public digfirmante As String
    ''' <summary>
    ''' Buyer check digit from row 1 of Tables(3). It is written only by branch 203, and cleared to
    ''' an empty string when that call fails.
    ''' </summary>
    Public digcomprador As String
    ''' <summary>
    ''' Assigned only by type 203, from row 1 of the firmante table, or cleared when that call fails.
    ''' </summary>
    Public nombrefirmantecomprador As String
    ''' <summary>
    ''' Only branch 203 gives this a real value, from Tables(1) row 0. Every branch except 506 and
    ''' 103 resets it to an empty string, so after those two it keeps its previous contents.
    ''' </summary>
    Public comprador_contrato_numero As String
    ''' <summary>
    ''' Follows the same reset pattern as comprador_contrato_numero. The value is stored as whatever
    ''' string the column holds, without any date parsing.
    ''' </summary>
    Public comprador_contrato_fecha As String

    ''' <summary>
    ''' tiposal selects the document-type branch, and CodigoAdu is the document code sent to the
    ''' service. Nothing is returned: the results are the written file and the updated module
    ''' fields. Exceptions from the service call, the file I/O or a missing table or row are not
    ''' caught here.
    ''' </summary>
    Sub RDatosDocSalida(ByVal tiposal As Integer, ByVal CodigoAdu As String)
        Dim archivosalida As String
        Dim archivo As String
        ' Example: tiposal 203 reads both signer rows and the contract fields, while tiposal 999
        ' falls to Case Else, which only reads row 0 and guards against empty tables and DBNull.
        Select Case tiposal

            ' Fills only the first signer and clears the contract fields, because this type's
            ' branch reads no contract data.
            Case 201
                'Nomina de Seleccion

                archivosalida = ""


                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim PrefacturasResp As New WSEmisionDocumentos.exportarDocumentoResponse1
                ' A new client is created for each call and closed right after its single request,
                ' so no channel outlives the routine.
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim PrefacturasRe As New WSEmisionDocumentos.exportarDocumentoRequest

                ' This call comes before mtoken is read below, so whatever it leaves in mtoken is
                ' what goes into the request.
                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    ' Under the usual XmlSerializer Specified convention, True makes versionDoc =
                    ' 1 go out in the request. Branches 506 and 103 set it to False, so the
                    ' element is left out even though versionDoc is still assigned.
                    .versionDocSpecified = True 'NUEVO DOCUMENTO NOMINA
                    .versionDoc = 1
                End With

                With PrefacturasRe
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                ' If the call throws and the channel ends up Faulted, the Finally block uses Abort
                ' instead of Close, because Close throws on a faulted channel. The original
                ' exception still propagates after the Finally block runs.
                Try
                    PrefacturasResp = proxy.exportarDocumento(PrefacturasRe)
                Finally
                    If proxy.State = System.ServiceModel.CommunicationState.Faulted Then
                        proxy.Abort()
                    Else
                        proxy.Close()
                    End If
                End Try

                ' "0" is the only code treated as success. Any other value shows resMensaje in a
                ' message box, and no file is written.
                If PrefacturasResp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter

                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    ' FileMode.Create truncates any earlier exporta.xml, so each call replaces the
                    ' previous document. The C:\xml folder must already exist, or File.Open
                    ' throws.
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\exporta.xml", IO.FileMode.Create))
                    miFichero.Write(PrefacturasResp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivosalida = "c:\xml\exporta.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"
                    opfile.Filter = "Archivos|*.xml"
                    opfile.Title = "Selecione Archivo"

                    Dim dstmp2 As New DataSet

                    Dim wk As System.IO.StreamReader

                    ' The file that was just written is read back as text and then parsed from
                    ' memory through a StringReader.
                    wk = New System.IO.StreamReader(archivosalida)
                    archivo = wk.ReadToEnd()
                    wk.Close()
                    Dim sreader As System.IO.StringReader = New System.IO.StringReader(archivo)
                    ' Without a schema, ReadXml infers its tables from the element structure, with
                    ' String columns. Tables(1) and Tables(3) therefore depend on the order of
                    ' nested elements in the returned document, and a document with fewer nested
                    ' elements makes these indexes throw.
                    dstmp2.ReadXml(sreader)

                    ' The string column is converted to Integer implicitly: "12345678" becomes
                    ' 12345678. A DBNull or non-numeric value throws InvalidCastException.
                    rutfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero")
                    digfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv")
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                    wk.Close()
                Else
                    ' On failure only the contract fields are cleared. rutfirmante and digfirmante
                    ' keep the values from an earlier call.
                    MsgBox(PrefacturasResp.respuesta.resMensaje)
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""

                End If

            ' Needs at least two rows in Tables(3): row 0 is read as the signer and row 1 as the
            ' buyer. With a single row, Rows(1) throws.
            Case 203
                'Autorizacion de Salida

                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim PrefacturasResp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim PrefacturasRe As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = True 'NUEVA VERSION
                    .versionDoc = 1
                End With

                With PrefacturasRe
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                ' The call and Close run without a Try, so an exception from exportarDocumento
                ' propagates before Close is reached.
                PrefacturasResp = proxy.exportarDocumento(PrefacturasRe)
                proxy.Close()

                If PrefacturasResp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter

                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\exporta.xml", IO.FileMode.Create))
                    miFichero.Write(PrefacturasResp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivosalida = "c:\xml\exporta.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"
                    opfile.Filter = "Archivos|*.xml"
                    opfile.Title = "Selecione Archivo"

                    Dim dstmp2 As New DataSet

                    Dim wk As System.IO.StreamReader

                    wk = New System.IO.StreamReader(archivosalida)
                    archivo = wk.ReadToEnd()
                    wk.Close()
                    Dim sreader As System.IO.StringReader = New System.IO.StringReader(archivo)
                    dstmp2.ReadXml(sreader)

                    rutfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero")
                    ' Row 1 supplies every buyer field: RUT, check digit and name.
                    rutcomprador = dstmp2.Tables(3).Rows(1).Item("firmante_rut_numero")

                    digfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv")
                    digcomprador = dstmp2.Tables(3).Rows(1).Item("firmante_rut_dv")

                    nombrefirmantecomprador = dstmp2.Tables(3).Rows(1).Item("firmante_nombre")

                    ' An element missing from the returned XML leaves DBNull in the inferred
                    ' column, which becomes an empty string here instead of failing the string
                    ' assignment.
                    If IsDBNull(dstmp2.Tables(1).Rows(0).Item("contrato_deposito_numero")) Then
                        comprador_contrato_numero = ""
                    Else
                        comprador_contrato_numero = dstmp2.Tables(1).Rows(0).Item("contrato_deposito_numero")
                    End If
                    If IsDBNull(dstmp2.Tables(1).Rows(0).Item("contrato_deposito_fecha")) Then
                        comprador_contrato_fecha = ""
                    Else
                        comprador_contrato_fecha = dstmp2.Tables(1).Rows(0).Item("contrato_deposito_fecha")
                    End If
                    wk.Close()

                Else
                    ' Clears every buyer and contract field so stale values from an earlier
                    ' document are not kept. The signer fields are left as they were.
                    MsgBox(PrefacturasResp.respuesta.resMensaje)
                    rutcomprador = 0
                    digcomprador = ""
                    nombrefirmantecomprador = ""
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                End If


            ' Only saves the document and records its path. No DataSet is loaded and no signer or
            ' contract field is touched.
            Case 506
                'Traspaso de Mercancia y Transferencia de Deposito

                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim Resp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim Req As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    ' False leaves versionDoc out of the request under the Specified convention,
                    ' even though the next line still sets it.
                    .versionDocSpecified = False 'NUEVA VERSION; EL VALOR DEBE SER "FALSO"
                    .versionDoc = 1
                End With

                With Req
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With


                archivo = ""
                Resp = proxy.exportarDocumento(Req)
                proxy.Close()

                If Resp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter
                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    ' Writes to importa.xml rather than exporta.xml, so this file does not collide
                    ' with the one the parsing branches use.
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\importa.xml", IO.FileMode.Create))
                    miFichero.Write(Resp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    ' archivo_traspaso is updated only on success, so after a failed call it still
                    ' points to the previous file.
                    archivo_traspaso = "c:\xml\importa.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"

                Else
                    MsgBox(Resp.respuesta.resMensaje)

                End If


            ' Behaves like 506: versionDoc is left unspecified, the payload goes to importa.xml
            ' and archivo_traspaso gets the path, and no field is parsed.
            Case 103
                'ARCHIVO IMPORTACION

                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim Resp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim Req As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = False
                    .versionDoc = 1
                End With

                With Req
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With


                archivo = ""
                Resp = proxy.exportarDocumento(Req)
                proxy.Close()

                If Resp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter
                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\importa.xml", IO.FileMode.Create))
                    miFichero.Write(Resp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivo_traspaso = "c:\xml\importa.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"

                Else
                    MsgBox(Resp.respuesta.resMensaje)

                End If


            ' Like 506, except that versionDoc is sent, and the contract fields are cleared after
            ' the If whether or not the call succeeded.
            Case 101
                'Aviso de Ingreso
                archivosalida = ""
                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim Resp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim Req As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = True 'NUEVA VERSION 
                    .versionDoc = 1
                End With

                With Req
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                Resp = proxy.exportarDocumento(Req)
                proxy.Close()

                If Resp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter
                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\importa.xml", IO.FileMode.Create))
                    miFichero.Write(Resp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivo_traspaso = "c:\xml\importa.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"

                Else
                    MsgBox(Resp.respuesta.resMensaje)

                End If
                comprador_contrato_numero = ""
                comprador_contrato_fecha = ""

            ' Like 201, but it also reads procedencia_codigo from Tables(1) row 0 into
            ' mprocedencia.
            Case 104
                'ARCHIVO EXPORTACION

                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim PrefacturasResp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim PrefacturasRe As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = True 'NUEVA VERSION     
                    .versionDoc = 1
                End With

                With PrefacturasRe
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                PrefacturasResp = proxy.exportarDocumento(PrefacturasRe)
                proxy.Close()

                If PrefacturasResp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter

                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\exporta.xml", IO.FileMode.Create))
                    miFichero.Write(PrefacturasResp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivosalida = "c:\xml\exporta.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"
                    opfile.Filter = "Archivos|*.xml"
                    opfile.Title = "Selecione Archivo"

                    Dim dstmp2 As New DataSet

                    Dim wk As System.IO.StreamReader

                    wk = New System.IO.StreamReader(archivosalida)
                    archivo = wk.ReadToEnd()
                    Dim sreader As System.IO.StringReader = New System.IO.StringReader(archivo)
                    dstmp2.ReadXml(sreader)
                    ' ToString turns a DBNull column into an empty string, so a missing
                    ' procedencia_codigo does not throw here.
                    mprocedencia = dstmp2.Tables(1).Rows(0).Item("procedencia_codigo").ToString
                    rutfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero")
                    digfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv")
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                    wk.Close()
                Else
                    MsgBox(PrefacturasResp.respuesta.resMensaje)

                End If
                ' Repeats the clearing on both paths, so the contract fields are empty after every
                ' 104 call.
                comprador_contrato_numero = ""
                comprador_contrato_fecha = ""


            ' Same flow as 201: one signer row and cleared contract fields. The service call here
            ' is not wrapped in Try/Finally.
            Case 301
                ' ARCHIVO DECLARACION SALIDA

                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim PrefacturasResp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim PrefacturasRe As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = True 'DV - 3
                    .versionDoc = 1
                End With

                With PrefacturasRe
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                PrefacturasResp = proxy.exportarDocumento(PrefacturasRe)
                proxy.Close()

                If PrefacturasResp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter

                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\exporta.xml", IO.FileMode.Create))
                    miFichero.Write(PrefacturasResp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivosalida = "c:\xml\exporta.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"
                    opfile.Filter = "Archivos|*.xml"
                    opfile.Title = "Selecione Archivo"

                    Dim dstmp2 As New DataSet

                    Dim wk As System.IO.StreamReader

                    wk = New System.IO.StreamReader(archivosalida)
                    archivo = wk.ReadToEnd()
                    Dim sreader As System.IO.StringReader = New System.IO.StringReader(archivo)
                    dstmp2.ReadXml(sreader)

                    rutfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero")

                    digfirmante = dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv")

                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""

                    wk.Close()

                Else
                    MsgBox(PrefacturasResp.respuesta.resMensaje)
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                End If


            ' Handles any tiposal not listed above. It is the only parsing branch that checks the
            ' row count and DBNull before reading.
            Case Else
                archivosalida = ""

                Dim depoimport As New WSEmisionDocumentos.exportarDocumento
                Dim PrefacturasResp As New WSEmisionDocumentos.exportarDocumentoResponse1
                Dim proxy As New WSEmisionDocumentos.EmisionClient()
                Dim PrefacturasRe As New WSEmisionDocumentos.exportarDocumentoRequest

                Call obtenerToken(musuario, rutusuario, digusuario, passsve, rutAgente, digAgente)

                With depoimport
                    .codigoAduaneroDoc = CodigoAdu
                    .versionDocSpecified = True 'DV - 3
                    .versionDoc = 1
                End With

                With PrefacturasRe
                    .exportarDocumento = depoimport
                    .token = mtoken
                End With

                archivo = ""
                PrefacturasResp = proxy.exportarDocumento(PrefacturasRe)
                proxy.Close()

                If PrefacturasResp.respuesta.resCodigo = "0" Then
                    Dim miFichero As System.IO.BinaryWriter

                    Dim RutaApp As String = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
                    miFichero = New System.IO.BinaryWriter(System.IO.File.Open("C:\xml\exporta.xml", IO.FileMode.Create))
                    miFichero.Write(PrefacturasResp.exportarDocumentoResponse.[return])
                    miFichero.Close()
                    miFichero = Nothing
                    archivosalida = "c:\xml\exporta.xml"
                    Dim opfile As New OpenFileDialog
                    opfile.InitialDirectory = "c:\xml"
                    opfile.Filter = "Archivos|*.xml"
                    opfile.Title = "Selecione Archivo"

                    Dim dstmp2 As New DataSet

                    Dim wk As System.IO.StreamReader

                    wk = New System.IO.StreamReader(archivosalida)
                    archivo = wk.ReadToEnd()
                    Dim sreader As System.IO.StringReader = New System.IO.StringReader(archivo)
                    dstmp2.ReadXml(sreader)

                    ' If Tables(3) exists but has no rows, rutfirmante and digfirmante keep their
                    ' earlier values. If the table itself is missing, the index still throws.
                    If dstmp2.Tables(3).Rows.Count > 0 Then
                        ' IIf evaluates both arguments before choosing one, and it returns Object.
                        ' A DBNull column yields 0, while a string such as "12345678" is converted
                        ' to 12345678 on assignment.
                        rutfirmante = IIf(IsDBNull(dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero")), 0, dstmp2.Tables(3).Rows(0).Item("firmante_rut_numero"))
                        digfirmante = IIf(IsDBNull(dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv")), "", dstmp2.Tables(3).Rows(0).Item("firmante_rut_dv"))
                        comprador_contrato_numero = ""
                        comprador_contrato_fecha = ""
                    End If
                    ' Runs whether or not the row check passed, so the contract fields always end
                    ' up empty on this path.
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                    wk.Close()
                Else
                    ' On failure rutfirmante and digfirmante are left unchanged. Only the contract
                    ' fields are reset.
                    MsgBox(PrefacturasResp.respuesta.resMensaje)
                    comprador_contrato_numero = ""
                    comprador_contrato_fecha = ""
                End If


        End Select

    End Sub


End Module
End Namespace
