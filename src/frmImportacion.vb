Imports System.Data.SqlClient

Namespace Renvalio
''' <summary>
''' Brings a transfer (document 506) from the SVE by its customs code and enters its items into the
''' balances of the chosen warehouse, one zeta an item.
''' </summary>
Public Class frmImportacion
    ''' <summary>
    ''' Cargar sets these three fields and Ingresar reads them; items stays Nothing until a document
    ''' has loaded, and BtoIngresar_Click checks for that.
    ''' </summary>
    Dim numeroVisacion As Integer
    Dim fechaVisacion As Date
    Dim items As DataTable

    Protected Overridable ReadOnly Property TipoDocumento() As Integer
        Get
            Return 506
        End Get
    End Property

    Private Sub frmImportacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Using cn As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("modulos", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@xbusq", 1)
            cmd.Parameters.AddWithValue("@empresa", rutusuario)
            dt.Load(cmd.ExecuteReader)
        End Using
        ' The selected "bodega" value of this list becomes @xBodega for every item that Ingresar
        ' enters.
        CboBodega.DataSource = dt
        CboBodega.DisplayMember = "descrip"
        CboBodega.ValueMember = "bodega"
    End Sub

    Private Sub BtoImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoImportar.Click
        Try
            ' RDatosDocSalida names the file it saved only when the SVE hands the document over.
            archivo_traspaso = ""
            RecuperarDatosXML.RDatosDocSalida(TipoDocumento, Txtcodigo.Text.Trim)
            ' When no file is named, the grid and any earlier items stay as they were.
            If archivo_traspaso <> "" Then Cargar(archivo_traspaso)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the saved document: the visa number and date of its header and a row an item, with the
    ''' product code and description of descriptors 23 and 1, as frmProductos stores them.
    ''' </summary>
    Public Sub Cargar(ByVal archivo As String)
        Dim texto As String = IO.File.ReadAllText(archivo)
        ' A BinaryWriter puts the length of the text before the XML.
        Dim doc As XDocument = XDocument.Parse(texto.Substring(texto.IndexOf("<")))
        ' Val gives 0 for an empty or non-numeric value, while XmlConvert.ToDateTime throws on an
        ' empty date, so a missing date stops the load.
        numeroVisacion = Val(Valor(doc.Root, "numero_visacion"))
        fechaVisacion = Xml.XmlConvert.ToDateTime(Valor(doc.Root, "fecha_visacion"), Xml.XmlDateTimeSerializationMode.Unspecified)
        items = New DataTable("item")
        items.Columns.Add("item", GetType(Integer))
        For Each c As String In New String() {"codigo", "descrip", "arancel", "umed"}
            items.Columns.Add(c)
        Next
        For Each c As String In New String() {"uset", "cantidad", "cifuni", "ingreso"}
            items.Columns.Add(c, GetType(Double))
        Next
        ' Elementos searches all descendants, so items are found at any depth, and Valor below
        ' takes the first match beneath each item.
        For Each it As XElement In Elementos(doc.Root, "item")
            Dim des As IEnumerable(Of XElement) = Elementos(it, "descriptor")
            ' The values go in the column order built above, and an empty nro_item cannot fill the
            ' Integer column, so Rows.Add throws.
            items.Rows.Add(Valor(it, "nro_item"), Descriptor(des, 23), Descriptor(des, 1), Valor(it, "arancel_codigo"), Valor(it, "unidad_medida_sigla"),
                           Val(Valor(it, "unidades_set")), Val(Valor(it, "cantidad")), Val(Valor(it, "valor_cif_unitario")), Val(Valor(it, "valor_ingreso_unitario")))
        Next
        Datadetalle.DataSource = items
    End Sub

    ''' <summary>
    ''' Matching on LocalName ignores XML namespaces, and the query runs again each time it is
    ''' enumerated.
    ''' </summary>
    Shared Function Elementos(ByVal padre As XElement, ByVal nombre As String) As IEnumerable(Of XElement)
        Return padre.Descendants().Where(Function(x) x.Name.LocalName = nombre)
    End Function

    Shared Function Valor(ByVal padre As XElement, ByVal nombre As String) As String
        Dim x As XElement = Elementos(padre, nombre).FirstOrDefault()
        ' Absent elements give "", which Val turns into 0 for the numeric columns.
        Return If(x Is Nothing, "", x.Value.Trim)
    End Function

    ''' <summary>
    ''' Returns the value of the first descriptor whose code equals codigo; for example, a
    ''' descriptor_codigo of "23" supplies the product code.
    ''' </summary>
    Shared Function Descriptor(ByVal descriptores As IEnumerable(Of XElement), ByVal codigo As Integer) As String
        For Each d As XElement In descriptores
            If Val(Valor(d, "descriptor_codigo")) = codigo Then Return Valor(d, "descriptor_valor")
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Enters every item, all or none, as zeta "document-item" (506-17-123456-001). The database
    ''' refuses a zeta already entered.
    ''' </summary>
    Public Sub Ingresar()
        Using cn As SqlConnection = getConnection()
            ' If any insert throws, Commit is never reached, and closing the connection at End
            ' Using rolls back the open transaction.
            Dim tr As SqlTransaction = cn.BeginTransaction()
            For Each d As DataRow In items.Rows
                Dim cmd As New SqlCommand("ingreso_zeta_saldos", cn, tr)
                cmd.CommandType = CommandType.StoredProcedure
                ' The zeta is built from Txtcodigo as it reads at entry time, not at load time;
                ' for example, item 12 adds "-012".
                Dim p As Object(,) = {{"@xNroint", numeroVisacion}, {"@xNrovis", numeroVisacion}, {"@xFecha", fechaVisacion},
                    {"@xFechavis", fechaVisacion}, {"@xTipdoc", TipoDocumento}, {"@xAno", Year(fechaVisacion)}, {"@xItem", d("item")},
                    {"@xSaldoini", d("cantidad")}, {"@xSaldodoc", d("cantidad")}, {"@xSaldofis", d("cantidad")}, {"@xCifuni", d("cifuni")},
                    {"@xCosto", d("cifuni")}, {"@precio", d("cifuni")}, {"@xCifpesos", d("ingreso")}, {"@xCostopes", 0},
                    {"@xCodigo", d("codigo")}, {"@xDescrip", d("descrip")}, {"@xUmed", d("umed")}, {"@xUset", d("uset")},
                    {"@xCodara", d("arancel")}, {"@xBodega", CboBodega.SelectedValue}, {"@xdolar", mdolar},
                    {"@xzeta", Txtcodigo.Text.Trim & "-" & Format(d("item"), "000")}, {"@prove", 0}, {"@doc", 1}}
                ' GetUpperBound(0) is the last pair's index, so each name and value pair becomes
                ' one parameter.
                For i As Integer = 0 To p.GetUpperBound(0)
                    cmd.Parameters.AddWithValue(p(i, 0), p(i, 1))
                Next
                cmd.ExecuteNonQuery()
            Next
            tr.Commit()
        End Using
    End Sub

    Private Sub BtoIngresar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoIngresar.Click
        ' Nothing has been loaded yet, so there is nothing to enter.
        If items Is Nothing Then Exit Sub
        Try
            Ingresar()
            MsgBox("Documento Ingresado... ", MsgBoxStyle.Information, "Ingreso")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub BtoSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtoSalir.Click
        Me.Close()
    End Sub
End Class
End Namespace
