Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cabeDataTable
        Inherits Global.System.Data.TypedTableBase(Of cabeRow)
        
        Private columnnumint As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnnumdoc As Global.System.Data.DataColumn
        
        Private columnfechadoc As Global.System.Data.DataColumn
        
        Private columnnumvis As Global.System.Data.DataColumn
        
        Private columnfechavis As Global.System.Data.DataColumn
        
        Private columntipdoc As Global.System.Data.DataColumn
        
        Private columnvendedor As Global.System.Data.DataColumn
        
        Private columnrutusu As Global.System.Data.DataColumn
        
        Private columndigver As Global.System.Data.DataColumn
        
        Private columnglosa As Global.System.Data.DataColumn
        
        Private columnrutr1 As Global.System.Data.DataColumn
        
        Private columndigr1 As Global.System.Data.DataColumn
        
        Private columnrutr2 As Global.System.Data.DataColumn
        
        Private columndigr2 As Global.System.Data.DataColumn
        
        Private columndesmer As Global.System.Data.DataColumn
        
        Private columnnumban As Global.System.Data.DataColumn
        
        Private columndiaven As Global.System.Data.DataColumn
        
        Private columnmesven As Global.System.Data.DataColumn
        
        Private columnanoven As Global.System.Data.DataColumn
        
        Private columncodadu As Global.System.Data.DataColumn
        
        Private columncodava As Global.System.Data.DataColumn
        
        Private columncodpaides As Global.System.Data.DataColumn
        
        Private columncodvia As Global.System.Data.DataColumn
        
        Private columncodvia1 As Global.System.Data.DataColumn
        
        Private columncodvia2 As Global.System.Data.DataColumn
        
        Private columncodvia3 As Global.System.Data.DataColumn
        
        Private columncodplacum As Global.System.Data.DataColumn
        
        Private columnidcliente As Global.System.Data.DataColumn
        
        Private columnrutadq As Global.System.Data.DataColumn
        
        Private columndigveradq As Global.System.Data.DataColumn
        
        Private columnpasaporte As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columndireccion As Global.System.Data.DataColumn
        
        Private columnnropoliza As Global.System.Data.DataColumn
        
        Private columnnrocerseg As Global.System.Data.DataColumn
        
        Private columnorimer As Global.System.Data.DataColumn
        
        Private columnmodven As Global.System.Data.DataColumn
        
        Private columnmoneda As Global.System.Data.DataColumn
        
        Private columncodubirec As Global.System.Data.DataColumn
        
        Private columncodubiman As Global.System.Data.DataColumn
        
        Private columncodubigal As Global.System.Data.DataColumn
        
        Private columnsub As Global.System.Data.DataColumn
        
        Private columncodubisecm As Global.System.Data.DataColumn
        
        Private columncodubimall As Global.System.Data.DataColumn
        
        Private columncodubimod As Global.System.Data.DataColumn
        
        Private columncodubirecc As Global.System.Data.DataColumn
        
        Private columncodubimanc As Global.System.Data.DataColumn
        
        Private columnsubc As Global.System.Data.DataColumn
        
        Private columncodubigalc As Global.System.Data.DataColumn
        
        Private columnvisbue As Global.System.Data.DataColumn
        
        Private columncantbul As Global.System.Data.DataColumn
        
        Private columntotvta As Global.System.Data.DataColumn
        
        Private columncambla1 As Global.System.Data.DataColumn
        
        Private columntotvta2 As Global.System.Data.DataColumn
        
        Private columncambla2 As Global.System.Data.DataColumn
        
        Private columnresadu As Global.System.Data.DataColumn
        
        Private columnfecha_resol As Global.System.Data.DataColumn
        
        Private columndiares As Global.System.Data.DataColumn
        
        Private columnmesres As Global.System.Data.DataColumn
        
        Private columnanores As Global.System.Data.DataColumn
        
        Private columnvaliva As Global.System.Data.DataColumn
        
        Private columnvalotrimpt As Global.System.Data.DataColumn
        
        Private columntotvtamaso As Global.System.Data.DataColumn
        
        Private columntotcif As Global.System.Data.DataColumn
        
        Private columnley18211 As Global.System.Data.DataColumn
        
        Private columnvcod As Global.System.Data.DataColumn
        
        Private columnvpat As Global.System.Data.DataColumn
        
        Private columnvemptra As Global.System.Data.DataColumn
        
        Private columnvnac As Global.System.Data.DataColumn
        
        Private columnvnomcon As Global.System.Data.DataColumn
        
        Private columnvrutcon As Global.System.Data.DataColumn
        
        Private columnvdigv As Global.System.Data.DataColumn
        
        Private columnvpasaporte As Global.System.Data.DataColumn
        
        Private columnvdireccion As Global.System.Data.DataColumn
        
        Private columnvruta As Global.System.Data.DataColumn
        
        Private columnvtipbul1 As Global.System.Data.DataColumn
        
        Private columnvtipbul2 As Global.System.Data.DataColumn
        
        Private columnvtipbul3 As Global.System.Data.DataColumn
        
        Private columnvcanbul1 As Global.System.Data.DataColumn
        
        Private columnvcanbul2 As Global.System.Data.DataColumn
        
        Private columnvcanbul3 As Global.System.Data.DataColumn
        
        Private columnvmarcas As Global.System.Data.DataColumn
        
        Private columnvpesokb As Global.System.Data.DataColumn
        
        Private columnvcod2 As Global.System.Data.DataColumn
        
        Private columnvpat2 As Global.System.Data.DataColumn
        
        Private columnvemptra2 As Global.System.Data.DataColumn
        
        Private columnvnac2 As Global.System.Data.DataColumn
        
        Private columnvnomcon2 As Global.System.Data.DataColumn
        
        Private columnvrutcon2 As Global.System.Data.DataColumn
        
        Private columnvdigv2 As Global.System.Data.DataColumn
        
        Private columnvpasaport2 As Global.System.Data.DataColumn
        
        Private columnvdireccio2 As Global.System.Data.DataColumn
        
        Private columnvruta2 As Global.System.Data.DataColumn
        
        Private columnvtipbul12 As Global.System.Data.DataColumn
        
        Private columnvtipbul22 As Global.System.Data.DataColumn
        
        Private columnvtipbul32 As Global.System.Data.DataColumn
        
        Private columnvcanbul12 As Global.System.Data.DataColumn
        
        Private columnvcanbul22 As Global.System.Data.DataColumn
        
        Private columnvcanbul32 As Global.System.Data.DataColumn
        
        Private columnvmarcas2 As Global.System.Data.DataColumn
        
        Private columnvpesoskb2 As Global.System.Data.DataColumn
        
        Private columnidcod As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columntotutm As Global.System.Data.DataColumn
        
        Private columntotvtamasi As Global.System.Data.DataColumn
        
        Private columndia15 As Global.System.Data.DataColumn
        
        Private columnmes15 As Global.System.Data.DataColumn
        
        Private columnano15 As Global.System.Data.DataColumn
        
        Private columnnumero15 As Global.System.Data.DataColumn
        
        Private columnfechacum As Global.System.Data.DataColumn
        
        Private columndolar As Global.System.Data.DataColumn
        
        Private columnventa As Global.System.Data.DataColumn
        
        Private columnnumcor As Global.System.Data.DataColumn
        
        Private columnobser As Global.System.Data.DataColumn
        
        Private columnarchivo As Global.System.Data.DataColumn
        
        Private columnimpreso As Global.System.Data.DataColumn
        
        Private columndoc As Global.System.Data.DataColumn
        
        Private columnmonorigen As Global.System.Data.DataColumn
        
        Private columnprocedencia As Global.System.Data.DataColumn
        
        Private columndestino As Global.System.Data.DataColumn
        
        Private columnotrazonas As Global.System.Data.DataColumn
        
        Private columnzonaextencion As Global.System.Data.DataColumn
        
        Private columncodregion As Global.System.Data.DataColumn
        
        Private columnrestopais As Global.System.Data.DataColumn
        
        Private columnbaan As Global.System.Data.DataColumn
        
        Private columnresol_sii As Global.System.Data.DataColumn
        
        Private columnfecha_sii As Global.System.Data.DataColumn
        
        Private columnvalor_utm As Global.System.Data.DataColumn
        
        Private columntotal_utm As Global.System.Data.DataColumn
        
        Private columnimp As Global.System.Data.DataColumn
        
        Private columnNdestino As Global.System.Data.DataColumn
        
        Private columnNorigen As Global.System.Data.DataColumn
        
        Private columnnMoneda As Global.System.Data.DataColumn
        
        Private columnNregion As Global.System.Data.DataColumn
        
        Private columnNavanzada As Global.System.Data.DataColumn
        
        Private columnNaduana As Global.System.Data.DataColumn
        
        Private columnNpais As Global.System.Data.DataColumn
        
        Private columnnVia As Global.System.Data.DataColumn
        
        Private columnnZona As Global.System.Data.DataColumn
        
        Private columnfecha_resol1 As Global.System.Data.DataColumn
        
        Private columnresolucion As Global.System.Data.DataColumn
        
        Private columnrutfcomprador As Global.System.Data.DataColumn
        
        Private columndigfcomprador As Global.System.Data.DataColumn
        
        Private columnnombreFirmante As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddcabeRow( _
                    ByVal numint As Integer,  _
                    ByVal fecha As Date,  _
                    ByVal numdoc As Integer,  _
                    ByVal fechadoc As Date,  _
                    ByVal numvis As String,  _
                    ByVal fechavis As Date,  _
                    ByVal tipdoc As Decimal,  _
                    ByVal vendedor As Integer,  _
                    ByVal rutusu As Decimal,  _
                    ByVal digver As String,  _
                    ByVal glosa As String,  _
                    ByVal rutr1 As Decimal,  _
                    ByVal digr1 As String,  _
                    ByVal rutr2 As Decimal,  _
                    ByVal digr2 As String,  _
                    ByVal desmer As Integer,  _
                    ByVal numban As Decimal,  _
                    ByVal diaven As Decimal,  _
                    ByVal mesven As Decimal,  _
                    ByVal anoven As Decimal,  _
                    ByVal codadu As Decimal,  _
                    ByVal codava As Decimal,  _
                    ByVal codpaides As Decimal,  _
                    ByVal codvia As Decimal,  _
                    ByVal codvia1 As Decimal,  _
                    ByVal codvia2 As Decimal,  _
                    ByVal codvia3 As Decimal,  _
                    ByVal codplacum As Decimal,  _
                    ByVal idcliente As Decimal,  _
                    ByVal rutadq As Decimal,  _
                    ByVal digveradq As String,  _
                    ByVal pasaporte As Integer,  _
                    ByVal nombre As String,  _
                    ByVal direccion As String,  _
                    ByVal nropoliza As String,  _
                    ByVal nrocerseg As String,  _
                    ByVal orimer As String,  _
                    ByVal modven As Integer,  _
                    ByVal moneda As Integer,  _
                    ByVal codubirec As String,  _
                    ByVal codubiman As String,  _
                    ByVal codubigal As String,  _
                    ByVal _sub As String,  _
                    ByVal codubisecm As String,  _
                    ByVal codubimall As String,  _
                    ByVal codubimod As String,  _
                    ByVal codubirecc As String,  _
                    ByVal codubimanc As String,  _
                    ByVal subc As String,  _
                    ByVal codubigalc As String,  _
                    ByVal visbue As String,  _
                    ByVal cantbul As Decimal,  _
                    ByVal totvta As Decimal,  _
                    ByVal cambla1 As Decimal,  _
                    ByVal totvta2 As Decimal,  _
                    ByVal cambla2 As Decimal,  _
                    ByVal resadu As String,  _
                    ByVal fecha_resol As Date,  _
                    ByVal diares As Decimal,  _
                    ByVal mesres As Decimal,  _
                    ByVal anores As Decimal,  _
                    ByVal valiva As Decimal,  _
                    ByVal valotrimpt As Decimal,  _
                    ByVal totvtamaso As Decimal,  _
                    ByVal totcif As Decimal,  _
                    ByVal ley18211 As Decimal,  _
                    ByVal vcod As Decimal,  _
                    ByVal vpat As String,  _
                    ByVal vemptra As String,  _
                    ByVal vnac As String,  _
                    ByVal vnomcon As String,  _
                    ByVal vrutcon As Decimal,  _
                    ByVal vdigv As String,  _
                    ByVal vpasaporte As String,  _
                    ByVal vdireccion As String,  _
                    ByVal vruta As String,  _
                    ByVal vtipbul1 As Decimal,  _
                    ByVal vtipbul2 As Decimal,  _
                    ByVal vtipbul3 As Decimal,  _
                    ByVal vcanbul1 As Decimal,  _
                    ByVal vcanbul2 As Decimal,  _
                    ByVal vcanbul3 As Decimal,  _
                    ByVal vmarcas As String,  _
                    ByVal vpesokb As Decimal,  _
                    ByVal vcod2 As Decimal,  _
                    ByVal vpat2 As String,  _
                    ByVal vemptra2 As String,  _
                    ByVal vnac2 As String,  _
                    ByVal vnomcon2 As String,  _
                    ByVal vrutcon2 As Integer,  _
                    ByVal vdigv2 As String,  _
                    ByVal vpasaport2 As String,  _
                    ByVal vdireccio2 As String,  _
                    ByVal vruta2 As String,  _
                    ByVal vtipbul12 As Decimal,  _
                    ByVal vtipbul22 As Decimal,  _
                    ByVal vtipbul32 As Decimal,  _
                    ByVal vcanbul12 As Decimal,  _
                    ByVal vcanbul22 As Decimal,  _
                    ByVal vcanbul32 As Decimal,  _
                    ByVal vmarcas2 As String,  _
                    ByVal vpesoskb2 As Decimal,  _
                    ByVal idcod As Decimal,  _
                    ByVal estado As String,  _
                    ByVal totutm As Decimal,  _
                    ByVal totvtamasi As Decimal,  _
                    ByVal dia15 As Decimal,  _
                    ByVal mes15 As Decimal,  _
                    ByVal ano15 As Decimal,  _
                    ByVal numero15 As Decimal,  _
                    ByVal fechacum As Date,  _
                    ByVal dolar As Decimal,  _
                    ByVal venta As String,  _
                    ByVal numcor As Decimal,  _
                    ByVal obser As String,  _
                    ByVal archivo As String,  _
                    ByVal impreso As String,  _
                    ByVal doc As Integer,  _
                    ByVal monorigen As Integer,  _
                    ByVal procedencia As String,  _
                    ByVal destino As String,  _
                    ByVal otrazonas As Integer,  _
                    ByVal zonaextencion As Integer,  _
                    ByVal codregion As String,  _
                    ByVal restopais As Integer,  _
                    ByVal baan As String,  _
                    ByVal resol_sii As Integer,  _
                    ByVal fecha_sii As Date,  _
                    ByVal valor_utm As Decimal,  _
                    ByVal total_utm As Decimal,  _
                    ByVal imp As Integer,  _
                    ByVal Ndestino As String,  _
                    ByVal Norigen As String,  _
                    ByVal nMoneda As String,  _
                    ByVal Nregion As String,  _
                    ByVal Navanzada As String,  _
                    ByVal Naduana As String,  _
                    ByVal Npais As String,  _
                    ByVal nVia As String,  _
                    ByVal nZona As String,  _
                    ByVal fecha_resol1 As String,  _
                    ByVal resolucion As Integer,  _
                    ByVal rutfcomprador As Integer,  _
                    ByVal digfcomprador As String,  _
                    ByVal nombreFirmante As String) As cabeRow
            Dim rowcabeRow As cabeRow = CType(Me.NewRow,cabeRow)
            Dim columnValuesArray() As Object = New Object() {numint, fecha, numdoc, fechadoc, numvis, fechavis, tipdoc, vendedor, rutusu, digver, glosa, rutr1, digr1, rutr2, digr2, desmer, numban, diaven, mesven, anoven, codadu, codava, codpaides, codvia, codvia1, codvia2, codvia3, codplacum, idcliente, rutadq, digveradq, pasaporte, nombre, direccion, nropoliza, nrocerseg, orimer, modven, moneda, codubirec, codubiman, codubigal, _sub, codubisecm, codubimall, codubimod, codubirecc, codubimanc, subc, codubigalc, visbue, cantbul, totvta, cambla1, totvta2, cambla2, resadu, fecha_resol, diares, mesres, anores, valiva, valotrimpt, totvtamaso, totcif, ley18211, vcod, vpat, vemptra, vnac, vnomcon, vrutcon, vdigv, vpasaporte, vdireccion, vruta, vtipbul1, vtipbul2, vtipbul3, vcanbul1, vcanbul2, vcanbul3, vmarcas, vpesokb, vcod2, vpat2, vemptra2, vnac2, vnomcon2, vrutcon2, vdigv2, vpasaport2, vdireccio2, vruta2, vtipbul12, vtipbul22, vtipbul32, vcanbul12, vcanbul22, vcanbul32, vmarcas2, vpesoskb2, idcod, estado, totutm, totvtamasi, dia15, mes15, ano15, numero15, fechacum, dolar, venta, numcor, obser, archivo, impreso, doc, monorigen, procedencia, destino, otrazonas, zonaextencion, codregion, restopais, baan, resol_sii, fecha_sii, valor_utm, total_utm, imp, Ndestino, Norigen, nMoneda, Nregion, Navanzada, Naduana, Npais, nVia, nZona, fecha_resol1, resolucion, rutfcomprador, digfcomprador, nombreFirmante}
            rowcabeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcabeRow)
            Return rowcabeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynumdoc(ByVal numdoc As Integer) As cabeRow
            Return CType(Me.Rows.Find(New Object() {numdoc}),cabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cabeDataTable = CType(MyBase.Clone,cabeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cabeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumint = MyBase.Columns("numint")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnnumdoc = MyBase.Columns("numdoc")
            Me.columnfechadoc = MyBase.Columns("fechadoc")
            Me.columnnumvis = MyBase.Columns("numvis")
            Me.columnfechavis = MyBase.Columns("fechavis")
            Me.columntipdoc = MyBase.Columns("tipdoc")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columnrutusu = MyBase.Columns("rutusu")
            Me.columndigver = MyBase.Columns("digver")
            Me.columnglosa = MyBase.Columns("glosa")
            Me.columnrutr1 = MyBase.Columns("rutr1")
            Me.columndigr1 = MyBase.Columns("digr1")
            Me.columnrutr2 = MyBase.Columns("rutr2")
            Me.columndigr2 = MyBase.Columns("digr2")
            Me.columndesmer = MyBase.Columns("desmer")
            Me.columnnumban = MyBase.Columns("numban")
            Me.columndiaven = MyBase.Columns("diaven")
            Me.columnmesven = MyBase.Columns("mesven")
            Me.columnanoven = MyBase.Columns("anoven")
            Me.columncodadu = MyBase.Columns("codadu")
            Me.columncodava = MyBase.Columns("codava")
            Me.columncodpaides = MyBase.Columns("codpaides")
            Me.columncodvia = MyBase.Columns("codvia")
            Me.columncodvia1 = MyBase.Columns("codvia1")
            Me.columncodvia2 = MyBase.Columns("codvia2")
            Me.columncodvia3 = MyBase.Columns("codvia3")
            Me.columncodplacum = MyBase.Columns("codplacum")
            Me.columnidcliente = MyBase.Columns("idcliente")
            Me.columnrutadq = MyBase.Columns("rutadq")
            Me.columndigveradq = MyBase.Columns("digveradq")
            Me.columnpasaporte = MyBase.Columns("pasaporte")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columnnropoliza = MyBase.Columns("nropoliza")
            Me.columnnrocerseg = MyBase.Columns("nrocerseg")
            Me.columnorimer = MyBase.Columns("orimer")
            Me.columnmodven = MyBase.Columns("modven")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columncodubirec = MyBase.Columns("codubirec")
            Me.columncodubiman = MyBase.Columns("codubiman")
            Me.columncodubigal = MyBase.Columns("codubigal")
            Me.columnsub = MyBase.Columns("sub")
            Me.columncodubisecm = MyBase.Columns("codubisecm")
            Me.columncodubimall = MyBase.Columns("codubimall")
            Me.columncodubimod = MyBase.Columns("codubimod")
            Me.columncodubirecc = MyBase.Columns("codubirecc")
            Me.columncodubimanc = MyBase.Columns("codubimanc")
            Me.columnsubc = MyBase.Columns("subc")
            Me.columncodubigalc = MyBase.Columns("codubigalc")
            Me.columnvisbue = MyBase.Columns("visbue")
            Me.columncantbul = MyBase.Columns("cantbul")
            Me.columntotvta = MyBase.Columns("totvta")
            Me.columncambla1 = MyBase.Columns("cambla1")
            Me.columntotvta2 = MyBase.Columns("totvta2")
            Me.columncambla2 = MyBase.Columns("cambla2")
            Me.columnresadu = MyBase.Columns("resadu")
            Me.columnfecha_resol = MyBase.Columns("fecha_resol")
            Me.columndiares = MyBase.Columns("diares")
            Me.columnmesres = MyBase.Columns("mesres")
            Me.columnanores = MyBase.Columns("anores")
            Me.columnvaliva = MyBase.Columns("valiva")
            Me.columnvalotrimpt = MyBase.Columns("valotrimpt")
            Me.columntotvtamaso = MyBase.Columns("totvtamaso")
            Me.columntotcif = MyBase.Columns("totcif")
            Me.columnley18211 = MyBase.Columns("ley18211")
            Me.columnvcod = MyBase.Columns("vcod")
            Me.columnvpat = MyBase.Columns("vpat")
            Me.columnvemptra = MyBase.Columns("vemptra")
            Me.columnvnac = MyBase.Columns("vnac")
            Me.columnvnomcon = MyBase.Columns("vnomcon")
            Me.columnvrutcon = MyBase.Columns("vrutcon")
            Me.columnvdigv = MyBase.Columns("vdigv")
            Me.columnvpasaporte = MyBase.Columns("vpasaporte")
            Me.columnvdireccion = MyBase.Columns("vdireccion")
            Me.columnvruta = MyBase.Columns("vruta")
            Me.columnvtipbul1 = MyBase.Columns("vtipbul1")
            Me.columnvtipbul2 = MyBase.Columns("vtipbul2")
            Me.columnvtipbul3 = MyBase.Columns("vtipbul3")
            Me.columnvcanbul1 = MyBase.Columns("vcanbul1")
            Me.columnvcanbul2 = MyBase.Columns("vcanbul2")
            Me.columnvcanbul3 = MyBase.Columns("vcanbul3")
            Me.columnvmarcas = MyBase.Columns("vmarcas")
            Me.columnvpesokb = MyBase.Columns("vpesokb")
            Me.columnvcod2 = MyBase.Columns("vcod2")
            Me.columnvpat2 = MyBase.Columns("vpat2")
            Me.columnvemptra2 = MyBase.Columns("vemptra2")
            Me.columnvnac2 = MyBase.Columns("vnac2")
            Me.columnvnomcon2 = MyBase.Columns("vnomcon2")
            Me.columnvrutcon2 = MyBase.Columns("vrutcon2")
            Me.columnvdigv2 = MyBase.Columns("vdigv2")
            Me.columnvpasaport2 = MyBase.Columns("vpasaport2")
            Me.columnvdireccio2 = MyBase.Columns("vdireccio2")
            Me.columnvruta2 = MyBase.Columns("vruta2")
            Me.columnvtipbul12 = MyBase.Columns("vtipbul12")
            Me.columnvtipbul22 = MyBase.Columns("vtipbul22")
            Me.columnvtipbul32 = MyBase.Columns("vtipbul32")
            Me.columnvcanbul12 = MyBase.Columns("vcanbul12")
            Me.columnvcanbul22 = MyBase.Columns("vcanbul22")
            Me.columnvcanbul32 = MyBase.Columns("vcanbul32")
            Me.columnvmarcas2 = MyBase.Columns("vmarcas2")
            Me.columnvpesoskb2 = MyBase.Columns("vpesoskb2")
            Me.columnidcod = MyBase.Columns("idcod")
            Me.columnestado = MyBase.Columns("estado")
            Me.columntotutm = MyBase.Columns("totutm")
            Me.columntotvtamasi = MyBase.Columns("totvtamasi")
            Me.columndia15 = MyBase.Columns("dia15")
            Me.columnmes15 = MyBase.Columns("mes15")
            Me.columnano15 = MyBase.Columns("ano15")
            Me.columnnumero15 = MyBase.Columns("numero15")
            Me.columnfechacum = MyBase.Columns("fechacum")
            Me.columndolar = MyBase.Columns("dolar")
            Me.columnventa = MyBase.Columns("venta")
            Me.columnnumcor = MyBase.Columns("numcor")
            Me.columnobser = MyBase.Columns("obser")
            Me.columnarchivo = MyBase.Columns("archivo")
            Me.columnimpreso = MyBase.Columns("impreso")
            Me.columndoc = MyBase.Columns("doc")
            Me.columnmonorigen = MyBase.Columns("monorigen")
            Me.columnprocedencia = MyBase.Columns("procedencia")
            Me.columndestino = MyBase.Columns("destino")
            Me.columnotrazonas = MyBase.Columns("otrazonas")
            Me.columnzonaextencion = MyBase.Columns("zonaextencion")
            Me.columncodregion = MyBase.Columns("codregion")
            Me.columnrestopais = MyBase.Columns("restopais")
            Me.columnbaan = MyBase.Columns("baan")
            Me.columnresol_sii = MyBase.Columns("resol_sii")
            Me.columnfecha_sii = MyBase.Columns("fecha_sii")
            Me.columnvalor_utm = MyBase.Columns("valor_utm")
            Me.columntotal_utm = MyBase.Columns("total_utm")
            Me.columnimp = MyBase.Columns("imp")
            Me.columnNdestino = MyBase.Columns("Ndestino")
            Me.columnNorigen = MyBase.Columns("Norigen")
            Me.columnnMoneda = MyBase.Columns("nMoneda")
            Me.columnNregion = MyBase.Columns("Nregion")
            Me.columnNavanzada = MyBase.Columns("Navanzada")
            Me.columnNaduana = MyBase.Columns("Naduana")
            Me.columnNpais = MyBase.Columns("Npais")
            Me.columnnVia = MyBase.Columns("nVia")
            Me.columnnZona = MyBase.Columns("nZona")
            Me.columnfecha_resol1 = MyBase.Columns("fecha_resol1")
            Me.columnresolucion = MyBase.Columns("resolucion")
            Me.columnrutfcomprador = MyBase.Columns("rutfcomprador")
            Me.columndigfcomprador = MyBase.Columns("digfcomprador")
            Me.columnnombreFirmante = MyBase.Columns("nombreFirmante")
        End Sub
        
    End Class
    
End Class
End Namespace
