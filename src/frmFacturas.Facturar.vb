' Loads a stored note into the invoice form, shows the customs and destination controls that fit
' it, and turns it into an invoice. Leaving Txtfactura runs busca_nota, and the returned row sets
' variables.tiposal, the form-level values cabimp, codcli and tipdoc, and most fields. A positive
' avanzada code also adds the exit code and its days. The user then enters the folio, which
' Btograbar sends with the note number, user and rates to SpEnviaAuxiliar before buscarfactura
' reloads the result. Button3 reaches the same reload from a search dialog, and changes to
' Txttotalcif keep the U.T.M total in step with mtotalvta.
Imports System.Data.SqlClient

Namespace Renvalio
Partial Public Class frmFacturas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from the note whose number is in Txtfactura. An empty box becomes 0 and gets
    ''' focus back. A non-numeric or zero number skips the query, and a number with no note gives a
    ''' message. In every non-empty case focus ends on Txtfolio.
    ''' </summary>
    Private Sub Txtfactura_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtfactura.LostFocus
        Dim Comando1 As SqlCommand
        Dim con As SqlConnection
        Dim dr As SqlDataReader
        Dim con2 As SqlConnection
        Dim dr2 As SqlDataReader


        ' Comparing with Nothing matches an empty string in VB, so a cleared box takes this
        ' branch.
        If Txtfactura.Text = Nothing Then
            Txtfactura.Text = 0
            MsgBox("Debe Ingresar N° Auxiliar ", MsgBoxStyle.Critical, "Creación Factura")
            Txtfactura.Focus()
        Else
            ' Text that is not numeric, or a value of 0, skips the lookup and only moves focus.
            If IsNumeric(Txtfactura.Text) AndAlso Txtfactura.Text <> 0 Then
                ' There is no Catch below. A failed query or a column that can't be converted
                ' leaves the handler with its exception, after the Finally has closed the reader
                ' and connection.
                con = getConnection()
                Try
                Comando1 = New SqlCommand("busca_nota", con)
                Comando1.Parameters.Add("xbusq", SqlDbType.Int)
                Comando1.Parameters("xbusq").Value = Txtfactura.Text
                Comando1.CommandType = CommandType.StoredProcedure
                Comando1.Connection = con
                dr = Comando1.ExecuteReader

                ' Both run with the reader open and before its first row is read, so they run for
                ' any numeric non-zero entry, whether a note is found or not.
                detallebul()
                detallecont()

                If dr.Read() Then
                    variables.tiposal = dr("tipdoc")
                    ' Types 201 and 301 open Txtfolio for the invoice number. For 301 it is
                    ' prefilled with the note number, so note 1542 proposes folio 1542.
                    If variables.tiposal = 201 Then
                        Txtfolio.Enabled = True
                    ElseIf variables.tiposal = 301 Then
                        Txtfolio.Enabled = True
                        Txtfolio.Text = Txtfactura.Text
                    End If
                    ' For type 201 the origin and destination codes pick which controls show. Six
                    ' pairs are handled: EXT with EXT, ZFE, RDP or OZF, and RDP with EXT or RDP.
                    ' Any other pair leaves every control as the previous lookup left it. EXT to
                    ' EXT sets no caption, so lbdestino keeps its previous text.
                    If variables.tiposal = 201 Then
                        ' EXT to EXT is the only pair that shows the destination country together
                        ' with customs, advance point, transport and term, and it hides all four
                        ' zone and region lists.
                        If dr("Procedencia") = "EXT" And dr("Destino") = "EXT" Then
                            cbopuntosControl.Visible = True
                            punto.Visible = True
                            Cbopaisdestino.Visible = True
                            CboAduana.Visible = True
                            CboAvanzadas.Visible = True
                            Cbotransporte.Visible = True
                            txtCodplazo.Visible = True
                            txtPlazo.Visible = True
                            lbdestino.Visible = True
                            lbavanzada.Visible = True
                            lbtransporte.Visible = True
                            Lbplazo.Visible = True
                            lbdias.Visible = True
                            lbaduana.Visible = True
                            Cbozonafranca.Visible = False
                            Cborestopais.Visible = False
                            Cbootraszonas.Visible = False
                            Cboregion.Visible = False
                        End If
                        ' EXT to ZFE shows the extension-zone list and hides the customs fields.
                        ' It leaves Cbozonafranca as it was.
                        If dr("Procedencia") = "EXT" And dr("Destino") = "ZFE" Then
                            cbopuntosControl.Visible = True
                            punto.Visible = True
                            Cbopaisdestino.Visible = False
                            CboAduana.Visible = False
                            CboAvanzadas.Visible = False
                            Cbotransporte.Visible = False
                            txtCodplazo.Visible = False
                            txtPlazo.Visible = False
                            lbdestino.Visible = True
                            lbdestino.Text = "Zona Extensión"
                            lbavanzada.Visible = False
                            lbtransporte.Visible = False
                            Lbplazo.Visible = False
                            lbdias.Visible = False
                            lbaduana.Visible = False
                            Cbootraszonas.Visible = True
                            Cborestopais.Visible = False
                            Cboregion.Visible = False
                        End If
                        ' EXT to RDP shows only the region list besides the control point.
                        If dr("Procedencia") = "EXT" And dr("Destino") = "RDP" Then
                            cbopuntosControl.Visible = True
                            punto.Visible = True
                            Cbopaisdestino.Visible = False
                            CboAduana.Visible = False
                            CboAvanzadas.Visible = False
                            Cbotransporte.Visible = False
                            txtCodplazo.Visible = False
                            txtPlazo.Visible = False
                            lbdestino.Visible = True
                            lbdestino.Text = "Región Destino"
                            lbavanzada.Visible = False
                            lbtransporte.Visible = False
                            Lbplazo.Visible = False
                            lbdias.Visible = False
                            lbaduana.Visible = False
                            Cbozonafranca.Visible = False
                            Cborestopais.Visible = False
                            Cbootraszonas.Visible = False
                            Cboregion.Visible = True
                        End If
                        ' EXT to OZF keeps customs, advance point, transport and term visible as
                        ' EXT to EXT does, but swaps the destination country for the free-zone
                        ' list.
                        If dr("Procedencia") = "EXT" And dr("Destino") = "OZF" Then
                            cbopuntosControl.Visible = True
                            punto.Visible = True
                            Cbopaisdestino.Visible = False
                            CboAduana.Visible = True
                            CboAvanzadas.Visible = True
                            Cbotransporte.Visible = True
                            txtCodplazo.Visible = True
                            txtPlazo.Visible = True
                            lbdestino.Visible = True
                            lbdestino.Text = "Zona Franca"
                            lbavanzada.Visible = True
                            lbtransporte.Visible = True
                            Lbplazo.Visible = True
                            lbdias.Visible = True
                            lbaduana.Visible = True
                            Cbozonafranca.Visible = True
                            Cborestopais.Visible = False
                            Cbootraszonas.Visible = False
                            Cboregion.Visible = False
                        End If
                        ' RDP to EXT asks for destination country and transport only.
                        If dr("Procedencia") = "RDP" And dr("Destino") = "EXT" Then
                            cbopuntosControl.Visible = True
                            punto.Visible = True
                            Cbopaisdestino.Visible = True
                            CboAduana.Visible = False
                            CboAvanzadas.Visible = False
                            Cbotransporte.Visible = True
                            txtCodplazo.Visible = False
                            txtPlazo.Visible = False
                            lbdestino.Visible = True
                            lbdestino.Text = "País Destino"
                            lbavanzada.Visible = False
                            lbtransporte.Visible = True
                            Lbplazo.Visible = False
                            lbdias.Visible = False
                            lbaduana.Visible = False
                            Cbozonafranca.Visible = False
                            Cborestopais.Visible = False
                            Cbootraszonas.Visible = False
                            Cboregion.Visible = False
                        End If
                        ' RDP to RDP is the only handled pair that hides the control point combo
                        ' and its label.
                        If dr("Procedencia") = "RDP" And dr("Destino") = "RDP" Then
                            cbopuntosControl.Visible = False
                            punto.Visible = False
                            Cbopaisdestino.Visible = False
                            CboAduana.Visible = False
                            CboAvanzadas.Visible = False
                            Cbotransporte.Visible = True
                            txtCodplazo.Visible = False
                            txtPlazo.Visible = False
                            lbdestino.Visible = True
                            lbdestino.Text = "Region Destino"
                            lbavanzada.Visible = False
                            lbtransporte.Visible = True
                            Lbplazo.Visible = False
                            lbdias.Visible = False
                            lbaduana.Visible = False
                            Cbozonafranca.Visible = False
                            Cborestopais.Visible = False
                            Cbootraszonas.Visible = False
                            Cboregion.Visible = True
                        End If
                    End If

                    ' Type 203 fills customer name and address and shows Cborecintos, but it does
                    ' not enable Txtfolio.
                    If variables.tiposal = 203 Then
                        txtcliente.Text = dr("nombre").ToString.ToUpper
                        txtdircli.Text = dr("direccion").ToString.ToUpper
                        Cborecintos.Visible = True
                    End If

                    ' Type 301 hides the address and customs fields and shows the recinto and
                    ' free-zone lists under the Zona Franca caption.
                    If variables.tiposal = 301 Then
                        Cborecintos.Visible = True
                        txtdircli.Visible = False
                        Cbopaisdestino.Visible = False
                        CboAduana.Visible = False
                        CboAvanzadas.Visible = False
                        Cbotransporte.Visible = False
                        txtCodplazo.Visible = False
                        txtPlazo.Visible = False
                        lbdestino.Visible = True
                        lbdestino.Text = "Zona Franca"
                        lbavanzada.Visible = False
                        lbtransporte.Visible = False
                        Lbplazo.Visible = False
                        lbdias.Visible = False
                        lbaduana.Visible = False
                        Cbootraszonas.Visible = False
                        Cbozonafranca.Visible = True
                        Cbozonafranca.SelectedValue = dr("otrazonas")
                        Cborestopais.Visible = False
                        ' This choice is replaced further down, where codubirecc is assigned to
                        ' Cborecintos for every type.
                        Cborecintos.SelectedValue = dr("boddes")
                    End If

                    ' These fields are read for every type. Each value goes straight into a
                    ' control, so a DBNull column where a Text or a date is set raises an error.
                    DateFactura.Value = dr("fecha")
                    variables.tipodoc = dr("doc")
                    cabimp = dr("impuesto")
                    codcli = dr("idcliente")
                    txtrutAdq.Text = dr("rutclie")
                    Txtdigadq.Text = dr("digv")
                    ' Type 201 takes name and address from the note and shows the address instead
                    ' of Cborecintos, and 301 does the reverse. Type 203 set the same name and
                    ' address earlier and is untouched here.
                    Select Case variables.tiposal
                        Case 201
                            txtcliente.Text = dr("nombre").ToString.ToUpper
                            txtdircli.Text = dr("direccion").ToString.ToUpper
                            txtdircli.Visible = True
                            Cborecintos.Visible = False
                        Case 301
                            Cborecintos.Visible = True
                            txtdircli.Visible = False
                    End Select
                    ' This is assigned after the 301 branch, so codubirecc is what Cborecintos
                    ' shows for any found note.
                    Cborecintos.SelectedValue = dr("codubirecc")
                    Txtmanzana.Text = dr("codubimanc")
                    Txtgalpon.Text = dr("codubigalc")
                    Cboformasdepagos.SelectedValue = dr("forpag")
                    tipdoc = dr("tipdoc")
                    CboMoneda.SelectedValue = dr("monorigen")
                    Cbomodedaventa.SelectedValue = dr("monven")
                    txtdolar.Text = dr("dolar")
                    Txtnumresol.Text = dr("resol_adu")
                    DateResol.Value = dr("reshas")

                    Txtorden.Text = dr("ordcom")
                    Datesii.Value = dr("fecha_sii")

                    Txtordbu.Text = dr("ordven")
                    txtsrf.Text = dr("numsrf")
                    cboProcedencias.SelectedValue = dr("procedencia")
                    CboDestino.SelectedValue = dr("destino")
                    Cbopaisdestino.SelectedValue = dr("paides")
                    CboAduana.SelectedValue = dr("aduana")
                    CboAvanzadas.SelectedValue = dr("avanzada")
                    Cbotransporte.SelectedValue = dr("viatra")
                    Cbootraszonas.SelectedValue = dr("zonaextension")
                    Cbozonafranca.SelectedValue = dr("otrazonas")
                    Cborestopais.SelectedValue = dr("restopais")
                    Cboregion.SelectedValue = dr("codregion")

                    Txtpasaporte.Text = dr("pasaporte")
                    Txtnumsii.Text = dr("resol_sii")
                    Datesii.Value = dr("fecha_sii")
                    ' Txtutm holds the U.T.M value that Txttotalcif_TextChanged divides by.
                    ' TxttotalUtm comes as stored and is recomputed only when Txttotalcif changes.
                    Txtutm.Text = dr("valor_utm")
                    TxttotalUtm.Text = dr("total_utm")

                    ' Only a positive advance-point code looks up the exit code and its term.
                    ' Otherwise txtCodplazo and txtPlazo keep their current text.
                    If dr("avanzada") > 0 Then
                        ' The code is copied out because the reader must be closed before the same
                        ' connection can run the avanzada procedure.
                        Dim codAvanzada As Object = dr("avanzada")
                        dr.Close()
                        Dim Comando As New SqlCommand("avanzada", con)
                        Comando.Parameters.Add("@xcodigo", SqlDbType.Int)
                        ' The parameter comes from the "avanzada" column read before the close.
                        Comando.Parameters("@xcodigo").Value = codAvanzada
                        Comando.Connection = con
                        Comando.CommandType = CommandType.StoredProcedure
                        Dim dra As SqlDataReader
                        dra = Comando.ExecuteReader
                        If dra.Read() Then
                            ' If the avanzada has no row, txtCodplazo and txtPlazo are cleared
                            ' before the deadline lookup below.
                            txtCodplazo.Text = dra("codsalida")
                        Else
                            txtCodplazo.Text = ""
                            txtPlazo.Text = ""
                        End If
                        dra.Close()
                        ' The term lookup runs on a second connection, which is closed right
                        ' after. con stays open until the Finally.
                        con2 = getConnection()
                        Sql = "Select * from codsalida where codplacum=@codplacum"
                        Dim cmdPlazo As New SqlCommand(Sql, con2)
                        ' When txtCodplazo was cleared above, the search runs with an empty
                        ' string.
                        cmdPlazo.Parameters.AddWithValue("@codplacum", txtCodplazo.Text)
                        dr2 = cmdPlazo.ExecuteReader
                        ' A code with no codsalida row leaves txtPlazo unchanged.
                        If dr2.Read Then
                            txtPlazo.Text = dr2("dias")
                        End If
                        dr2.Close()
                        con2.Close()
                    End If

                    ' detalle runs only for a found note, as the last step.
                    detalle()

                Else
                    MsgBox("No se ha Encontrado datos", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)

                End If
                Finally
                    ' dr is still open here unless the avanzada lookup closed it.
                    If dr IsNot Nothing Then dr.Close()
                    con.Close()
                End Try
            End If
            Txtfolio.Focus()
        End If
    End Sub


    Private Sub Txtfolio_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Txtfolio.Validating
        ' An empty folio becomes 0, which Grabar refuses.
        If Txtfolio.Text = Nothing Then
            Txtfolio.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' detalle sets the CIF total after summing the lines: the sale total (mtotalvta) in U.T.M
    ''' follows, in pesos at the document's dollar over the month's U.T.M. Without a U.T.M value it
    ''' is left as the note gave it.
    ''' </summary>
    Private Sub Txttotalcif_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txttotalcif.TextChanged
        ' The Val check skips the update when U.T.M is empty or zero, so the division never runs
        ' on zero. For example, mtotalvta 1000, dollar 800 and U.T.M 50000 give 1000 × 800 / 50000
        ' = 16.00.
        If Val(Txtutm.Text) <> 0 And IsNumeric(txtdolar.Text) Then
            TxttotalUtm.Text = Math.Round(mtotalvta * CDec(txtdolar.Text) / CDec(Txtutm.Text), 2)
        End If
    End Sub

    ''' <summary>The advance point chosen gives the exit code and, through codsalida, its term in days.</summary>
    Private Sub CboAvanzadas_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboAvanzadas.LostFocus
        ' With nothing selected, the code and term keep their text.
        If CboAvanzadas.SelectedValue Is Nothing Then Exit Sub
        Dim con As SqlConnection = getConnection()
        Dim Comando As New SqlCommand("avanzada", con)
        Comando.CommandType = CommandType.StoredProcedure
        Comando.Parameters.Add("@xcodigo", SqlDbType.Int).Value = CboAvanzadas.SelectedValue
        Dim dra As SqlDataReader = Comando.ExecuteReader
        ' If the advance point has no row, txtCodplazo keeps its previous code and the term below
        ' is looked up for that code.
        If dra.Read() Then
            txtCodplazo.Text = dra("codsalida")
        End If
        dra.Close()
        ' Reusing con works because dra was closed first. Sql is declared outside this method, so
        ' its value is shared.
        Sql = "Select * from codsalida where codplacum=@codplacum"
        Dim cmdPlazo As New SqlCommand(Sql, con)
        cmdPlazo.Parameters.AddWithValue("@codplacum", txtCodplazo.Text)
        dra = cmdPlazo.ExecuteReader
        If dra.Read Then
            txtPlazo.Text = dra("dias")
        End If
        dra.Close()
        con.Close()
    End Sub

    ''' <summary>
    ''' Makes the note in Txtfactura the invoice numbered Txtfolio: SpEnviaAuxiliar takes its lines
    ''' and their stock by zeta and leaves the invoice EN FACTURACION with the law tax and VAT rates
    ''' of the company. The invoice is then shown as buscarfactura reads it.
    ''' </summary>
    Private Sub Btograbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btograbar.Click
        ' Val reads the leading number, so an empty box, 0, or text not starting with a digit
        ' counts as 0 and nothing is sent.
        If Val(Txtfolio.Text) = 0 Then
            MsgBox("Debe Ingresar N° Factura ", MsgBoxStyle.Critical, "Creación Factura")
            Txtfolio.Focus()
            Exit Sub
        End If
        Try
            Dim con As SqlConnection = getConnection()
            Dim cmd As New SqlCommand("SpEnviaAuxiliar", con)
            Dim param As SqlParameter
            cmd.CommandType = CommandType.StoredProcedure
            ' Note and folio are sent as Val results, so anything after a non-numeric character is
            ' dropped: "12a3" goes as 12.
            param = cmd.Parameters.AddWithValue("@num", Val(Txtfactura.Text))
            param = cmd.Parameters.AddWithValue("@xestado", "EN FACTURACION")
            param = cmd.Parameters.AddWithValue("@xfolio", Val(Txtfolio.Text))
            param = cmd.Parameters.AddWithValue("@xfechafac", Datefolio.Value)
            param = cmd.Parameters.AddWithValue("@rutusu", variables.rutusuario)
            ' Appending an empty string turns a Nothing user digit into empty text rather than a
            ' null parameter.
            param = cmd.Parameters.AddWithValue("@digusu", variables.digusuario & "")
            ' imley18211 and imiva are read from outside this method, as they stand when the
            ' button is pressed.
            param = cmd.Parameters.AddWithValue("@xley", imley18211)
            param = cmd.Parameters.AddWithValue("@doc", variables.tipodoc)
            param = cmd.Parameters.AddWithValue("@iva", imiva)
            ' @msg returns the procedure's message. An output string needs a Size, here 200
            ' characters, or the call is rejected.
            param = cmd.Parameters.AddWithValue("@msg", "")
            param.Direction = ParameterDirection.Output
            param.Size = 200
            cmd.ExecuteNonQuery()
            ' The output value stays on the parameter after the connection closes, so it can be
            ' read afterwards.
            con.Close()
            MessageBox.Show(cmd.Parameters("@msg").Value.ToString, "Creación Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)
            buscarfactura()
        Catch ex As Exception
            MsgBox("Error de Aplicación : " & ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>The search dialog leaves the chosen invoice and its note in mnumerofactura and mnumint.</summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim f As New fmrBuscarFacturas
        f.ShowDialog()
        f.Dispose()
        Txtfolio.Text = mnumerofactura
        Txtfactura.Text = mnumint
        ' buscarfactura runs even when the dialog is closed without a choice, using whatever
        ' mnumerofactura and mnumint hold.
        buscarfactura()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Reruns detalle on demand, the same call that ends the note lookup.
        detalle()
    End Sub

    Private Sub btosalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btosalir.Click
        Me.Close()
    End Sub

End Class
End Namespace
