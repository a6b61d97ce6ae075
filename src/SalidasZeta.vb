' Appends XML documents to a file and imports sales documents into SQL Server. Unir loads a target
' file, or starts from an empty Documents root, then adds another document's root element under it
' and saves. VentasGalpon.ImportarVentas deserializes a list of DocumentoVenta from a file and
' shows it in frmListadoVentas. The form's ContinueEvent sets the shared continuar flag while the
' dialog is open. If the flag is True, GuardarVentas saves each sale through GuardarVenta, which
' skips existing sales and writes a header row and its detail rows in one transaction.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports Renvalio.Garsaro_sve
Imports System.Xml
Namespace Renvalio
Public Class Unir
    ''' <summary>
    ''' Result: strFile holds its previous root children plus a deep copy of the given document's
    ''' root. For example, &lt;Documents&gt;&lt;A/&gt;&lt;/Documents&gt; plus a document rooted at
    ''' &lt;B/&gt; becomes &lt;Documents&gt;&lt;A/&gt;&lt;B/&gt;&lt;/Documents&gt;.
    ''' </summary>
    Public Sub UnirXML(ByVal strFile_sve As XmlDocument, ByVal strFile As String)
        Dim strFile2 As String = strFile
        Dim strFuente As String = strFile
        ' PreserveWhitespace keeps the existing file's formatting when it is loaded and saved
        ' again.
        Dim objDoc As New XmlDocument With {.PreserveWhitespace = True}
        Try
            If System.IO.File.Exists(strFuente.Replace("\", "/")) Then
                objDoc.Load(strFuente)
            Else
                ' A missing file starts a new collection, so the first call creates the file with
                ' one child.
                objDoc.LoadXml("<Documents></Documents>")
            End If

        Catch ex As Exception
            ' Any load error, such as malformed XML in an existing file, ends the method before
            ' the save, so the file stays unchanged.
            MsgBox("Error, no existe archivo creado")
            Exit Sub
        End Try
        ' A node from another XmlDocument must be imported before AppendChild accepts it; True
        ' copies the whole subtree.
        Dim objNodoImportado As XmlNode = objDoc.ImportNode(strFile_sve.DocumentElement, True)
        objDoc.DocumentElement.AppendChild(objNodoImportado)
        ' Saves over the same path it loaded from, replacing the whole file.
        objDoc.Save(strFuente)
    End Sub
End Class
Public Class VentasGalpon

    ''' <summary>
    ''' WithEvents lets the Handles clause on formZeta_ZetaSelected subscribe to the form held here.
    ''' </summary>
    Dim WithEvents listado As frmListadoVentas
    ''' <summary>
    ''' Set only by the dialog's ContinueEvent; it decides whether ImportarVentas writes anything.
    ''' </summary>
    Dim continuar As Boolean = False
    Public Function ImportarVentas(ByVal archivo As String) As Boolean
        Dim importado As Boolean = False
        Try
            ' The file's root must be the serialized list, which by default is an
            ' ArrayOfDocumentoVenta element.
            Dim deserializer As New XmlSerializer(GetType(List(Of Renvalio.DocumentoVenta)))

            Dim ventas As List(Of Renvalio.DocumentoVenta)
            ' FileMode.Open throws if the file is missing; the Catch below turns that into a False
            ' result.
            Using readFileStream = New System.IO.FileStream(archivo, System.IO.FileMode.Open)
                ventas = CType(deserializer.Deserialize(readFileStream), List(Of Renvalio.DocumentoVenta))
            End Using
            listado = New frmListadoVentas(ventas)
            ' The dialog is modal, so the event handler has already run, or not, by the time
            ' continuar is read.
            listado.ShowDialog()
            If continuar Then
                If GuardarVentas(ventas) Then
                    importado = True
                End If
            End If
        Catch ex As Exception
            ' Deserialization, file and dialog errors all end here; failed database writes come
            ' back from GuardarVentas as False instead.
            importado = False
        End Try
        ' This message appears on every path, including after a caught exception or a cancelled
        ' dialog.
        MsgBox("Carga Completada", MsgBoxStyle.Exclamation, "Importación Ventas")
        ' Reset so the next import does not reuse this dialog's choice.
        continuar = False
        Return importado
    End Function
    ''' <summary>
    ''' Returns True both when the sale is inserted and when it already exists (same CodigoBodega
    ''' and IdDoc), so re-importing a file skips rows already stored.
    ''' </summary>
    Private Function GuardarVenta(ByRef venta As DocumentoVenta) As Boolean
        Dim con As SqlConnection = getConnection()
        Dim cmd As New SqlCommand
        Dim trans As SqlTransaction
        Try
            cmd.Connection = con
            ' The lookup runs on its own connection before the transaction starts, so it is not
            ' part of the transaction.
            If Not ExisteVenta(venta.CodigoBodega, venta.IdDoc) Then
                cmd.CommandText = "INSERT INTO MOD_DOCVTA (ID_DOC,ID_TIPODOC,RUT,NUMERO_DOC,FECHA_DOC,COD_VENDEDOR,INCLUYE_IVA,COMENTARIO_DOC,NETO_DOC,IVA_DOC,TOTAL_DOC,CIF_DOC,IMPUESTOCIF_DOC,NULO_DOC,CODIGO_BODEGA,IVA_DIA_DOC,NOMBRE_CLIENTE,DIRECCION_CLIENTE,USD_DOC)  " & _
                " VALUES (@ID_DOC,@ID_TIPODOC,@RUT,@NUMERO_DOC,@FECHA_DOC,@COD_VENDEDOR,@INCLUYE_IVA,@COMENTARIO_DOC,@NETO_DOC,@IVA_DOC,@TOTAL_DOC,@CIF_DOC,@IMPUESTOCIF_DOC,@NULO_DOC,@CODIGO_BODEGA,@IVA_DIA_DOC,@NOMBRE_CLIENTE,@DIRECCION_CLIENTE,@USD_DOC)"
                cmd.Parameters.AddWithValue("@ID_DOC", venta.IdDoc)
                cmd.Parameters.AddWithValue("@ID_TIPODOC", venta.CodTipoDocumento)
                ' VB string comparison treats Nothing as equal to String.Empty, so both an empty
                ' and a missing RUT, name or address are stored as NULL.
                cmd.Parameters.AddWithValue("@RUT", If(venta.RutCliente <> String.Empty, venta.RutCliente, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@NOMBRE_CLIENTE", If(venta.Nombre <> String.Empty, venta.Nombre, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@DIRECCION_CLIENTE", If(venta.Direccion <> String.Empty, venta.Direccion, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@NUMERO_DOC", venta.NumeroDocumento)
                cmd.Parameters.AddWithValue("@FECHA_DOC", venta.FechaEmision)
                cmd.Parameters.AddWithValue("@COD_VENDEDOR", venta.CodVendedor)
                cmd.Parameters.AddWithValue("@INCLUYE_IVA", venta.IncluyeIva)
                cmd.Parameters.AddWithValue("@COMENTARIO_DOC", venta.Comentario)
                cmd.Parameters.AddWithValue("@NETO_DOC", venta.Neto)
                cmd.Parameters.AddWithValue("@IVA_DOC", venta.Iva)
                cmd.Parameters.AddWithValue("@TOTAL_DOC", venta.Total)
                cmd.Parameters.AddWithValue("@CIF_DOC", venta.TotalCif)
                cmd.Parameters.AddWithValue("@IMPUESTOCIF_DOC", venta.ImpuestoLeyCif)
                cmd.Parameters.AddWithValue("@NULO_DOC", venta.Nulo)
                cmd.Parameters.AddWithValue("@CODIGO_BODEGA", venta.CodigoBodega)
                cmd.Parameters.AddWithValue("@IVA_DIA_DOC", venta.ValorIva)
                cmd.Parameters.AddWithValue("@USD_DOC", venta.Dolar)


                ' The header insert and every detail insert share this transaction, so the
                ' database keeps a sale only with all of its details.
                trans = cmd.Connection.BeginTransaction
                Using trans
                    Try
                        cmd.Transaction = trans
                        cmd.ExecuteNonQuery()
                        ' Detail lines are numbered from 1 in list order; a sale with three
                        ' details gets ID_DETALLE 1, 2 and 3.
                        Dim iDetalle As Integer = 1
                        'Detalles Documento
                        For Each detalle As DocumentoVentaDetalle In venta.Detalles
                            ' Copies the header keys into each detail so its row points to the
                            ' header row just inserted.
                            detalle.IdDoc = venta.IdDoc
                            detalle.CodigoBodega = venta.CodigoBodega
                            detalle.IdDetalle = iDetalle
                            GuardarDetalleDocumentoVenta(detalle, trans)
                            iDetalle = iDetalle + 1
                        Next
                        ' The commit happens only after every detail insert has succeeded.
                        cmd.Transaction.Commit()
                    Catch ex As Exception
                        ' The rollback also removes the header row; the rethrow reaches the outer
                        ' Catch, which reports False.
                        cmd.Transaction.Rollback()
                        Throw ex

                    End Try
                End Using
            End If


        Catch ex As Exception
            con.Close()
            Return False
        Finally

            con.Close()
        End Try
        ' Also reached when the sale already existed and nothing was written.
        Return True
    End Function
    ''' <summary>
    ''' Marks a stored sale as void by setting NULO_DOC to 1 for the matching warehouse code and
    ''' document id.
    ''' </summary>
    Private Function AnularVenta(ByVal venta As DocumentoVenta)
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = con
            cmd.CommandText = "UPDATE MOD_DOCVTA SET NULO_DOC = @NULO_DOC WHERE ID_DOC = @ID_DOC AND CODIGO_BODEGA = @BODEGA "
            cmd.Parameters.AddWithValue("@BODEGA", venta.CodigoBodega)
            cmd.Parameters.AddWithValue("@ID_DOC", venta.IdDoc)
            cmd.Parameters.AddWithValue("@NULO_DOC", 1)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            con.Close()
            Return False
        Finally
            con.Close()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Uses the caller's transaction and its connection and does not open or close anything itself;
    ''' any error is rethrown, so the caller's rollback handles it.
    ''' </summary>
    Private Function GuardarDetalleDocumentoVenta(ByRef detalle As DocumentoVentaDetalle, ByRef trans As SqlTransaction) As Boolean
        Dim cmd As New SqlCommand
        Try

            cmd.CommandText = "INSERT INTO MOD_DETALLEDOCVTA (ID_DOC,CODIGO_BODEGA,ID_DETALLE,CODIGO_PRODUCTO,CANTIDAD_DETALLE,PRECIO_UNI,UNIDAD_DETALLE,DESCRIPCION_DETALLE,CIF_UNI,ZETA_DETALLE,SUBTOTAL_DETALLE,SUBCIF_DETALLE)" & _
            " VALUES (@ID_DOC,@CODIGO_BODEGA,@ID_DETALLE,@CODIGO_PRODUCTO,@CANTIDAD_DETALLE,@PRECIO_UNI,@UNIDAD_DETALLE,@DESCRIPCION_DETALLE,@CIF_UNI,@ZETA_DETALLE,@SUBTOTAL_DETALLE,@SUBCIF_DETALLE)"
            cmd.Parameters.AddWithValue("@ID_DOC", detalle.IdDoc)
            cmd.Parameters.AddWithValue("@CODIGO_BODEGA", detalle.CodigoBodega)
            cmd.Parameters.AddWithValue("@ID_DETALLE", detalle.IdDetalle)
            cmd.Parameters.AddWithValue("@CODIGO_PRODUCTO", detalle.CodigoProducto)
            cmd.Parameters.AddWithValue("@CANTIDAD_DETALLE", detalle.Cantidad)
            cmd.Parameters.AddWithValue("@PRECIO_UNI", detalle.PrecioUnitario)
            cmd.Parameters.AddWithValue("@UNIDAD_DETALLE", detalle.Unidad)
            cmd.Parameters.AddWithValue("@DESCRIPCION_DETALLE", detalle.Descripcion)
            cmd.Parameters.AddWithValue("@CIF_UNI", detalle.CifUnitario)
            cmd.Parameters.AddWithValue("@ZETA_DETALLE", detalle.DocumentoZeta)
            cmd.Parameters.AddWithValue("@SUBTOTAL_DETALLE", detalle.Precio)
            cmd.Parameters.AddWithValue("@SUBCIF_DETALLE", detalle.Cif)

            cmd.Connection = trans.Connection
            cmd.Transaction = trans
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex

        End Try
        Return True
    End Function
    ''' <summary>
    ''' The modulo argument is matched against CODIGO_BODEGA; the result is True when at least one
    ''' row has that warehouse code and document id.
    ''' </summary>
    Private Function ExisteVenta(ByVal modulo As Integer, ByVal id As Integer) As Boolean
        Dim con As SqlConnection = getConnection()
        Dim cmd As New SqlCommand
        Dim dr As SqlDataReader
        Dim ok As Boolean = False
        cmd.Connection = con
        cmd.CommandText = "SELECT TOP 1 * FROM MOD_DOCVTA WHERE CODIGO_BODEGA = @BODEGA AND ID_DOC = @ID_DOC"
        cmd.Parameters.AddWithValue("@BODEGA", modulo)
        cmd.Parameters.AddWithValue("@ID_DOC", id)
        ' The reader runs outside the Try, so a query error reaches the caller, where
        ' GuardarVenta's Catch turns it into False.
        dr = cmd.ExecuteReader()
        Try
            ok = dr.HasRows
        Catch ex As Exception
            con.Close()
            ok = False
        Finally

            con.Close()
        End Try
        Return ok
    End Function
    ''' <summary>
    ''' Stops at the first sale that fails. Earlier sales were committed in their own transactions
    ''' and stay saved, so a retry skips them through ExisteVenta.
    ''' </summary>
    Private Function GuardarVentas(ByRef ventas As List(Of DocumentoVenta)) As Boolean
        For Each ven As DocumentoVenta In ventas
            If Not GuardarVenta(ven) Then Return False
        Next
        Return True

    End Function

    ''' <summary>
    ''' The parameter shadows the field, so Me is needed to store the form's choice.
    ''' </summary>
    Private Sub formZeta_ZetaSelected(ByVal continuar As Boolean) Handles listado.ContinueEvent
        Me.continuar = continuar
    End Sub
End Class
End Namespace
