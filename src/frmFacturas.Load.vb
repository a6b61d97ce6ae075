' Prepares the invoice entry form when it loads. If no customs dollar value is present, it warns
' the user and closes the form. Otherwise it resets the input fields to defaults and fills the
' read-only company fields from datos_emp. It then binds each lookup combo box to its own
' DataTable, loaded from a stored procedure or a plain query. A second connection serves only the
' company read and is closed right after it, while conn is reused for every lookup and closed at
' the end.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Namespace Renvalio
Partial Public Class frmFacturas
    Inherits System.Windows.Forms.Form

    Private Sub frmFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        funciones.buscarDolarAduanero()

        Dim dscomand As SqlCommand
        Dim p_fp As SqlCommand
        Dim p_mo As SqlCommand
        Dim p_avan As SqlCommand
        Dim p_tipos As SqlCommand
        Dim p_origen As SqlCommand
        Dim p_mone As SqlCommand
        Dim p_tramite As SqlCommand
        Dim dempre As SqlCommand
        Dim drempre As SqlDataReader
        Dim dsempre As DataSet
        Dim p_paises As SqlCommand
        Dim p_paises2 As SqlCommand
        Dim p_region As SqlCommand
        Dim p_vias As SqlCommand
        Dim p_zonasfra As SqlCommand
        Dim p_zonasext As SqlCommand
        Dim p_recintos As SqlCommand
        Dim p_adjuntos As SqlCommand
        Dim p_adunas As SqlCommand
        Dim p_bultos As SqlCommand
        Dim dtavanzadas As DataTable
        Dim dtordenes As DataTable
        Dim dtotipoPorte As DataTable
        Dim dtotipoMoneda As DataTable
        Dim dtotipoMoneda2 As DataTable
        Dim dtotipoTramite As DataTable
        Dim dtotipoPais As DataTable
        Dim dtotipoPais2 As DataTable
        Dim dtotipoRegion As DataTable
        Dim dtotipoPaisProced As DataTable
        Dim dtotipoRecintos As DataTable
        Dim dtotipoAdunas As DataTable
        Dim dtotipoZonasf As DataTable
        Dim dtotipoZonasext As DataTable
        Dim dtotiposVias As DataTable
        Dim dtotiposBultos As DataTable
        Dim dtDestino As DataTable
        Dim conn As SqlConnection
        Dim connEmp As SqlConnection
        Dim dtContenedor As DataTable
        Dim dsfactura As DataSet

        ' A zero mdolar_aduana ends the load early: the user is warned and the form closes before
        ' any field is reset or any lookup is run, so none of the steps below happen.
        If mdolar_aduana = 0 Then
            MsgBox("No existe Valor Dolar Aduanero del Mes en Curso, debe Ingresar", MsgBoxStyle.Critical, "Sistema")
            Me.Close()
            Exit Sub
        End If

        ' Cborecintos starts hidden, but it is still bound further down, so its list is filled
        ' even while it cannot be seen.
        tbpagina2.Enabled = False
        Cborecintos.Visible = False

        ' Numeric inputs start as "0" and only the resolution number starts empty.
        Txtnumresol.Text = ""
        Txtfactura.Text = "0"
        TxttotalUtm.Text = "0"
        Txtnumsii.Text = "0"
        Txtutm.Text = "0"
        txtcant.Text = "0"
        txtprecio.Text = "0"
        Txtvalflete.Text = "0"
        Txtvalfob.Text = "0"
        Txtvalseguro.Text = "0"
        Txtitemcliente.Text = "0"
        Txtuniset.Text = "0"
        txtCodplazo.Text = "0"
        Txtfolio.Text = "0"
        txtrutAdq.Text = "0"
        Txtfactura.Text = "0"

        dtotipoPais = New DataTable
        dtotipoPorte = New DataTable
        dtotipoMoneda = New DataTable
        dtotipoMoneda2 = New DataTable
        dtotipoPaisProced = New DataTable
        dtotipoRegion = New DataTable
        dtavanzadas = New DataTable
        dtotipoPais2 = New DataTable
        dtordenes = New DataTable
        dtotipoZonasf = New DataTable
        dtotipoZonasext = New DataTable
        dtotiposVias = New DataTable
        dtotipoRecintos = New DataTable
        dtotipoAdunas = New DataTable
        dtotipoTramite = New DataTable
        dtDestino = New DataTable
        dtContenedor = New DataTable
        dtotiposBultos = New DataTable


        ' This one connection serves every lookup below. ExecuteReader is called on it without any
        ' Open here, so the code relies on getConnection handing back an open connection.
        conn = getConnection()
        p_fp = New SqlCommand("forma_pagos", conn)
        p_tipos = New SqlCommand("busca_tipos", conn)
        p_origen = New SqlCommand("origen", conn)
        p_mone = New SqlCommand("moneda", conn)
        ' The two currency combos get separate commands and tables. Two combos bound to one
        ' DataTable would share a position in the form's BindingContext, so choosing a currency in
        ' one would also change the other.
        p_mo = New SqlCommand("moneda", conn)
        p_tramite = New SqlCommand("tramite", conn)
        dempre = New SqlCommand("datos_empresa", conn)
        p_region = New SqlCommand("region", conn)
        p_paises = New SqlCommand("paises", conn)
        p_paises2 = New SqlCommand("paises", conn)
        p_zonasfra = New SqlCommand("zonas_francas", conn)
        p_zonasext = New SqlCommand("zonas_extension", conn)
        p_vias = New SqlCommand("via_transportes", conn)
        p_recintos = New SqlCommand("recintos", conn)
        p_adjuntos = New SqlCommand("tiposAdjuntos", conn)
        p_adunas = New SqlCommand("adunas", conn)
        p_avan = New SqlCommand("avan", conn)
        p_bultos = New SqlCommand("tiposbultos", conn)
        dscomand = New SqlCommand
        dsempre = New DataSet
        dsfactura = New DataSet

        ' Company data is read on its own connection. Its reader and connection are both closed
        ' before the lookups start on conn.
        connEmp = getConnection()
        ' Sql is not declared in this method, so this assignment replaces a value that other code
        ' may also use.
        Sql = "Select * From datos_emp"
        drempre = execQuery(Sql, connEmp)
        ' The company fields are shown for reference only. Disabling them keeps the user from
        ' editing what was read from datos_emp.
        Txtnombreemp.Enabled = False
        Txtdiremp.Enabled = False
        Txtrut.Enabled = False
        Txtdigito.Enabled = False
        Txtcontrato.Enabled = False
        Datecontrato.Enabled = False

        ' Only the first row of datos_emp is used. If the table is empty, the fields keep their
        ' designer values and imley18211 and imiva are not assigned here. The rut, feccon, impley
        ' and iva columns must not be null, because CStr and CType throw on DBNull.
        If drempre.Read Then
            Txtnombreemp.Text = drempre("nombre").ToString.Trim
            Txtdiremp.Text = drempre("direccion").ToString.Trim
            Txtrut.Text = CStr(drempre("rut"))
            Txtdigito.Text = drempre("digv").ToString.Trim
            Txtcontrato.Text = drempre("numcon").ToString.Trim
            Datecontrato.Value = CType(drempre("feccon"), Date)
            ' imley18211 and imiva are declared outside this method, so other code on the form can
            ' read the rates loaded here.
            imley18211 = CType(drempre("impley"), Decimal)
            imiva = CType(drempre("iva"), Decimal)
        End If
        drempre.Close()
        connEmp.Close()

        Dim destCom As SqlCommand

        destCom = New SqlCommand

        destCom.Connection = conn
        destCom.CommandText = "select * from procedencias"

        dtDestino.TableName = "destino"
        ' DataTable.Load reads every row and closes the reader. This matters because a
        ' SqlConnection allows only one open reader at a time, so the next command on conn would
        ' fail if the reader stayed open.
        dtDestino.Load(destCom.ExecuteReader)

        ' DisplayMember and ValueMember must match column names in the result set exactly. Here
        ' Nombre is the shown text and sigla is what SelectedValue returns.
        With Me.CboDestino
            .DataSource = dtDestino
            .DisplayMember = "Nombre"
            .ValueMember = "sigla"
        End With


        p_fp.Connection = conn
        ' Without CommandType.StoredProcedure, the name forma_pagos would be sent as SQL text
        ' rather than run as a procedure. The same setting comes before every procedure call
        ' below.
        p_fp.CommandType = CommandType.StoredProcedure
        dtotipoPorte.TableName = "pagos"
        dtotipoPorte.Load(p_fp.ExecuteReader)
        With Me.Cboformasdepagos
            .DataSource = dtotipoPorte
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        p_avan.Connection = conn
        p_avan.CommandType = CommandType.StoredProcedure

        dtavanzadas.TableName = "avanzadas"
        dtavanzadas.Load(p_avan.ExecuteReader)
        With Me.CboAvanzadas
            .DataSource = dtavanzadas

            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Binding selects the first row by default. Setting SelectedValue to -1 clears that
            ' choice unless some row has codigo -1.
            .SelectedValue = -1
        End With


        p_adunas.Connection = conn
        p_adunas.CommandType = CommandType.StoredProcedure

        dtotipoAdunas.TableName = "aduadj"
        dtotipoAdunas.Load(p_adunas.ExecuteReader)
        With Me.CboAduana
            .DataSource = dtotipoAdunas

            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' The first customs office is preselected. SelectedIndex 0 needs at least one row in
            ' aduadj, or the assignment throws.
            .SelectedIndex = 0
        End With

        p_origen.Connection = conn
        p_origen.CommandType = CommandType.StoredProcedure

        dtotipoPais.TableName = "origenes"
        dtotipoPais.Load(p_origen.ExecuteReader)
        With Me.cboProcedencias
            .DataSource = dtotipoPais
            .DisplayMember = "Nombre"
            .ValueMember = "sigla"
        End With

        p_mone.Connection = conn
        p_mone.CommandType = CommandType.StoredProcedure

        dtotipoMoneda.TableName = "monedas"
        dtotipoMoneda.Load(p_mone.ExecuteReader)
        With Me.CboMoneda
            .DataSource = dtotipoMoneda
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            ' Both currency combos start on the row whose codigo is 13. This works only because
            ' each combo has its own table, as set up above.
            .SelectedValue = 13

        End With

        p_mo.Connection = conn
        p_mo.CommandType = CommandType.StoredProcedure

        dtotipoMoneda2.TableName = "monedas"
        dtotipoMoneda2.Load(p_mo.ExecuteReader)
        With Me.Cbomodedaventa
            .DataSource = dtotipoMoneda2
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedValue = 13
        End With


        p_region.Connection = conn
        p_region.CommandType = CommandType.StoredProcedure
        dtotipoRegion.TableName = "regiones"
        dtotipoRegion.Load(p_region.ExecuteReader)

        With Me.Cboregion
            .DataSource = dtotipoRegion
            .DisplayMember = "Nombre"
            .ValueMember = "idregion"
            ' Region, destination country, free zone and transport start with no selection.
            ' Cbootraszonas, Cborecintos and the combos that follow keep the first row that
            ' binding selects.
            .SelectedIndex = -1
        End With

        p_paises.Connection = conn
        p_paises.CommandType = CommandType.StoredProcedure
        dtotipoPais2.TableName = "paisorigen"
        dtotipoPais2.Load(p_paises.ExecuteReader)
        With Me.Cbopaisdestino
            .DataSource = dtotipoPais2
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedIndex = -1
        End With

        p_zonasfra.Connection = conn
        p_zonasfra.CommandType = CommandType.StoredProcedure

        dtotipoZonasf.TableName = "zonas"
        dtotipoZonasf.Load(p_zonasfra.ExecuteReader)
        With Me.Cbozonafranca
            .DataSource = dtotipoZonasf
            .DisplayMember = "nombre"
            .ValueMember = "idzonafranca"
            .SelectedIndex = -1
        End With

        p_zonasext.Connection = conn
        p_zonasext.CommandType = CommandType.StoredProcedure

        dtotipoZonasext.TableName = "zonasext"
        dtotipoZonasext.Load(p_zonasext.ExecuteReader)
        With Me.Cbootraszonas
            .DataSource = dtotipoZonasext
            .DisplayMember = "nombre"
            .ValueMember = "idzonaextension"
        End With

        p_vias.Connection = conn
        p_vias.CommandType = CommandType.StoredProcedure

        dtotiposVias.TableName = "vias"
        dtotiposVias.Load(p_vias.ExecuteReader)
        With Me.Cbotransporte
            .DataSource = dtotiposVias
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
            .SelectedIndex = -1

        End With

        Dim dscomand1 As SqlCommand


        dscomand1 = New SqlCommand("recintos", conn)
        dscomand1.Connection = conn
        ' This command calls the same recintos procedure that p_recintos names, using a fresh
        ' SqlCommand.
        dscomand1.CommandType = CommandType.StoredProcedure

        dtotipoRecintos.TableName = "recinto"
        dtotipoRecintos.Load(dscomand1.ExecuteReader)
        With Me.Cborecintos
            .DataSource = dtotipoRecintos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"

        End With

        Dim dtoipoPuntos As DataTable
        Dim dtopercomand As SqlCommand

        dtoipoPuntos = New DataTable
        dtopercomand = New SqlCommand

        dtopercomand.Connection = conn
        ' Only control points of aduana 3 or 7 are listed. The descending order puts every aduana
        ' 7 row before the aduana 3 rows, so with rows for 3, 7 and 3 the list shows the 7 first.
        dtopercomand.CommandText = "select * from puntoscontrol where aduana=3 or aduana=7 order by aduana desc"

        ' The table name destino also appears on dtDestino. The two are separate DataTable objects
        ' bound to different combos, so the shared name does not join them.
        dtoipoPuntos.TableName = "destino"
        dtoipoPuntos.Load(dtopercomand.ExecuteReader)

        With cbopuntosControl
            .DataSource = dtoipoPuntos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        p_bultos.Connection = conn
        p_bultos.CommandType = CommandType.StoredProcedure

        dtotiposBultos.TableName = "tiposbultos"
        dtotiposBultos.Load(p_bultos.ExecuteReader)
        With Me.cbotiposBultos
            .DataSource = dtotiposBultos
            .DisplayMember = "descrip"
            .ValueMember = "codigo"
        End With

        Dim dcomcont As SqlCommand

        dcomcont = New SqlCommand

        dcomcont.Connection = conn
        dcomcont.CommandText = "select * from contenedores "


        dtContenedor.TableName = "contenedor"
        dtContenedor.Load(dcomcont.ExecuteReader)
        With Me.cbotipocontenedor
            .DataSource = dtContenedor
            ' The column name numbre is used exactly as it stands, and the contenedores result
            ' must contain a column with that spelling.
            .DisplayMember = "numbre"
            .ValueMember = "idcontenedor"
        End With
        ' conn is closed only after the last lookup. The combos stay filled because DataTable.Load
        ' has already copied every row into memory.
        conn.Close()



    End Sub

End Class
End Namespace
