Namespace Renvalio
Partial Public Class datosAuxiliares
    ''' <summary>
    ''' Each field caches a typed table that also sits in the base Tables collection. The public
    ''' properties return these fields directly rather than looking the tables up. When the
    ''' collection's table instances change, as after Clone, the fields must be re-pointed through
    ''' InitVars.
    ''' </summary>
    Private tableLibro_ventas As Libro_ventasDataTable
    Private tableSpSaldos As SpSaldosDataTable
    Private tableSaldosMovimientos As SaldosMovimientosDataTable
    Private tableSpSaldosAcumulados As SpSaldosAcumuladosDataTable
    Private tablecabecera As cabeceraDataTable
    Private tabledetalle As detalleDataTable
    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the schema setup runs as one initialization
    ''' batch. All six tables exist and are registered once the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    ''' <summary>
    ''' Returns the cached field, not a lookup by name. If the collection's table is replaced, this
    ''' stays on the old instance until InitVars runs.
    ''' </summary>
    Public ReadOnly Property Libro_ventas() As Libro_ventasDataTable
        Get
            Return Me.tableLibro_ventas
        End Get
    End Property
    Public ReadOnly Property SpSaldos() As SpSaldosDataTable
        Get
            Return Me.tableSpSaldos
        End Get
    End Property
    Public ReadOnly Property SaldosMovimientos() As SaldosMovimientosDataTable
        Get
            Return Me.tableSaldosMovimientos
        End Get
    End Property
    Public ReadOnly Property SpSaldosAcumulados() As SpSaldosAcumuladosDataTable
        Get
            Return Me.tableSpSaldosAcumulados
        End Get
    End Property
    Public ReadOnly Property cabecera() As cabeceraDataTable
        Get
            Return Me.tablecabecera
        End Get
    End Property
    Public ReadOnly Property detalle() As detalleDataTable
        Get
            Return Me.tabledetalle
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then re-reads
    ''' every field from the clone's own Tables collection. Without that step the clone's typed
    ''' properties could point at the source dataset's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As datosAuxiliares = CType(MyBase.Clone,datosAuxiliares)
        cln.InitVars
        Return cln
    End Function
    ''' <summary>
    ''' Re-binds each cached field by looking the table up by name and casting it to its typed
    ''' class. If a table with that name exists but is not of the typed class, CType throws an
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableLibro_ventas = CType(MyBase.Tables("Libro_ventas"),Libro_ventasDataTable)
        ' A name absent from the collection yields Nothing. The typed table's own InitVars is then
        ' skipped, so no column lookup runs against a null reference and the property simply
        ' returns Nothing.
        If (Not (Me.tableLibro_ventas) Is Nothing) Then
            Me.tableLibro_ventas.InitVars
        End If
        Me.tableSpSaldos = CType(MyBase.Tables("SpSaldos"),SpSaldosDataTable)
        If (Not (Me.tableSpSaldos) Is Nothing) Then
            Me.tableSpSaldos.InitVars
        End If
        Me.tableSaldosMovimientos = CType(MyBase.Tables("SaldosMovimientos"),SaldosMovimientosDataTable)
        If (Not (Me.tableSaldosMovimientos) Is Nothing) Then
            Me.tableSaldosMovimientos.InitVars
        End If
        ' Each of the six tables goes through the same lookup, cast and null check. They are
        ' independent, so the order here only matters if one of the InitVars calls throws.
        Me.tableSpSaldosAcumulados = CType(MyBase.Tables("SpSaldosAcumulados"),SpSaldosAcumuladosDataTable)
        If (Not (Me.tableSpSaldosAcumulados) Is Nothing) Then
            Me.tableSpSaldosAcumulados.InitVars
        End If
        Me.tablecabecera = CType(MyBase.Tables("cabecera"),cabeceraDataTable)
        If (Not (Me.tablecabecera) Is Nothing) Then
            Me.tablecabecera.InitVars
        End If
        Me.tabledetalle = CType(MyBase.Tables("detalle"),detalleDataTable)
        If (Not (Me.tabledetalle) Is Nothing) Then
            Me.tabledetalle.InitVars
        End If
    End Sub
    ''' <summary>
    ''' Sets the dataset identity and constraint mode, then creates and registers the six typed
    ''' tables. The constructor calls this once, inside BeginInit/EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "datosAuxiliares"
        Me.Prefix = ""
        ' This namespace is written to and expected from XML produced by WriteXml/ReadXml and
        ' schema output. XML carrying another namespace will not map onto these tables.
        Me.Namespace = "http://tempuri.org/datosAuxiliares.xsd"
        ' With constraints enforced, an added or changed row that breaks a unique, null or
        ' foreign-key rule throws at once instead of being accepted.
        Me.EnforceConstraints = true
        ' Tables.Add order fixes the index order in the collection: Libro_ventas is Tables(0),
        ' SpSaldos 1, SaldosMovimientos 2, SpSaldosAcumulados 3, cabecera 4 and detalle 5. Code
        ' using numeric indexes depends on this sequence.
        Me.tableLibro_ventas = New Libro_ventasDataTable()
        MyBase.Tables.Add(Me.tableLibro_ventas)
        Me.tableSpSaldos = New SpSaldosDataTable()
        MyBase.Tables.Add(Me.tableSpSaldos)
        Me.tableSaldosMovimientos = New SaldosMovimientosDataTable()
        MyBase.Tables.Add(Me.tableSaldosMovimientos)
        Me.tableSpSaldosAcumulados = New SpSaldosAcumuladosDataTable()
        MyBase.Tables.Add(Me.tableSpSaldosAcumulados)
        Me.tablecabecera = New cabeceraDataTable()
        MyBase.Tables.Add(Me.tablecabecera)
        Me.tabledetalle = New detalleDataTable()
        MyBase.Tables.Add(Me.tabledetalle)
    End Sub
    ''' <summary>
    ''' Handler signature for this table's typed row events. The sender is the object raising the
    ''' event and e carries the typed row.
    ''' </summary>
    Public Delegate Sub Libro_ventasRowChangeEventHandler(ByVal sender As Object, ByVal e As Libro_ventasRowChangeEvent)
    ''' <summary>
    ''' Event data that pairs the affected typed row with the DataRowAction describing the change.
    ''' Both values are set only in the constructor and exposed read-only.
    ''' </summary>
    Public Class Libro_ventasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Libro_ventasRow
        ''' <summary>
        ''' DataRowAction distinguishes the kind of change, such as Add, Change or Delete, so one
        ''' handler can branch on it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Libro_ventasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the row exactly as passed to the constructor; no cast or lookup happens here.
        ''' </summary>
        Public ReadOnly Property Row() As Libro_ventasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Same event-data pattern as the Libro_ventas one, typed for SpSaldos rows, so handlers
    ''' receive a SpSaldosRow without casting.
    ''' </summary>
    Public Delegate Sub SpSaldosRowChangeEventHandler(ByVal sender As Object, ByVal e As SpSaldosRowChangeEvent)
    Public Class SpSaldosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SpSaldosRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SpSaldosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As SpSaldosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Typed handler and event data for SaldosMovimientos rows, identical in shape to the other
    ''' tables' pairs.
    ''' </summary>
    Public Delegate Sub SaldosMovimientosRowChangeEventHandler(ByVal sender As Object, ByVal e As SaldosMovimientosRowChangeEvent)
    Public Class SaldosMovimientosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SaldosMovimientosRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SaldosMovimientosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As SaldosMovimientosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Typed handler and event data for SpSaldosAcumulados rows. Only the row type differs from the
    ''' other tables' pairs.
    ''' </summary>
    Public Delegate Sub SpSaldosAcumuladosRowChangeEventHandler(ByVal sender As Object, ByVal e As SpSaldosAcumuladosRowChangeEvent)
    Public Class SpSaldosAcumuladosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SpSaldosAcumuladosRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SpSaldosAcumuladosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As SpSaldosAcumuladosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Typed handler and event data for cabecera rows. This delegate is the type of the four
    ''' cabecera events declared in cabeceraDataTable.
    ''' </summary>
    Public Delegate Sub cabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As cabeceraRowChangeEvent)
    Public Class cabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As cabeceraRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As cabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As cabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Typed handler and event data for detalle rows. The row is stored as given, with no null
    ''' check, so Row can be Nothing if constructed that way.
    ''' </summary>
    Public Delegate Sub detalleRowChangeEventHandler(ByVal sender As Object, ByVal e As detalleRowChangeEvent)
    Public Class detalleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As detalleRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As detalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As detalleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Partial Public Class Libro_ventasDataTable
        ''' <summary>
        ''' TableName is set before BeginInit so the name is already in place while InitClass builds
        ''' the table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Libro_ventas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table-level settings from an existing table. table.DataSet is dereferenced
        ''' unconditionally, so the source table must belong to a DataSet or a
        ''' NullReferenceException follows.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source table overrides its DataSet's value. A
            ' table that merely inherits the dataset default keeps inheriting instead of getting a
            ' fixed copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name text. For example, a table on es-CL
            ' inside a dataset on en-US gets es-CL copied, while matching names leave Locale
            ' inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not they differ
            ' from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Column accessors return fields assigned by the table's InitVars. Before that runs, or
        ''' when the named column is absent, they return Nothing.
        ''' </summary>
        Public ReadOnly Property tipdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipdoc
            End Get
        End Property
        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property
        Public ReadOnly Property numdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumdoc
            End Get
        End Property
        Public ReadOnly Property rutadqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutadq
            End Get
        End Property
        Public ReadOnly Property digveradqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigveradq
            End Get
        End Property
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        Public ReadOnly Property fechadocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechadoc
            End Get
        End Property
        Public ReadOnly Property dolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolar
            End Get
        End Property
        Public ReadOnly Property totalcifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalcif
            End Get
        End Property
        Public ReadOnly Property totalvtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalvta
            End Get
        End Property
        Public ReadOnly Property totimpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotimp
            End Get
        End Property
        ''' <summary>
        ''' Shortcut for Rows.Count. It counts rows in the collection, including rows marked Deleted
        ''' but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the untyped row to the typed row class. An index outside 0 to Count-1 throws from
        ''' the Rows collection before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Libro_ventasRow
            Get
                Return CType(Me.Rows(index),Libro_ventasRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed counterpart of the base RowChanging notification, giving handlers a
        ''' Libro_ventasRow inside the event data.
        ''' </summary>
        Public Event Libro_ventasRowChanging As Libro_ventasRowChangeEventHandler
    End Class
    Partial Public Class cabeceraDataTable
        ''' <summary>
        ''' First column of cabecera. numint is the one column with no parameter in the long
        ''' AddcabeceraRow overload.
        ''' </summary>
        Public ReadOnly Property numintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumint
            End Get
        End Property
        Public ReadOnly Property procedenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocedencia
            End Get
        End Property
        Public ReadOnly Property destinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndestino
            End Get
        End Property
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        Public ReadOnly Property idclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcliente
            End Get
        End Property
        Public ReadOnly Property rutclieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutclie
            End Get
        End Property
        Public ReadOnly Property digvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigv
            End Get
        End Property
        Public ReadOnly Property pasaporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpasaporte
            End Get
        End Property
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        Public ReadOnly Property direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndireccion
            End Get
        End Property
        Public ReadOnly Property vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendedor
            End Get
        End Property
        Public ReadOnly Property paidesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaides
            End Get
        End Property
        Public ReadOnly Property otrazonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrazonas
            End Get
        End Property
        Public ReadOnly Property zonaextensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzonaextension
            End Get
        End Property
        Public ReadOnly Property codregionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodregion
            End Get
        End Property
        Public ReadOnly Property restopaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrestopais
            End Get
        End Property
        Public ReadOnly Property forpagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforpag
            End Get
        End Property
        Public ReadOnly Property tipdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipdoc
            End Get
        End Property
        Public ReadOnly Property monvenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonven
            End Get
        End Property
        Public ReadOnly Property monorigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonorigen
            End Get
        End Property
        Public ReadOnly Property dolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolar
            End Get
        End Property
        Public ReadOnly Property resol_siiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresol_sii
            End Get
        End Property
        Public ReadOnly Property fecha_siiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_sii
            End Get
        End Property
        Public ReadOnly Property resol_aduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresol_adu
            End Get
        End Property
        Public ReadOnly Property reshasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreshas
            End Get
        End Property
        Public ReadOnly Property valor_utmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalor_utm
            End Get
        End Property
        Public ReadOnly Property total_utmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_utm
            End Get
        End Property
        Public ReadOnly Property ordcomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordcom
            End Get
        End Property
        Public ReadOnly Property ordvenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordven
            End Get
        End Property
        Public ReadOnly Property aduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaduana
            End Get
        End Property
        Public ReadOnly Property avanzadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavanzada
            End Get
        End Property
        Public ReadOnly Property viatraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviatra
            End Get
        End Property
        Public ReadOnly Property codubireccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubirecc
            End Get
        End Property
        Public ReadOnly Property codubimancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubimanc
            End Get
        End Property
        Public ReadOnly Property codubigalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubigalc
            End Get
        End Property
        Public ReadOnly Property cliasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliaso
            End Get
        End Property
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        Public ReadOnly Property numsrfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumsrf
            End Get
        End Property
        Public ReadOnly Property observacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservacion
            End Get
        End Property
        Public ReadOnly Property impuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpuesto
            End Get
        End Property
        Public ReadOnly Property docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc
            End Get
        End Property
        Public ReadOnly Property placumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplacum
            End Get
        End Property
        Public ReadOnly Property boddesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboddes
            End Get
        End Property
        Public ReadOnly Property GlosaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlosa
            End Get
        End Property
        Public ReadOnly Property rutusuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutusuario
            End Get
        End Property
        Public ReadOnly Property tipoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoCliente
            End Get
        End Property
        Public ReadOnly Property descripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrip
            End Get
        End Property
        ''' <summary>
        ''' Current row count of cabecera, read directly from Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Typed indexer; the cast holds because this table creates cabeceraRow instances for its
        ''' rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As cabeceraRow
            Get
                Return CType(Me.Rows(index),cabeceraRow)
            End Get
        End Property
        ''' <summary>
        ''' Four typed notifications share one handler type. Changing and Deleting come before a
        ''' change is applied; Changed and Deleted come after.
        ''' </summary>
        Public Event cabeceraRowChanging As cabeceraRowChangeEventHandler
        Public Event cabeceraRowChanged As cabeceraRowChangeEventHandler
        Public Event cabeceraRowDeleting As cabeceraRowChangeEventHandler
        Public Event cabeceraRowDeleted As cabeceraRowChangeEventHandler
        ''' <summary>
        ''' Adds a row that already exists. It must come from this table's NewRow and not yet be
        ''' attached; a row owned by another table, or added twice, throws from Rows.Add.
        ''' </summary>
        Public Overloads Sub AddcabeceraRow(ByVal row As cabeceraRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Builds a row from positional values and appends it. The 47 parameters follow cabecera's
        ''' column order after numint, which gets no value from the caller.
        ''' </summary>
        Public Overloads Function AddcabeceraRow(ByVal procedencia As String, ByVal destino As String, ByVal fecha As Date, ByVal estado As String, ByVal idcliente As Integer, ByVal rutclie As Integer, ByVal digv As String, ByVal pasaporte As Integer, ByVal nombre As String, ByVal direccion As String, ByVal vendedor As Integer, ByVal paides As Integer, ByVal otrazonas As Integer, ByVal zonaextension As Integer, ByVal codregion As String, ByVal restopais As Integer, ByVal forpag As String, ByVal tipdoc As Integer, ByVal monven As Integer, ByVal monorigen As Integer, ByVal dolar As Decimal, ByVal resol_sii As Integer, ByVal fecha_sii As Date, ByVal resol_adu As String, ByVal reshas As Date, ByVal valor_utm As Decimal, ByVal total_utm As Decimal, ByVal ordcom As String, ByVal ordven As String, ByVal aduana As Integer, ByVal avanzada As Integer, ByVal viatra As Integer, ByVal codubirecc As String, ByVal codubimanc As String, ByVal codubigalc As String, ByVal cliaso As Integer, ByVal tipo As String, ByVal numsrf As String, ByVal observacion As String, ByVal impuesto As Integer, ByVal doc As Integer, ByVal placum As Integer, ByVal boddes As Integer, ByVal Glosa As String, ByVal rutusuario As Integer, ByVal tipoCliente As Integer, ByVal descrip As String) As cabeceraRow
            ' NewRow creates a detached cabeceraRow carrying the table's schema and column
            ' defaults. It is not yet part of Rows.
            Dim rowcabeceraRow As cabeceraRow = CType(Me.NewRow,cabeceraRow)
            ' Positions must match the column order exactly. Slot 0 is Nothing for numint, slot 1
            ' is procedencia, slot 21 is dolar and slot 47 is descrip, giving 48 values for 48
            ' columns. Reordering columns without updating this array silently puts values in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {Nothing, procedencia, destino, fecha, estado, idcliente, rutclie, digv, pasaporte, nombre, direccion, vendedor, paides, otrazonas, zonaextension, codregion, restopais, forpag, tipdoc, monven, monorigen, dolar, resol_sii, fecha_sii, resol_adu, reshas, valor_utm, total_utm, ordcom, ordven, aduana, avanzada, viatra, codubirecc, codubimanc, codubigalc, cliaso, tipo, numsrf, observacion, impuesto, doc, placum, boddes, Glosa, rutusuario, tipoCliente, descrip}
            ' A Nothing entry in ItemArray leaves that column at its default or generated value,
            ' which is how numint is filled without the caller supplying it.
            rowcabeceraRow.ItemArray = columnValuesArray
            ' Only here does the row join the table. Under EnforceConstraints, a duplicate key or
            ' disallowed null throws from this call and the row is not returned.
            Me.Rows.Add(rowcabeceraRow)
            Return rowcabeceraRow
        End Function
        ''' <summary>
        ''' The base clone produces a cabeceraDataTable through CreateInstance with the copied
        ''' schema. InitVars then points the column fields at the clone's own columns instead of the
        ''' source table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cabeceraDataTable = CType(MyBase.Clone,cabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base DataTable calls this when cloning or copying, so the copy is of the typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cabeceraDataTable()
        End Function
        ''' <summary>
        ''' Binds every column field by name lookup in the Columns collection. A name absent from
        ''' the collection leaves its field Nothing, and the matching Column property then returns
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnnumint = MyBase.Columns("numint")
            Me.columnprocedencia = MyBase.Columns("procedencia")
            Me.columndestino = MyBase.Columns("destino")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnidcliente = MyBase.Columns("idcliente")
            Me.columnrutclie = MyBase.Columns("rutclie")
            Me.columndigv = MyBase.Columns("digv")
            Me.columnpasaporte = MyBase.Columns("pasaporte")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columnpaides = MyBase.Columns("paides")
            Me.columnotrazonas = MyBase.Columns("otrazonas")
            Me.columnzonaextension = MyBase.Columns("zonaextension")
            Me.columncodregion = MyBase.Columns("codregion")
            Me.columnrestopais = MyBase.Columns("restopais")
            Me.columnforpag = MyBase.Columns("forpag")
            Me.columntipdoc = MyBase.Columns("tipdoc")
            Me.columnmonven = MyBase.Columns("monven")
            Me.columnmonorigen = MyBase.Columns("monorigen")
            Me.columndolar = MyBase.Columns("dolar")
            Me.columnresol_sii = MyBase.Columns("resol_sii")
            Me.columnfecha_sii = MyBase.Columns("fecha_sii")
            Me.columnresol_adu = MyBase.Columns("resol_adu")
            Me.columnreshas = MyBase.Columns("reshas")
            Me.columnvalor_utm = MyBase.Columns("valor_utm")
            Me.columntotal_utm = MyBase.Columns("total_utm")
            Me.columnordcom = MyBase.Columns("ordcom")
            Me.columnordven = MyBase.Columns("ordven")
            Me.columnaduana = MyBase.Columns("aduana")
            Me.columnavanzada = MyBase.Columns("avanzada")
            Me.columnviatra = MyBase.Columns("viatra")
            Me.columncodubirecc = MyBase.Columns("codubirecc")
            Me.columncodubimanc = MyBase.Columns("codubimanc")
            Me.columncodubigalc = MyBase.Columns("codubigalc")
            Me.columncliaso = MyBase.Columns("cliaso")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnnumsrf = MyBase.Columns("numsrf")
            Me.columnobservacion = MyBase.Columns("observacion")
            Me.columnimpuesto = MyBase.Columns("impuesto")
            Me.columndoc = MyBase.Columns("doc")
            Me.columnplacum = MyBase.Columns("placum")
            Me.columnboddes = MyBase.Columns("boddes")
            Me.columnGlosa = MyBase.Columns("Glosa")
            Me.columnrutusuario = MyBase.Columns("rutusuario")
            Me.columntipoCliente = MyBase.Columns("tipoCliente")
            Me.columndescrip = MyBase.Columns("descrip")
        End Sub
    End Class
    Partial Public Class Libro_ventasRow
        ''' <summary>
        ''' Typed access to the row's current value. A DBNull cell fails the cast to String, and
        ''' that InvalidCastException is rethrown as a StrongTypingException with the original as
        ''' inner exception.
        ''' </summary>
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is in Spanish, like every other strong-typing message in these
                    ' row classes. Callers should catch StrongTypingException, not
                    ' InvalidCastException, for this property.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer, so column type checks and the table's change
                ' events apply to the assignment.
                Me(Me.tableLibro_ventas.nombreColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' A date cell holding DBNull cannot become a Date, so reading it throws the
        ''' StrongTypingException below rather than returning a default date.
        ''' </summary>
        Public Property fechadoc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.fechadocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechadoc' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibro_ventas.fechadocColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal cells follow the same rule: DBNull throws instead of reading as zero, so a
        ''' missing amount cannot be mistaken for 0.
        ''' </summary>
        Public Property dolar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.dolarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dolar' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibro_ventas.dolarColumn) = value
            End Set
        End Property
        Public Property totalcif() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.totalcifColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totalcif' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibro_ventas.totalcifColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same wrapping as the other Libro_ventas properties. Every property of this row class
        ''' converts a failed cast into a StrongTypingException.
        ''' </summary>
        Public Property totalvta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.totalvtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totalvta' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibro_ventas.totalvtaColumn) = value
            End Set
        End Property
        Public Property totimp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibro_ventas.totimpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totimp' de la tabla 'Libro_ventas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibro_ventas.totimpColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class SpSaldosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Caches the owning table in its typed form so each property reaches its column without
        ''' casting Me.Table on every access.
        ''' </summary>
        Private tableSpSaldos As SpSaldosDataTable
        ''' <summary>
        ''' DataRowBuilder is supplied by the table when it creates rows. That is why the
        ''' constructor is Friend and rows come from NewRow rather than New.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpSaldos = CType(Me.Table,SpSaldosDataTable)
        End Sub
        ''' <summary>
        ''' Unlike fechavis and descrip1, this property has no Try block. A DBNull here throws a
        ''' plain InvalidCastException, not a StrongTypingException, and the same holds for codigo,
        ''' descrip, umed, saldo and bodega.
        ''' </summary>
        Public Property zeta() As String
            Get
                Return CType(Me(Me.tableSpSaldos.zetaColumn),String)
            End Get
            Set
                Me(Me.tableSpSaldos.zetaColumn) = value
            End Set
        End Property
        Public Property codigo() As String
            Get
                Return CType(Me(Me.tableSpSaldos.codigoColumn),String)
            End Get
            Set
                Me(Me.tableSpSaldos.codigoColumn) = value
            End Set
        End Property
        Public Property descrip() As String
            Get
                Return CType(Me(Me.tableSpSaldos.descripColumn),String)
            End Get
            Set
                Me(Me.tableSpSaldos.descripColumn) = value
            End Set
        End Property
        Public Property umed() As String
            Get
                Return CType(Me(Me.tableSpSaldos.umedColumn),String)
            End Get
            Set
                Me(Me.tableSpSaldos.umedColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal read with no wrapping. A DBNull saldo raises InvalidCastException straight to
        ''' the caller.
        ''' </summary>
        Public Property saldo() As Decimal
            Get
                Return CType(Me(Me.tableSpSaldos.saldoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSpSaldos.saldoColumn) = value
            End Set
        End Property
        Public Property bodega() As Integer
            Get
                Return CType(Me(Me.tableSpSaldos.bodegaColumn),Integer)
            End Get
            Set
                Me(Me.tableSpSaldos.bodegaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Only fechavis and descrip1 in this row class wrap the cast, so only these two report
        ''' DBNull as a StrongTypingException.
        ''' </summary>
        Public Property fechavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpSaldos.fechavisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechavis' de la tabla 'SpSaldos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpSaldos.fechavisColumn) = value
            End Set
        End Property
        Public Property descrip1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpSaldos.descrip1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descrip1' de la tabla 'SpSaldos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpSaldos.descrip1Column) = value
            End Set
        End Property
    End Class
    Partial Public Class SaldosMovimientosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, set once when the row is constructed and used by
        ''' every property below.
        ''' </summary>
        Private tableSaldosMovimientos As SaldosMovimientosDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaldosMovimientos = CType(Me.Table,SaldosMovimientosDataTable)
        End Sub
        ''' <summary>
        ''' Every property of SaldosMovimientosRow uses the Try/Catch wrapping, so any of them can
        ''' throw StrongTypingException on a DBNull cell.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.FechaColumn) = value
            End Set
        End Property
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tipo' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.TipoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reading an Integer from a DBNull cell fails the cast and surfaces as
        ''' StrongTypingException. There is no fallback to 0.
        ''' </summary>
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.FolioColumn) = value
            End Set
        End Property
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.IDColumn) = value
            End Set
        End Property
        Public Property zeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.zetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'zeta' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.zetaColumn) = value
            End Set
        End Property
        Public Property codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigo' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.codigoColumn) = value
            End Set
        End Property
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.CantidadColumn) = value
            End Set
        End Property
        Public Property saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldo' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.saldoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads the stored StockDisponible value; nothing is computed from saldo or Cantidad here.
        ''' </summary>
        Public Property StockDisponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSaldosMovimientos.StockDisponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StockDisponible' de la tabla 'SaldosMovimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldosMovimientos.StockDisponibleColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class SpSaldosAcumuladosRow
        ''' <summary>
        ''' Same construction as the other typed rows: the DataRowBuilder goes to the base, and the
        ''' owning table is cached in its typed form.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpSaldosAcumulados = CType(Me.Table,SpSaldosAcumuladosDataTable)
        End Sub
    End Class
    Partial Public Class cabeceraRow
        ''' <summary>
        ''' cabeceraRow properties read the column fields cached in cabeceraDataTable. If InitVars
        ''' left a field Nothing, indexing the row with it fails before the cast.
        ''' </summary>
        Public Property viatra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.viatraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'viatra' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.viatraColumn) = value
            End Set
        End Property
        Public Property codubirecc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubireccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubirecc' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubireccColumn) = value
            End Set
        End Property
        Public Property codubimanc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubimancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimanc' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubimancColumn) = value
            End Set
        End Property
        Public Property codubigalc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubigalcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubigalc' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubigalcColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer read wrapped in the DBNull-to-StrongTypingException conversion, like the other
        ''' nullable-looking cabecera columns here.
        ''' </summary>
        Public Property cliaso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.cliasoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliaso' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.cliasoColumn) = value
            End Set
        End Property
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.tipoColumn) = value
            End Set
        End Property
        Public Property numsrf() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.numsrfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numsrf' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.numsrfColumn) = value
            End Set
        End Property
        Public Property observacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.observacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observacion' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.observacionColumn) = value
            End Set
        End Property
        Public Property impuesto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.impuestoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'impuesto' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.impuestoColumn) = value
            End Set
        End Property
        Public Property doc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.docColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'doc' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.docColumn) = value
            End Set
        End Property
        Public Property placum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.placumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'placum' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.placumColumn) = value
            End Set
        End Property
        Public Property boddes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.boddesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'boddes' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.boddesColumn) = value
            End Set
        End Property
        Public Property Glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.GlosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Glosa' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.GlosaColumn) = value
            End Set
        End Property
        Public Property rutusuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.rutusuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutusuario' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.rutusuarioColumn) = value
            End Set
        End Property
        Public Property tipoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.tipoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipoCliente' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.tipoClienteColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The only cabecera property in this class without a Try block. A DBNull descrip throws a
        ''' plain InvalidCastException.
        ''' </summary>
        Public Property descrip() As String
            Get
                Return CType(Me(Me.tablecabecera.descripColumn),String)
            End Get
            Set
                Me(Me.tablecabecera.descripColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class detalleRow
        ''' <summary>
        ''' detalleRow mixes both patterns. bodega, salida, codara, gal, manz, ubic, fechavis,
        ''' nrovis, moneda, boddes and codmod wrap the cast; ano, item, descripcion and desmar do
        ''' not.
        ''' </summary>
        Public Property bodega() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.bodegaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bodega' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.bodegaColumn) = value
            End Set
        End Property
        Public Property salida() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.salidaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'salida' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.salidaColumn) = value
            End Set
        End Property
        Public Property codara() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.codaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codara' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.codaraColumn) = value
            End Set
        End Property
        Public Property gal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.galColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'gal' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.galColumn) = value
            End Set
        End Property
        Public Property manz() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.manzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'manz' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.manzColumn) = value
            End Set
        End Property
        Public Property ubic() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.ubicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubic' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.ubicColumn) = value
            End Set
        End Property
        Public Property fechavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.fechavisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechavis' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.fechavisColumn) = value
            End Set
        End Property
        Public Property nrovis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.nrovisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrovis' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.nrovisColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' No Try block, so a DBNull ano throws InvalidCastException directly.
        ''' </summary>
        Public Property ano() As Integer
            Get
                Return CType(Me(Me.tabledetalle.anoColumn),Integer)
            End Get
            Set
                Me(Me.tabledetalle.anoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal read with no wrapping; a DBNull cell throws InvalidCastException instead of
        ''' StrongTypingException.
        ''' </summary>
        Public Property item() As Decimal
            Get
                Return CType(Me(Me.tabledetalle.itemColumn),Decimal)
            End Get
            Set
                Me(Me.tabledetalle.itemColumn) = value
            End Set
        End Property
        Public Property moneda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.monedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'moneda' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.monedaColumn) = value
            End Set
        End Property
        Public Property boddes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.boddesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'boddes' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.boddesColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' descripcion and desmar read Strings without wrapping. Unlike the wrapped String
        ''' properties, their failure surfaces as InvalidCastException.
        ''' </summary>
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tabledetalle.descripcionColumn),String)
            End Get
            Set
                Me(Me.tabledetalle.descripcionColumn) = value
            End Set
        End Property
        Public Property desmar() As String
            Get
                Return CType(Me(Me.tabledetalle.desmarColumn),String)
            End Get
            Set
                Me(Me.tabledetalle.desmarColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Last property of detalleRow. It uses the wrapped pattern, so a DBNull codmod raises
        ''' StrongTypingException with the column and table named in the message.
        ''' </summary>
        Public Property codmod() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.codmodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codmod' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.codmodColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
