Namespace Renvalio
Partial Public Class DocuentoIngreso
    ''' <summary>
    ''' Handlers attached to Adjuntos row events must match this signature; everything about the
    ''' change arrives in e, both the AdjuntosRow itself and the DataRowAction that was applied to
    ''' it.
    ''' </summary>
    Public Delegate Sub AdjuntosRowChangeEventHandler(ByVal sender As Object, ByVal e As AdjuntosRowChangeEvent)
    ''' <summary>
    ''' Holds one AdjuntosRow and the DataRowAction applied to it. Both are fixed when the object is
    ''' built and are exposed only through read-only properties, so one handler cannot redirect the
    ''' event for handlers that run after it.
    ''' </summary>
    Public Class AdjuntosRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Set once in the constructor; no member shown here reassigns it.
        ''' </summary>
        Private eventRow As AdjuntosRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments exactly as given, with no null check, so Row returns Nothing if
        ''' the code raising the event passed Nothing.
        ''' </summary>
        Public Sub New(ByVal row As AdjuntosRow, ByVal action As Global.System.Data.DataRowAction)
            ' The EventArgs base constructor runs before the two fields are filled; it takes no
            ' data of its own.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Check Action before reading values from this row: once a DataRow has been deleted,
        ''' reading its current values throws DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Row() As AdjuntosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' DataRowAction comes from System.Data and includes values such as Add, Change, Delete,
        ''' Commit and Rollback, so one handler can branch on the kind of change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for Bultos row events; apart from the row type it matches the Adjuntos
    ''' delegate above.
    ''' </summary>
    Public Delegate Sub BultosRowChangeEventHandler(ByVal sender As Object, ByVal e As BultosRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one BultosRow. The row and the action are captured together, so a
    ''' handler always sees the action paired with the row it applied to.
    ''' </summary>
    Public Class BultosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As BultosRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps the references it receives and does not copy or validate them.
        ''' </summary>
        Public Sub New(ByVal row As BultosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' The BultosRow the event refers to, as passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As BultosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Tells a handler whether the row was added, changed, deleted, committed or rolled back,
        ''' among other DataRowAction values.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for Empresa row events. The sender parameter is typed Object, so handlers
    ''' cast it themselves if they need it.
    ''' </summary>
    Public Delegate Sub EmpresaRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpresaRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one EmpresaRow; it is read-only once constructed.
    ''' </summary>
    Public Class EmpresaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EmpresaRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Both values are stored unchanged; the class itself places no constraint on which action
        ''' goes with which row.
        ''' </summary>
        Public Sub New(ByVal row As EmpresaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the EmpresaRow stored at construction.
        ''' </summary>
        Public ReadOnly Property Row() As EmpresaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the DataRowAction stored at construction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for Organismos row events.
    ''' </summary>
    Public Delegate Sub OrganismosRowChangeEventHandler(ByVal sender As Object, ByVal e As OrganismosRowChangeEvent)
    ''' <summary>
    ''' Event data pairing one OrganismosRow with the DataRowAction applied to it, laid out the same
    ''' way as the other event classes in this file.
    ''' </summary>
    Public Class OrganismosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As OrganismosRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No argument is checked; the caller decides what row and action to report.
        ''' </summary>
        Public Sub New(ByVal row As OrganismosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' The affected OrganismosRow; after a deletion, only its original values can still be
        ''' read, not its current ones.
        ''' </summary>
        Public ReadOnly Property Row() As OrganismosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the action stored at construction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for Contenedor row events.
    ''' </summary>
    Public Delegate Sub ContenedorRowChangeEventHandler(ByVal sender As Object, ByVal e As ContenedorRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one ContenedorRow; it carries only the row and the action and
    ''' holds no reference to the table.
    ''' </summary>
    Public Class ContenedorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ContenedorRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Saves the row and action references with no copying or validation.
        ''' </summary>
        Public Sub New(ByVal row As ContenedorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the ContenedorRow passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As ContenedorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the DataRowAction passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for Firmas row events.
    ''' </summary>
    Public Delegate Sub FirmasRowChangeEventHandler(ByVal sender As Object, ByVal e As FirmasRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one FirmasRow, immutable after construction.
    ''' </summary>
    Public Class FirmasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FirmasRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the arguments as given; a Nothing row is accepted here.
        ''' </summary>
        Public Sub New(ByVal row As FirmasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the FirmasRow stored at construction.
        ''' </summary>
        Public ReadOnly Property Row() As FirmasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Lets a handler tell, for example, an Add from a Change before it touches the row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for cabecera row events, whose e carries a cabeceraRow.
    ''' </summary>
    Public Delegate Sub cabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As cabeceraRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one cabeceraRow, with the same read-only row and action pair as
    ''' the other event classes.
    ''' </summary>
    Public Class cabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As cabeceraRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments unchanged.
        ''' </summary>
        Public Sub New(ByVal row As cabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the cabeceraRow that changed, so a handler can read its typed properties such as
        ''' glosa or opflete.
        ''' </summary>
        Public ReadOnly Property Row() As cabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' The kind of change; check it before reading values from a deleted row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Listener signature for detalle row events.
    ''' </summary>
    Public Delegate Sub detalleRowChangeEventHandler(ByVal sender As Object, ByVal e As detalleRowChangeEvent)
    ''' <summary>
    ''' Event data for a change to one detalleRow.
    ''' </summary>
    Public Class detalleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As detalleRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action exactly as received.
        ''' </summary>
        Public Sub New(ByVal row As detalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the detalleRow that changed; its typed properties such as numite and numint can
        ''' be read from it.
        ''' </summary>
        Public ReadOnly Property Row() As detalleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the DataRowAction stored at construction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Partial Public Class cabeceraDataTable
        ''' <summary>
        ''' Returns the DataColumn that InitVars looked up by name. The column is not searched for
        ''' again on each call, so this property returns Nothing if InitVars found no column called
        ''' numerovis.
        ''' </summary>
        Public ReadOnly Property numerovisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerovis
            End Get
        End Property
        ''' <summary>
        ''' fechavis holds a Date; AddcabeceraRow places it at index 2 of its value array, after
        ''' numint and numerovis.
        ''' </summary>
        Public ReadOnly Property fechavisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechavis
            End Get
        End Property
        ''' <summary>
        ''' Like every column property here, this hands out the live DataColumn object, so changes
        ''' made through it, such as to AllowDBNull or DefaultValue, affect the table itself.
        ''' </summary>
        Public ReadOnly Property docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc
            End Get
        End Property
        Public ReadOnly Property tipodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodoc
            End Get
        End Property
        Public ReadOnly Property rutusuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutusu
            End Get
        End Property
        ''' <summary>
        ''' digver sits at index 6 of the AddcabeceraRow array; its row-level String accessor is not
        ''' among the members shown here.
        ''' </summary>
        Public ReadOnly Property digverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigver
            End Get
        End Property
        Public ReadOnly Property tipotramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipotram
            End Get
        End Property
        Public ReadOnly Property tipogaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipogaran
            End Get
        End Property
        Public ReadOnly Property numgaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumgaran
            End Get
        End Property
        ''' <summary>
        ''' anogar is passed to AddcabeceraRow as a Decimal, at index 10 of the value array.
        ''' </summary>
        Public ReadOnly Property anogarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanogar
            End Get
        End Property
        Public ReadOnly Property codmonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodmon
            End Get
        End Property
        Public ReadOnly Property bodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbod
            End Get
        End Property
        Public ReadOnly Property descripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrip
            End Get
        End Property
        Public ReadOnly Property monedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoneda
            End Get
        End Property
        Public ReadOnly Property zonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzonas
            End Get
        End Property
        Public ReadOnly Property paisproceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaisproce
            End Get
        End Property
        Public ReadOnly Property paisprocedenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaisprocedencia
            End Get
        End Property
        Public ReadOnly Property paisorigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaisorigen
            End Get
        End Property
        ''' <summary>
        ''' valfob is the first of the five Decimal amount columns that sit next to each other
        ''' (valfob, valfle, valseg, valcifus, monto_operacion), at indexes 19 to 23 of the
        ''' AddcabeceraRow array.
        ''' </summary>
        Public ReadOnly Property valfobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalfob
            End Get
        End Property
        Public ReadOnly Property valfleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalfle
            End Get
        End Property
        Public ReadOnly Property valsegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalseg
            End Get
        End Property
        Public ReadOnly Property valcifusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalcifus
            End Get
        End Property
        Public ReadOnly Property monto_operacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonto_operacion
            End Get
        End Property
        Public ReadOnly Property clausulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclausula
            End Get
        End Property
        Public ReadOnly Property trasporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrasporte
            End Get
        End Property
        Public ReadOnly Property codviaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodvia
            End Get
        End Property
        Public ReadOnly Property paisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaisor
            End Get
        End Property
        Public ReadOnly Property origenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorigen
            End Get
        End Property
        Public ReadOnly Property pueembColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpueemb
            End Get
        End Property
        Public ReadOnly Property region_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_codigo
            End Get
        End Property
        Public ReadOnly Property procedesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocedes
            End Get
        End Property
        Public ReadOnly Property tipdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipdoc
            End Get
        End Property
        Public ReadOnly Property TramiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramite
            End Get
        End Property
        Public ReadOnly Property NpuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNpuerto
            End Get
        End Property
        Public ReadOnly Property codubimallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubimall
            End Get
        End Property
        Public ReadOnly Property codubisecmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubisecm
            End Get
        End Property
        Public ReadOnly Property codubimodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubimod
            End Get
        End Property
        Public ReadOnly Property ubicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnubicacion
            End Get
        End Property
        ''' <summary>
        ''' The xml column is passed to AddcabeceraRow as a String at index 39; nothing shown here
        ''' parses its contents.
        ''' </summary>
        Public ReadOnly Property xmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxml
            End Get
        End Property
        Public ReadOnly Property NregionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNregion
            End Get
        End Property
        Public ReadOnly Property ndepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnndeposito
            End Get
        End Property
        Public ReadOnly Property fdepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdeposito
            End Get
        End Property
        ''' <summary>
        ''' rutr1 and digvr1 sit next to each other at indexes 43 and 44 of the AddcabeceraRow
        ''' array.
        ''' </summary>
        Public ReadOnly Property rutr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutr1
            End Get
        End Property
        Public ReadOnly Property digvr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndigvr1
            End Get
        End Property
        Public ReadOnly Property adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadicional
            End Get
        End Property
        Public ReadOnly Property trasextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrasext
            End Get
        End Property
        Public ReadOnly Property traschileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntraschile
            End Get
        End Property
        Public ReadOnly Property opfleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopflete
            End Get
        End Property
        Public ReadOnly Property opseguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopseguro
            End Get
        End Property
        Public ReadOnly Property codigo_almacenistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_almacenista
            End Get
        End Property
        Public ReadOnly Property idebulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidebul
            End Get
        End Property
        Public ReadOnly Property ubic_zonaprimariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnubic_zonaprimaria
            End Get
        End Property
        ''' <summary>
        ''' glosa is the last column that InitVars binds and the last entry, index 53, in the
        ''' AddcabeceraRow array.
        ''' </summary>
        Public ReadOnly Property glosaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnglosa
            End Get
        End Property
        ''' <summary>
        ''' Same as Rows.Count, so it also counts rows that are marked Deleted but whose deletion
        ''' has not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows by position and casts the result to cabeceraRow. An index outside 0 to
        ''' Count - 1 makes the DataRowCollection throw, and positions shift when earlier rows are
        ''' removed.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As cabeceraRow
            Get
                Return CType(Me.Rows(index),cabeceraRow)
            End Get
        End Property
        ''' <summary>
        ''' Attaches a row that was made with this table's NewRow. Rows.Add throws ArgumentException
        ''' if the row already belongs to a table, and it raises the row-changing events and applies
        ''' the table's constraints.
        ''' </summary>
        Public Overloads Sub AddcabeceraRow(ByVal row As cabeceraRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Builds and attaches a row from 54 values in one call. The parameter order must match the
        ''' table's column order exactly, because the values are assigned by position and not by
        ''' name.
        ''' </summary>
        Public Overloads Function AddcabeceraRow(ByVal numint As Integer, ByVal numerovis As String, ByVal fechavis As Date, ByVal doc As String, ByVal tipodoc As Integer, ByVal rutusu As Decimal, ByVal digver As String, ByVal tipotram As String, ByVal tipogaran As String, ByVal numgaran As Decimal, ByVal anogar As Decimal, ByVal codmon As Decimal, ByVal bod As String, ByVal descrip As String, ByVal moneda As String, ByVal zonas As String, ByVal paisproce As String, ByVal paisprocedencia As Integer, ByVal paisorigen As String, ByVal valfob As Decimal, ByVal valfle As Decimal, ByVal valseg As Decimal, ByVal valcifus As Decimal, ByVal monto_operacion As Decimal, ByVal clausula As String, ByVal trasporte As String, ByVal codvia As Decimal, ByVal paisor As Integer, ByVal origen As String, ByVal pueemb As Integer, ByVal region_codigo As String, ByVal procedes As String, ByVal tipdoc As Integer, ByVal Tramite As String, ByVal Npuerto As String, ByVal codubimall As String, ByVal codubisecm As String, ByVal codubimod As String, ByVal ubicacion As String, ByVal xml As String, ByVal Nregion As String, ByVal ndeposito As Integer, ByVal fdeposito As Date, ByVal rutr1 As Decimal, ByVal digvr1 As String, ByVal adicional As String, ByVal trasext As String, ByVal traschile As String, ByVal opflete As Integer, ByVal opseguro As Integer, ByVal codigo_almacenista As Integer, ByVal idebul As String, ByVal ubic_zonaprimaria As String, ByVal glosa As String) As cabeceraRow
            ' NewRow returns a detached row filled with column defaults. The cast needs the table
            ' to produce cabeceraRow instances.
            Dim rowcabeceraRow As cabeceraRow = CType(Me.NewRow,cabeceraRow)
            ' Position in this array is the column ordinal: numint goes to column 0, fechavis to
            ' column 2 and glosa to column 53. Inserting or reordering a column in the table
            ' shifts every later value into the wrong column with no error unless the types clash.
            ' Under DataRow.ItemArray rules, a Nothing entry means no value was given for that
            ' column.
            Dim columnValuesArray() As Object = New Object() {numint, numerovis, fechavis, doc, tipodoc, rutusu, digver, tipotram, tipogaran, numgaran, anogar, codmon, bod, descrip, moneda, zonas, paisproce, paisprocedencia, paisorigen, valfob, valfle, valseg, valcifus, monto_operacion, clausula, trasporte, codvia, paisor, origen, pueemb, region_codigo, procedes, tipdoc, Tramite, Npuerto, codubimall, codubisecm, codubimod, ubicacion, xml, Nregion, ndeposito, fdeposito, rutr1, digvr1, adicional, trasext, traschile, opflete, opseguro, codigo_almacenista, idebul, ubic_zonaprimaria, glosa}
            ' Every value is converted to its column's DataType at this point. A failed conversion
            ' throws before Rows.Add is reached, so the table gains no row.
            rowcabeceraRow.ItemArray = columnValuesArray
            ' Adding only after ItemArray is filled means constraints such as unique keys are
            ' checked against the final values. If a check fails, the exception propagates and the
            ' row is neither attached nor returned.
            Me.Rows.Add(rowcabeceraRow)
            ' Returns the same object that is now attached, so the caller can go on setting typed
            ' properties on it.
            Return rowcabeceraRow
        End Function
        ''' <summary>
        ''' Copies the schema without the rows. MyBase.Clone creates the new table through
        ''' CreateInstance, which is why the cast to cabeceraDataTable succeeds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cabeceraDataTable = CType(MyBase.Clone,cabeceraDataTable)
            ' The copy's column fields must be bound to the copy's own columns; without this call
            ' the column properties on the clone would not point at the clone's columns.
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' DataTable.Clone and Copy use this override to create the new table, so the copy keeps
        ''' the derived type and not a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cabeceraDataTable()
        End Function
        ''' <summary>
        ''' Binds each column field to the column of the same name. Columns(name) returns Nothing
        ''' for a name that is missing, so a renamed column leaves its field Nothing here with no
        ''' error, and the failure only shows later when an accessor uses it. Clone relies on this
        ''' method after copying the schema.
        ''' </summary>
        Friend Sub InitVars()
            ' numint is looked up first, matching its position at index 0 in AddcabeceraRow's
            ' value array.
            Me.columnnumint = MyBase.Columns("numint")
            Me.columnnumerovis = MyBase.Columns("numerovis")
            Me.columnfechavis = MyBase.Columns("fechavis")
            Me.columndoc = MyBase.Columns("doc")
            Me.columntipodoc = MyBase.Columns("tipodoc")
            Me.columnrutusu = MyBase.Columns("rutusu")
            Me.columndigver = MyBase.Columns("digver")
            Me.columntipotram = MyBase.Columns("tipotram")
            Me.columntipogaran = MyBase.Columns("tipogaran")
            Me.columnnumgaran = MyBase.Columns("numgaran")
            Me.columnanogar = MyBase.Columns("anogar")
            Me.columncodmon = MyBase.Columns("codmon")
            Me.columnbod = MyBase.Columns("bod")
            Me.columndescrip = MyBase.Columns("descrip")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columnzonas = MyBase.Columns("zonas")
            Me.columnpaisproce = MyBase.Columns("paisproce")
            Me.columnpaisprocedencia = MyBase.Columns("paisprocedencia")
            Me.columnpaisorigen = MyBase.Columns("paisorigen")
            Me.columnvalfob = MyBase.Columns("valfob")
            Me.columnvalfle = MyBase.Columns("valfle")
            Me.columnvalseg = MyBase.Columns("valseg")
            Me.columnvalcifus = MyBase.Columns("valcifus")
            Me.columnmonto_operacion = MyBase.Columns("monto_operacion")
            Me.columnclausula = MyBase.Columns("clausula")
            Me.columntrasporte = MyBase.Columns("trasporte")
            Me.columncodvia = MyBase.Columns("codvia")
            Me.columnpaisor = MyBase.Columns("paisor")
            Me.columnorigen = MyBase.Columns("origen")
            Me.columnpueemb = MyBase.Columns("pueemb")
            Me.columnregion_codigo = MyBase.Columns("region_codigo")
            Me.columnprocedes = MyBase.Columns("procedes")
            Me.columntipdoc = MyBase.Columns("tipdoc")
            Me.columnTramite = MyBase.Columns("Tramite")
            Me.columnNpuerto = MyBase.Columns("Npuerto")
            Me.columncodubimall = MyBase.Columns("codubimall")
            Me.columncodubisecm = MyBase.Columns("codubisecm")
            Me.columncodubimod = MyBase.Columns("codubimod")
            Me.columnubicacion = MyBase.Columns("ubicacion")
            Me.columnxml = MyBase.Columns("xml")
            Me.columnNregion = MyBase.Columns("Nregion")
            Me.columnndeposito = MyBase.Columns("ndeposito")
            Me.columnfdeposito = MyBase.Columns("fdeposito")
            Me.columnrutr1 = MyBase.Columns("rutr1")
            Me.columndigvr1 = MyBase.Columns("digvr1")
            Me.columnadicional = MyBase.Columns("adicional")
            Me.columntrasext = MyBase.Columns("trasext")
            Me.columntraschile = MyBase.Columns("traschile")
            Me.columnopflete = MyBase.Columns("opflete")
            Me.columnopseguro = MyBase.Columns("opseguro")
            Me.columncodigo_almacenista = MyBase.Columns("codigo_almacenista")
            Me.columnidebul = MyBase.Columns("idebul")
            Me.columnubic_zonaprimaria = MyBase.Columns("ubic_zonaprimaria")
            ' Last lookup, for glosa, the column at index 53 in the AddcabeceraRow array.
            Me.columnglosa = MyBase.Columns("glosa")
        End Sub
    End Class
    Partial Public Class cabeceraRow
        ''' <summary>
        ''' The indexer returns DBNull.Value for an empty column, and CType of DBNull to String
        ''' throws InvalidCastException. The getter rethrows it as StrongTypingException with a
        ''' Spanish message that names the column and table and keeps the cast error as the inner
        ''' exception. Callers that may meet empty values must test for DBNull before reading.
        ''' </summary>
        Public Property digvr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.digvr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digvr1' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, which converts the value to the column's
                ' type and raises the column-changing and column-changed events. On an attached
                ' row that is Unchanged, outside an edit, this marks the row Modified.
                Me(Me.tablecabecera.digvr1Column) = value
            End Set
        End Property
        ''' <summary>
        ''' adicional follows the same read and write rules as digvr1: reading an empty value throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property adicional() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.adicionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'adicional' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.adicionalColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' trasext reads as a String; an empty column throws StrongTypingException and does not
        ''' return Nothing or an empty string.
        ''' </summary>
        Public Property trasext() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.trasextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'trasext' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.trasextColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' traschile follows the same rules; there is no fallback value for an empty column.
        ''' </summary>
        Public Property traschile() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.traschileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'traschile' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.traschileColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' opflete is an Integer, so an empty column cannot be turned into a value either: CType of
        ''' DBNull to Integer throws InvalidCastException, which the getter wraps in
        ''' StrongTypingException.
        ''' </summary>
        Public Property opflete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.opfleteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'opflete' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer here stores it in the column, converted to the column's
                ' DataType if that type differs.
                Me(Me.tablecabecera.opfleteColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' opseguro behaves like opflete: an Integer that throws StrongTypingException when the
        ''' column is empty.
        ''' </summary>
        Public Property opseguro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.opseguroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'opseguro' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.opseguroColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' codigo_almacenista is an Integer column read and written the same way as opflete.
        ''' </summary>
        Public Property codigo_almacenista() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codigo_almacenistaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigo_almacenista' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codigo_almacenistaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' idebul is a String column; an empty value makes the getter throw StrongTypingException.
        ''' </summary>
        Public Property idebul() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.idebulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idebul' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.idebulColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' ubic_zonaprimaria reads as a String and wraps the cast failure in the same way.
        ''' </summary>
        Public Property ubic_zonaprimaria() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.ubic_zonaprimariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubic_zonaprimaria' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.ubic_zonaprimariaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' glosa, the last column of cabecera, follows the same read and write rules as the other
        ''' String accessors.
        ''' </summary>
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'glosa' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.glosaColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class detalleRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, captured once in the constructor so every accessor
        ''' can reach its columns through the typed column properties.
        ''' </summary>
        Private tabledetalle As detalleDataTable
        ''' <summary>
        ''' Friend and fed by a DataRowBuilder, so rows are created through the table's row factory
        ''' and not directly by outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, and this cast
            ' records it. It throws if the table is not a detalleDataTable.
            Me.tabledetalle = CType(Me.Table,detalleDataTable)
        End Sub
        ''' <summary>
        ''' Unlike most accessors here, numite has no Try: an empty column raises a plain
        ''' InvalidCastException and not StrongTypingException.
        ''' </summary>
        Public Property numite() As Decimal
            Get
                Return CType(Me(Me.tabledetalle.numiteColumn),Decimal)
            End Get
            Set
                Me(Me.tabledetalle.numiteColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' unimed reads as a String; an empty column throws StrongTypingException with the column
        ''' and table named in the message.
        ''' </summary>
        Public Property unimed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.unimedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'unimed' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.unimedColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' cant is a Decimal; DBNull cannot be cast to it, so an empty column throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property cant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.cantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cant' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.cantColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' can_arancelaria follows the same Decimal rules as cant.
        ''' </summary>
        Public Property can_arancelaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.can_arancelariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'can_arancelaria' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.can_arancelariaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' ciftot is a Decimal column with the same empty-column behavior.
        ''' </summary>
        Public Property ciftot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.ciftotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ciftot' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.ciftotColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' cifuni is read and written like ciftot.
        ''' </summary>
        Public Property cifuni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.cifuniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cifuni' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.cifuniColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' uniporset is a Decimal column; an empty value throws StrongTypingException.
        ''' </summary>
        Public Property uniporset() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.uniporsetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'uniporset' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.uniporsetColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' codprodint reads as a String and wraps a failed cast the same way.
        ''' </summary>
        Public Property codprodint() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.codprodintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codprodint' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.codprodintColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Like numite, numint has no Try, so an empty value surfaces as a raw
        ''' InvalidCastException.
        ''' </summary>
        Public Property numint() As Integer
            Get
                Return CType(Me(Me.tabledetalle.numintColumn),Integer)
            End Get
            Set
                Me(Me.tabledetalle.numintColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The detalle descrip column is separate from the cabecera column of the same name,
        ''' because this row reads it through tabledetalle.
        ''' </summary>
        Public Property descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.descripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descrip' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.descripColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' shime is a String column; an empty value throws StrongTypingException.
        ''' </summary>
        Public Property shime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.shimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shime' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.shimeColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' invoice follows the same String rules.
        ''' </summary>
        Public Property invoice() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.invoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'invoice' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.invoiceColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' codara reads as a String; the code does not check its format.
        ''' </summary>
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
        ''' <summary>
        ''' sigla follows the same String accessor rules.
        ''' </summary>
        Public Property sigla() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.siglaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sigla' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.siglaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' dorganismo is the last detalle accessor here and follows the same String rules.
        ''' </summary>
        Public Property dorganismo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.dorganismoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dorganismo' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.dorganismoColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
