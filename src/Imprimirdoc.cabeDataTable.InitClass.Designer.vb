Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cabeDataTable
        Inherits Global.System.Data.TypedTableBase(Of cabeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumint = New Global.System.Data.DataColumn("numint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumint)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnnumdoc = New Global.System.Data.DataColumn("numdoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumdoc)
            Me.columnfechadoc = New Global.System.Data.DataColumn("fechadoc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechadoc)
            Me.columnnumvis = New Global.System.Data.DataColumn("numvis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumvis)
            Me.columnfechavis = New Global.System.Data.DataColumn("fechavis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechavis)
            Me.columntipdoc = New Global.System.Data.DataColumn("tipdoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipdoc)
            Me.columnvendedor = New Global.System.Data.DataColumn("vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor)
            Me.columnrutusu = New Global.System.Data.DataColumn("rutusu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutusu)
            Me.columndigver = New Global.System.Data.DataColumn("digver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigver)
            Me.columnglosa = New Global.System.Data.DataColumn("glosa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglosa)
            Me.columnrutr1 = New Global.System.Data.DataColumn("rutr1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutr1)
            Me.columndigr1 = New Global.System.Data.DataColumn("digr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigr1)
            Me.columnrutr2 = New Global.System.Data.DataColumn("rutr2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutr2)
            Me.columndigr2 = New Global.System.Data.DataColumn("digr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigr2)
            Me.columndesmer = New Global.System.Data.DataColumn("desmer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesmer)
            Me.columnnumban = New Global.System.Data.DataColumn("numban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumban)
            Me.columndiaven = New Global.System.Data.DataColumn("diaven", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiaven)
            Me.columnmesven = New Global.System.Data.DataColumn("mesven", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesven)
            Me.columnanoven = New Global.System.Data.DataColumn("anoven", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanoven)
            Me.columncodadu = New Global.System.Data.DataColumn("codadu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodadu)
            Me.columncodava = New Global.System.Data.DataColumn("codava", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodava)
            Me.columncodpaides = New Global.System.Data.DataColumn("codpaides", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodpaides)
            Me.columncodvia = New Global.System.Data.DataColumn("codvia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodvia)
            Me.columncodvia1 = New Global.System.Data.DataColumn("codvia1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodvia1)
            Me.columncodvia2 = New Global.System.Data.DataColumn("codvia2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodvia2)
            Me.columncodvia3 = New Global.System.Data.DataColumn("codvia3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodvia3)
            Me.columncodplacum = New Global.System.Data.DataColumn("codplacum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodplacum)
            Me.columnidcliente = New Global.System.Data.DataColumn("idcliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcliente)
            Me.columnrutadq = New Global.System.Data.DataColumn("rutadq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutadq)
            Me.columndigveradq = New Global.System.Data.DataColumn("digveradq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigveradq)
            Me.columnpasaporte = New Global.System.Data.DataColumn("pasaporte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpasaporte)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columndireccion = New Global.System.Data.DataColumn("direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion)
            Me.columnnropoliza = New Global.System.Data.DataColumn("nropoliza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnropoliza)
            Me.columnnrocerseg = New Global.System.Data.DataColumn("nrocerseg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnrocerseg)
            Me.columnorimer = New Global.System.Data.DataColumn("orimer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorimer)
            Me.columnmodven = New Global.System.Data.DataColumn("modven", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodven)
            Me.columnmoneda = New Global.System.Data.DataColumn("moneda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoneda)
            Me.columncodubirec = New Global.System.Data.DataColumn("codubirec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubirec)
            Me.columncodubiman = New Global.System.Data.DataColumn("codubiman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubiman)
            Me.columncodubigal = New Global.System.Data.DataColumn("codubigal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubigal)
            Me.columnsub = New Global.System.Data.DataColumn("sub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnsub.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "subColumn")
            Me.columnsub.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnsub")
            Me.columnsub.ExtendedProperties.Add("Generator_UserColumnName", "sub")
            MyBase.Columns.Add(Me.columnsub)
            Me.columncodubisecm = New Global.System.Data.DataColumn("codubisecm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubisecm)
            Me.columncodubimall = New Global.System.Data.DataColumn("codubimall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubimall)
            Me.columncodubimod = New Global.System.Data.DataColumn("codubimod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubimod)
            Me.columncodubirecc = New Global.System.Data.DataColumn("codubirecc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubirecc)
            Me.columncodubimanc = New Global.System.Data.DataColumn("codubimanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubimanc)
            Me.columnsubc = New Global.System.Data.DataColumn("subc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubc)
            Me.columncodubigalc = New Global.System.Data.DataColumn("codubigalc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodubigalc)
            Me.columnvisbue = New Global.System.Data.DataColumn("visbue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisbue)
            Me.columncantbul = New Global.System.Data.DataColumn("cantbul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantbul)
            Me.columntotvta = New Global.System.Data.DataColumn("totvta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotvta)
            Me.columncambla1 = New Global.System.Data.DataColumn("cambla1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncambla1)
            Me.columntotvta2 = New Global.System.Data.DataColumn("totvta2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotvta2)
            Me.columncambla2 = New Global.System.Data.DataColumn("cambla2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncambla2)
            Me.columnresadu = New Global.System.Data.DataColumn("resadu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresadu)
            Me.columnfecha_resol = New Global.System.Data.DataColumn("fecha_resol", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_resol)
            Me.columndiares = New Global.System.Data.DataColumn("diares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiares)
            Me.columnmesres = New Global.System.Data.DataColumn("mesres", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesres)
            Me.columnanores = New Global.System.Data.DataColumn("anores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanores)
            Me.columnvaliva = New Global.System.Data.DataColumn("valiva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaliva)
            Me.columnvalotrimpt = New Global.System.Data.DataColumn("valotrimpt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalotrimpt)
            Me.columntotvtamaso = New Global.System.Data.DataColumn("totvtamaso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotvtamaso)
            Me.columntotcif = New Global.System.Data.DataColumn("totcif", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotcif)
            Me.columnley18211 = New Global.System.Data.DataColumn("ley18211", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnley18211)
            Me.columnvcod = New Global.System.Data.DataColumn("vcod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcod)
            Me.columnvpat = New Global.System.Data.DataColumn("vpat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpat)
            Me.columnvemptra = New Global.System.Data.DataColumn("vemptra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvemptra)
            Me.columnvnac = New Global.System.Data.DataColumn("vnac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvnac)
            Me.columnvnomcon = New Global.System.Data.DataColumn("vnomcon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvnomcon)
            Me.columnvrutcon = New Global.System.Data.DataColumn("vrutcon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvrutcon)
            Me.columnvdigv = New Global.System.Data.DataColumn("vdigv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdigv)
            Me.columnvpasaporte = New Global.System.Data.DataColumn("vpasaporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpasaporte)
            Me.columnvdireccion = New Global.System.Data.DataColumn("vdireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdireccion)
            Me.columnvruta = New Global.System.Data.DataColumn("vruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvruta)
            Me.columnvtipbul1 = New Global.System.Data.DataColumn("vtipbul1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul1)
            Me.columnvtipbul2 = New Global.System.Data.DataColumn("vtipbul2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul2)
            Me.columnvtipbul3 = New Global.System.Data.DataColumn("vtipbul3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul3)
            Me.columnvcanbul1 = New Global.System.Data.DataColumn("vcanbul1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul1)
            Me.columnvcanbul2 = New Global.System.Data.DataColumn("vcanbul2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul2)
            Me.columnvcanbul3 = New Global.System.Data.DataColumn("vcanbul3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul3)
            Me.columnvmarcas = New Global.System.Data.DataColumn("vmarcas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmarcas)
            Me.columnvpesokb = New Global.System.Data.DataColumn("vpesokb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpesokb)
            Me.columnvcod2 = New Global.System.Data.DataColumn("vcod2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcod2)
            Me.columnvpat2 = New Global.System.Data.DataColumn("vpat2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpat2)
            Me.columnvemptra2 = New Global.System.Data.DataColumn("vemptra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvemptra2)
            Me.columnvnac2 = New Global.System.Data.DataColumn("vnac2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvnac2)
            Me.columnvnomcon2 = New Global.System.Data.DataColumn("vnomcon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvnomcon2)
            Me.columnvrutcon2 = New Global.System.Data.DataColumn("vrutcon2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvrutcon2)
            Me.columnvdigv2 = New Global.System.Data.DataColumn("vdigv2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdigv2)
            Me.columnvpasaport2 = New Global.System.Data.DataColumn("vpasaport2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpasaport2)
            Me.columnvdireccio2 = New Global.System.Data.DataColumn("vdireccio2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvdireccio2)
            Me.columnvruta2 = New Global.System.Data.DataColumn("vruta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvruta2)
            Me.columnvtipbul12 = New Global.System.Data.DataColumn("vtipbul12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul12)
            Me.columnvtipbul22 = New Global.System.Data.DataColumn("vtipbul22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul22)
            Me.columnvtipbul32 = New Global.System.Data.DataColumn("vtipbul32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtipbul32)
            Me.columnvcanbul12 = New Global.System.Data.DataColumn("vcanbul12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul12)
            Me.columnvcanbul22 = New Global.System.Data.DataColumn("vcanbul22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul22)
            Me.columnvcanbul32 = New Global.System.Data.DataColumn("vcanbul32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvcanbul32)
            Me.columnvmarcas2 = New Global.System.Data.DataColumn("vmarcas2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmarcas2)
            Me.columnvpesoskb2 = New Global.System.Data.DataColumn("vpesoskb2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvpesoskb2)
            Me.columnidcod = New Global.System.Data.DataColumn("idcod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcod)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columntotutm = New Global.System.Data.DataColumn("totutm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotutm)
            Me.columntotvtamasi = New Global.System.Data.DataColumn("totvtamasi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotvtamasi)
            Me.columndia15 = New Global.System.Data.DataColumn("dia15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndia15)
            Me.columnmes15 = New Global.System.Data.DataColumn("mes15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmes15)
            Me.columnano15 = New Global.System.Data.DataColumn("ano15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnano15)
            Me.columnnumero15 = New Global.System.Data.DataColumn("numero15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero15)
            Me.columnfechacum = New Global.System.Data.DataColumn("fechacum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechacum)
            Me.columndolar = New Global.System.Data.DataColumn("dolar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndolar)
            Me.columnventa = New Global.System.Data.DataColumn("venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnventa)
            Me.columnnumcor = New Global.System.Data.DataColumn("numcor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumcor)
            Me.columnobser = New Global.System.Data.DataColumn("obser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobser)
            Me.columnarchivo = New Global.System.Data.DataColumn("archivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarchivo)
            Me.columnimpreso = New Global.System.Data.DataColumn("impreso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimpreso)
            Me.columndoc = New Global.System.Data.DataColumn("doc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc)
            Me.columnmonorigen = New Global.System.Data.DataColumn("monorigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonorigen)
            Me.columnprocedencia = New Global.System.Data.DataColumn("procedencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedencia)
            Me.columndestino = New Global.System.Data.DataColumn("destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestino)
            Me.columnotrazonas = New Global.System.Data.DataColumn("otrazonas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrazonas)
            Me.columnzonaextencion = New Global.System.Data.DataColumn("zonaextencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzonaextencion)
            Me.columncodregion = New Global.System.Data.DataColumn("codregion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodregion)
            Me.columnrestopais = New Global.System.Data.DataColumn("restopais", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrestopais)
            Me.columnbaan = New Global.System.Data.DataColumn("baan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaan)
            Me.columnresol_sii = New Global.System.Data.DataColumn("resol_sii", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresol_sii)
            Me.columnfecha_sii = New Global.System.Data.DataColumn("fecha_sii", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_sii)
            Me.columnvalor_utm = New Global.System.Data.DataColumn("valor_utm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_utm)
            Me.columntotal_utm = New Global.System.Data.DataColumn("total_utm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_utm)
            Me.columnimp = New Global.System.Data.DataColumn("imp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp)
            Me.columnNdestino = New Global.System.Data.DataColumn("Ndestino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNdestino)
            Me.columnNorigen = New Global.System.Data.DataColumn("Norigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNorigen)
            Me.columnnMoneda = New Global.System.Data.DataColumn("nMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMoneda)
            Me.columnNregion = New Global.System.Data.DataColumn("Nregion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNregion)
            Me.columnNavanzada = New Global.System.Data.DataColumn("Navanzada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavanzada)
            Me.columnNaduana = New Global.System.Data.DataColumn("Naduana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaduana)
            Me.columnNpais = New Global.System.Data.DataColumn("Npais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNpais)
            Me.columnnVia = New Global.System.Data.DataColumn("nVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVia)
            Me.columnnZona = New Global.System.Data.DataColumn("nZona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnZona)
            Me.columnfecha_resol1 = New Global.System.Data.DataColumn("fecha_resol1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_resol1)
            Me.columnresolucion = New Global.System.Data.DataColumn("resolucion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresolucion)
            Me.columnrutfcomprador = New Global.System.Data.DataColumn("rutfcomprador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrutfcomprador)
            Me.columndigfcomprador = New Global.System.Data.DataColumn("digfcomprador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigfcomprador)
            Me.columnnombreFirmante = New Global.System.Data.DataColumn("nombreFirmante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombreFirmante)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumdoc}, true))
            Me.columnnumint.AllowDBNull = false
            Me.columnnumdoc.AllowDBNull = false
            Me.columnnumdoc.Unique = true
            Me.columnnumvis.ReadOnly = true
            Me.columnnumvis.MaxLength = 8000
            Me.columntipdoc.AllowDBNull = false
            Me.columndigver.MaxLength = 1
            Me.columnglosa.MaxLength = 40
            Me.columndigr1.MaxLength = 1
            Me.columndigr2.MaxLength = 1
            Me.columndigveradq.MaxLength = 1
            Me.columnnombre.MaxLength = 60
            Me.columndireccion.MaxLength = 60
            Me.columnnropoliza.MaxLength = 15
            Me.columnnrocerseg.MaxLength = 15
            Me.columnorimer.MaxLength = 1
            Me.columncodubirec.MaxLength = 5
            Me.columncodubiman.MaxLength = 2
            Me.columncodubigal.MaxLength = 7
            Me.columnsub.MaxLength = 2
            Me.columncodubisecm.MaxLength = 2
            Me.columncodubimall.MaxLength = 7
            Me.columncodubimod.MaxLength = 5
            Me.columncodubirecc.MaxLength = 5
            Me.columncodubimanc.MaxLength = 2
            Me.columnsubc.MaxLength = 10
            Me.columncodubigalc.MaxLength = 7
            Me.columnvisbue.MaxLength = 40
            Me.columnresadu.MaxLength = 8
            Me.columnvpat.MaxLength = 15
            Me.columnvemptra.MaxLength = 40
            Me.columnvnac.MaxLength = 15
            Me.columnvnomcon.MaxLength = 40
            Me.columnvdigv.MaxLength = 1
            Me.columnvpasaporte.MaxLength = 15
            Me.columnvdireccion.MaxLength = 40
            Me.columnvruta.MaxLength = 40
            Me.columnvmarcas.MaxLength = 40
            Me.columnvpat2.MaxLength = 10
            Me.columnvemptra2.MaxLength = 40
            Me.columnvnac2.MaxLength = 15
            Me.columnvnomcon2.MaxLength = 40
            Me.columnvdigv2.MaxLength = 1
            Me.columnvpasaport2.MaxLength = 15
            Me.columnvdireccio2.MaxLength = 40
            Me.columnvruta2.MaxLength = 40
            Me.columnvmarcas2.MaxLength = 40
            Me.columnestado.MaxLength = 30
            Me.columnventa.MaxLength = 10
            Me.columnobser.MaxLength = 50
            Me.columnarchivo.MaxLength = 12
            Me.columnimpreso.MaxLength = 1
            Me.columnprocedencia.MaxLength = 3
            Me.columndestino.MaxLength = 3
            Me.columncodregion.MaxLength = 5
            Me.columnbaan.MaxLength = 15
            Me.columnNdestino.MaxLength = 2147483647
            Me.columnNorigen.MaxLength = 2147483647
            Me.columnnMoneda.AllowDBNull = false
            Me.columnnMoneda.MaxLength = 60
            Me.columnNregion.MaxLength = 50
            Me.columnNavanzada.MaxLength = 50
            Me.columnNaduana.MaxLength = 50
            Me.columnNpais.MaxLength = 50
            Me.columnnVia.MaxLength = 50
            Me.columnnZona.MaxLength = 50
            Me.columnfecha_resol1.ReadOnly = true
            Me.columnfecha_resol1.Caption = "fecha_resol"
            Me.columnfecha_resol1.MaxLength = 10
            Me.columndigfcomprador.MaxLength = 1
            Me.columnnombreFirmante.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewcabeRow() As cabeRow
            Return CType(Me.NewRow,cabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cabeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cabeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cabeRowChangedEvent) Is Nothing) Then
                RaiseEvent cabeRowChanged(Me, New cabeRowChangeEvent(CType(e.Row,cabeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cabeRowChangingEvent) Is Nothing) Then
                RaiseEvent cabeRowChanging(Me, New cabeRowChangeEvent(CType(e.Row,cabeRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
