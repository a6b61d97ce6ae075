Namespace Renvalio
Partial Public Class Imprimirdoc
    ''' <summary>
    ''' Cached typed references to the five tables stored in MyBase.Tables. InitClass fills them
    ''' when the set is built and InitVars re-reads them by table name. Each typed property below
    ''' returns these fields directly, so the fields must refer to tables inside this same
    ''' instance's collection, or callers would edit a table the set does not hold.
    ''' </summary>
    Private tableFirmas As FirmasDataTable
    Private tableEmpresa As EmpresaDataTable
    Private tabledetalle As detalleDataTable
    Private tablecabe As cabeDataTable
    Private tablelistaDetalle As listaDetalleDataTable
    ''' <summary>
    ''' Builds an empty set whose five typed tables exist from the start, so Firmas, Empresa,
    ''' detalle, cabe and listaDetalle are usable right after New without a separate call to
    ''' InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, the DataSet's ISupportInitialize pair, so
        ' the whole schema is assembled as one initialization that EndInit completes.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    ''' <summary>
    ''' Returns the cached field rather than looking the table up; after InitVars it is Nothing when
    ''' the set holds no table named Firmas.
    ''' </summary>
    Public ReadOnly Property Firmas() As FirmasDataTable
        Get
            Return Me.tableFirmas
        End Get
    End Property
    ''' <summary>
    ''' Same contract as Firmas: it returns the reference InitClass or InitVars stored, which may be
    ''' Nothing after InitVars if no table named Empresa exists.
    ''' </summary>
    Public ReadOnly Property Empresa() As EmpresaDataTable
        Get
            Return Me.tableEmpresa
        End Get
    End Property
    ''' <summary>
    ''' The property keeps the table's lowercase name detalle; its rows are detalleRow objects whose
    ''' typed getters appear further down.
    ''' </summary>
    Public ReadOnly Property detalle() As detalleDataTable
        Get
            Return Me.tabledetalle
        End Get
    End Property
    ''' <summary>
    ''' Returns the cabe table; rows go in through cabe.AddcabeRow and are read back through that
    ''' table's typed indexer.
    ''' </summary>
    Public ReadOnly Property cabe() As cabeDataTable
        Get
            Return Me.tablecabe
        End Get
    End Property
    ''' <summary>
    ''' Returns the listaDetalle table, whose rows are listaDetalleRow objects; like the others it
    ''' is only as current as the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property listaDetalle() As listaDetalleDataTable
        Get
            Return Me.tablelistaDetalle
        End Get
    End Property
    ''' <summary>
    ''' Produces a schema-only copy of the whole set, typed the same way as the original.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies tables, columns, relations and constraints but no rows, and builds
        ' the copy as the same derived class, which is why the CType to Imprimirdoc succeeds.
        Dim cln As Imprimirdoc = CType(MyBase.Clone,Imprimirdoc)
        ' InitVars re-binds the copy's typed fields to the tables in its own Tables collection;
        ' without it, cln.Firmas and the other properties could return tables that are not part of
        ' the copy.
        cln.InitVars
        Return cln
    End Function
    ''' <summary>
    ''' Re-reads every typed table field from MyBase.Tables by name and lets each table refresh its
    ''' own column fields. This step must follow any operation that replaces the Tables contents,
    ''' such as Clone above. Each of the five blocks is independent of the others, so their order
    ''' does not matter.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables("Firmas") yields Nothing when no such table exists, and CType leaves Nothing as
        ' Nothing; a table with that name that is not a FirmasDataTable would instead raise
        ' InvalidCastException here.
        Me.tableFirmas = CType(MyBase.Tables("Firmas"),FirmasDataTable)
        ' The guard lets a set without this table still initialize. The field stays Nothing and
        ' only the Firmas property is affected, instead of a NullReferenceException on the
        ' InitVars call.
        If (Not (Me.tableFirmas) Is Nothing) Then
            Me.tableFirmas.InitVars
        End If
        ' Same lookup for Empresa; an absent table leaves tableEmpresa as Nothing while the
        ' remaining tables are still bound.
        Me.tableEmpresa = CType(MyBase.Tables("Empresa"),EmpresaDataTable)
        If (Not (Me.tableEmpresa) Is Nothing) Then
            Me.tableEmpresa.InitVars
        End If
        Me.tabledetalle = CType(MyBase.Tables("detalle"),detalleDataTable)
        If (Not (Me.tabledetalle) Is Nothing) Then
            Me.tabledetalle.InitVars
        End If
        ' cabe is bound the same way, and its own InitVars then refreshes the column fields that
        ' the cabe column accessors return.
        Me.tablecabe = CType(MyBase.Tables("cabe"),cabeDataTable)
        If (Not (Me.tablecabe) Is Nothing) Then
            Me.tablecabe.InitVars
        End If
        Me.tablelistaDetalle = CType(MyBase.Tables("listaDetalle"),listaDetalleDataTable)
        If (Not (Me.tablelistaDetalle) Is Nothing) Then
            Me.tablelistaDetalle.InitVars
        End If
    End Sub
    ''' <summary>
    ''' Builds the schema from scratch. It sets the set-level names and flags, then creates one
    ''' instance of each typed table and registers it. It only adds, so it expects an empty Tables
    ''' collection; a second run would add another table named Firmas and raise
    ''' DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written to or read from XML,
        ' so XML from one Imprimirdoc instance lines up with another.
        Me.DataSetName = "Imprimirdoc"
        ' An empty Prefix writes the set's elements without a namespace prefix.
        Me.Prefix = ""
        ' This is the XML namespace the set uses when serialized; elements in XML input must use
        ' the same namespace to map onto these tables.
        Me.Namespace = "http://tempuri.org/Imprimirdoc.xsd"
        ' With EnforceConstraints on, each row change is checked against the tables' constraints
        ' at once and a violation throws at that change. Callers doing bulk loads can switch it
        ' off; switching it back on raises ConstraintException if any row still violates a
        ' constraint.
        Me.EnforceConstraints = true
        ' Tables are added in this order, so their positions in Tables are Firmas 0, Empresa 1,
        ' detalle 2, cabe 3 and listaDetalle 4. Code reading Tables(3) gets cabe, and reordering
        ' these pairs would shift those indexes.
        Me.tableFirmas = New FirmasDataTable()
        ' Tables.Add also makes this set the table's DataSet, so from here each table inherits the
        ' set's CaseSensitive, Locale and Namespace unless it overrides them.
        MyBase.Tables.Add(Me.tableFirmas)
        Me.tableEmpresa = New EmpresaDataTable()
        MyBase.Tables.Add(Me.tableEmpresa)
        Me.tabledetalle = New detalleDataTable()
        MyBase.Tables.Add(Me.tabledetalle)
        Me.tablecabe = New cabeDataTable()
        MyBase.Tables.Add(Me.tablecabe)
        Me.tablelistaDetalle = New listaDetalleDataTable()
        MyBase.Tables.Add(Me.tablelistaDetalle)
    End Sub
    ''' <summary>
    ''' Signature for handlers of the Firmas table's row events; the typed argument saves handlers
    ''' from casting the row to FirmasRow.
    ''' </summary>
    Public Delegate Sub FirmasRowChangeEventHandler(ByVal sender As Object, ByVal e As FirmasRowChangeEvent)
    ''' <summary>
    ''' Event argument pairing a FirmasRow with the DataRowAction behind the event; both values are
    ''' fixed at construction.
    ''' </summary>
    Public Class FirmasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FirmasRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both values as given with no checks, so a Nothing row is carried through
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal row As FirmasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Read-only, like Action below, so one handler cannot swap the row that later handlers of
        ''' the same event see.
        ''' </summary>
        Public ReadOnly Property Row() As FirmasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' The DataRowAction, for example Add, Change or Delete, tells the handler which kind of
        ''' change the row is going through.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Same handler shape for the Empresa table, with the argument typed to EmpresaRowChangeEvent.
    ''' </summary>
    Public Delegate Sub EmpresaRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpresaRowChangeEvent)
    ''' <summary>
    ''' Carries an EmpresaRow and its DataRowAction; it is built the same way as
    ''' FirmasRowChangeEvent and is equally read-only.
    ''' </summary>
    Public Class EmpresaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EmpresaRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As EmpresaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As EmpresaRow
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
    ''' Handler signature for the detalle table's row events.
    ''' </summary>
    Public Delegate Sub detalleRowChangeEventHandler(ByVal sender As Object, ByVal e As detalleRowChangeEvent)
    ''' <summary>
    ''' Event argument for detalle rows: a detalleRow plus its DataRowAction, both fixed at
    ''' construction.
    ''' </summary>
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
    ''' <summary>
    ''' Handler signature for cabe row events; it is the type of the four cabeRow events declared on
    ''' cabeDataTable.
    ''' </summary>
    Public Delegate Sub cabeRowChangeEventHandler(ByVal sender As Object, ByVal e As cabeRowChangeEvent)
    ''' <summary>
    ''' Read-only pair of a cabeRow and its DataRowAction, passed to those handlers.
    ''' </summary>
    Public Class cabeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As cabeRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As cabeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As cabeRow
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
    ''' Handler signature for listaDetalle row events.
    ''' </summary>
    Public Delegate Sub listaDetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As listaDetalleRowChangeEvent)
    ''' <summary>
    ''' Read-only pair of a listaDetalleRow and its DataRowAction.
    ''' </summary>
    Public Class listaDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As listaDetalleRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As listaDetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As listaDetalleRow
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
    Partial Public Class FirmasDataTable
        ''' <summary>
        ''' Creates a standalone Firmas table. TableName is set before initialization so the table
        ''' already carries the name Imprimirdoc.InitVars searches for once it is added to a set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Firmas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies a source table's identity settings into a new table without copying its columns
        ''' or rows. The source must belong to a DataSet, because table.DataSet is dereferenced in
        ''' each comparison and a detached table would raise NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source overrides its
            ' DataSet's value; when they match, the new table keeps following whatever set it
            ' joins instead of freezing a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, so two distinct CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes storage, for example room for 50 rows when it is 50;
            ' copying it sets no row limit.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Cached DataColumn for nombre. Pass it to a row indexer, as in row(table.nombreColumn),
        ''' to skip a lookup by name. It is Nothing when InitVars found no column with that name.
        ''' </summary>
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        Public ReadOnly Property rutfirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutfirma
            End Get
        End Property
        Public ReadOnly Property digfirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigfirma
            End Get
        End Property
        ''' <summary>
        ''' idfirma is the column AddFirmasRow leaves without a supplied value.
        ''' </summary>
        Public ReadOnly Property idfirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfirma
            End Get
        End Property
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can exceed the number of rows a view shows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access cast to FirmasRow; an index outside 0 to Count-1 raises
        ''' IndexOutOfRangeException, for example Item(3) on a three-row table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FirmasRow
            Get
                Return CType(Me.Rows(index),FirmasRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed row events whose handlers receive a FirmasRowChangeEvent rather than the untyped
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Public Event FirmasRowChanging As FirmasRowChangeEventHandler
        Public Event FirmasRowChanged As FirmasRowChangeEventHandler
        Public Event FirmasRowDeleting As FirmasRowChangeEventHandler
        Public Event FirmasRowDeleted As FirmasRowChangeEventHandler
        ''' <summary>
        ''' Attaches a row built by this table's NewRow. Rows.Add raises ArgumentException if the
        ''' row already belongs to this table or to another one, and constraint violations such as a
        ''' duplicate key surface here.
        ''' </summary>
        Public Overloads Sub AddFirmasRow(ByVal row As FirmasRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns the attached row so the
        ''' caller can read back whatever the table put in idfirma.
        ''' </summary>
        Public Overloads Function AddFirmasRow(ByVal nombre As String, ByVal rutfirma As Integer, ByVal digfirma As String) As FirmasRow
            ' NewRow returns a detached row with this table's schema, typed as FirmasRow; it is
            ' not in Rows until the Add below.
            Dim rowFirmasRow As FirmasRow = CType(Me.NewRow,FirmasRow)
            ' The array is matched to columns by position, so it assumes the order nombre,
            ' rutfirma, digfirma, idfirma that InitVars and the accessors follow. Nothing in the
            ' last slot supplies no value, so idfirma keeps its column default. A reordered schema
            ' would put these values in the wrong columns or fail converting into the Integer
            ' column.
            Dim columnValuesArray() As Object = New Object() {nombre, rutfirma, digfirma, Nothing}
            ' ItemArray assigns every position at once. An array longer than the column count
            ' raises ArgumentException, and a value that cannot convert to its column's type fails
            ' here, before the row is added.
            rowFirmasRow.ItemArray = columnValuesArray
            ' Only now is the row part of the table, so checks such as uniqueness run at this line
            ' rather than at the ItemArray assignment.
            Me.Rows.Add(rowFirmasRow)
            Return rowFirmasRow
        End Function
        ''' <summary>
        ''' Schema-only copy of this table; InitVars re-reads the column fields from the copy's
        ''' Columns, so the typed accessors point at the copy's columns and not the original's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because the base Clone builds the copy through CreateInstance below.
            Dim cln As FirmasDataTable = CType(MyBase.Clone,FirmasDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base class calls this when it needs a fresh instance, for example during Clone;
        ''' returning the typed class keeps the copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirmasDataTable()
        End Function
        ''' <summary>
        ''' Looks each column up by name. A name that is not present leaves its field Nothing, and
        ''' the matching accessor then returns Nothing instead of failing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnrutfirma = MyBase.Columns("rutfirma")
            Me.columndigfirma = MyBase.Columns("digfirma")
            Me.columnidfirma = MyBase.Columns("idfirma")
        End Sub
    End Class
    Partial Public Class cabeDataTable
        ''' <summary>
        ''' Creates a standalone cabe table, naming it first so Imprimirdoc.InitVars can find it
        ''' under the name cabe.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "cabe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Same copy rules as the Firmas variant: CaseSensitive, Locale and Namespace are copied
        ''' only where they differ from the source's DataSet, and the source must belong to a
        ''' DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Each accessor returns a cached DataColumn for one cabe column; using it as a row index,
        ''' as in row(table.numintColumn), avoids a lookup by name on every read.
        ''' </summary>
        Public ReadOnly Property numintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumint
            End Get
        End Property
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        Public ReadOnly Property numdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumdoc
            End Get
        End Property
        Public ReadOnly Property fechadocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechadoc
            End Get
        End Property
        Public ReadOnly Property numvisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumvis
            End Get
        End Property
        Public ReadOnly Property fechavisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechavis
            End Get
        End Property
        Public ReadOnly Property tipdocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipdoc
            End Get
        End Property
        Public ReadOnly Property vendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendedor
            End Get
        End Property
        Public ReadOnly Property rutusuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutusu
            End Get
        End Property
        Public ReadOnly Property digverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigver
            End Get
        End Property
        Public ReadOnly Property glosaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnglosa
            End Get
        End Property
        Public ReadOnly Property rutr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutr1
            End Get
        End Property
        Public ReadOnly Property digr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndigr1
            End Get
        End Property
        Public ReadOnly Property rutr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutr2
            End Get
        End Property
        Public ReadOnly Property digr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndigr2
            End Get
        End Property
        Public ReadOnly Property desmerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesmer
            End Get
        End Property
        Public ReadOnly Property numbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumban
            End Get
        End Property
        Public ReadOnly Property diavenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiaven
            End Get
        End Property
        Public ReadOnly Property mesvenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesven
            End Get
        End Property
        Public ReadOnly Property anovenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanoven
            End Get
        End Property
        Public ReadOnly Property codaduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodadu
            End Get
        End Property
        Public ReadOnly Property codavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodava
            End Get
        End Property
        Public ReadOnly Property codpaidesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodpaides
            End Get
        End Property
        Public ReadOnly Property codviaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodvia
            End Get
        End Property
        Public ReadOnly Property codvia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncodvia1
            End Get
        End Property
        Public ReadOnly Property codvia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncodvia2
            End Get
        End Property
        Public ReadOnly Property codvia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncodvia3
            End Get
        End Property
        Public ReadOnly Property codplacumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodplacum
            End Get
        End Property
        Public ReadOnly Property idclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcliente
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
        Public ReadOnly Property pasaporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpasaporte
            End Get
        End Property
        ''' <summary>
        ''' This has the same column name as Firmas.nombreColumn but is a separate DataColumn owned
        ''' by cabe. Indexing a cabe row with the Firmas column raises ArgumentException, because a
        ''' column belongs to one table only.
        ''' </summary>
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
        Public ReadOnly Property nropolizaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnropoliza
            End Get
        End Property
        Public ReadOnly Property nrocersegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrocerseg
            End Get
        End Property
        Public ReadOnly Property orimerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorimer
            End Get
        End Property
        Public ReadOnly Property modvenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodven
            End Get
        End Property
        Public ReadOnly Property monedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoneda
            End Get
        End Property
        Public ReadOnly Property codubirecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubirec
            End Get
        End Property
        Public ReadOnly Property codubimanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubiman
            End Get
        End Property
        Public ReadOnly Property codubigalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubigal
            End Get
        End Property
        Public ReadOnly Property subColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsub
            End Get
        End Property
        Public ReadOnly Property codubisecmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubisecm
            End Get
        End Property
        Public ReadOnly Property codubimallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubimall
            End Get
        End Property
        Public ReadOnly Property codubimodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubimod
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
        Public ReadOnly Property subcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubc
            End Get
        End Property
        Public ReadOnly Property codubigalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodubigalc
            End Get
        End Property
        Public ReadOnly Property visbueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisbue
            End Get
        End Property
        Public ReadOnly Property cantbulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantbul
            End Get
        End Property
        Public ReadOnly Property totvtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotvta
            End Get
        End Property
        Public ReadOnly Property cambla1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncambla1
            End Get
        End Property
        Public ReadOnly Property totvta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntotvta2
            End Get
        End Property
        Public ReadOnly Property cambla2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncambla2
            End Get
        End Property
        Public ReadOnly Property resaduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresadu
            End Get
        End Property
        ''' <summary>
        ''' fecha_resol and fecha_resol1 further down are two separate columns; reading one never
        ''' returns the other's value.
        ''' </summary>
        Public ReadOnly Property fecha_resolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_resol
            End Get
        End Property
        Public ReadOnly Property diaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiares
            End Get
        End Property
        Public ReadOnly Property mesresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesres
            End Get
        End Property
        Public ReadOnly Property anoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanores
            End Get
        End Property
        Public ReadOnly Property valivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaliva
            End Get
        End Property
        Public ReadOnly Property valotrimptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalotrimpt
            End Get
        End Property
        Public ReadOnly Property totvtamasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotvtamaso
            End Get
        End Property
        Public ReadOnly Property totcifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotcif
            End Get
        End Property
        Public ReadOnly Property ley18211Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnley18211
            End Get
        End Property
        Public ReadOnly Property vcodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcod
            End Get
        End Property
        Public ReadOnly Property vpatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpat
            End Get
        End Property
        Public ReadOnly Property vemptraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvemptra
            End Get
        End Property
        Public ReadOnly Property vnacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnac
            End Get
        End Property
        Public ReadOnly Property vnomconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnomcon
            End Get
        End Property
        Public ReadOnly Property vrutconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvrutcon
            End Get
        End Property
        Public ReadOnly Property vdigvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdigv
            End Get
        End Property
        Public ReadOnly Property vpasaporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpasaporte
            End Get
        End Property
        Public ReadOnly Property vdireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdireccion
            End Get
        End Property
        Public ReadOnly Property vrutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvruta
            End Get
        End Property
        Public ReadOnly Property vtipbul1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul1
            End Get
        End Property
        Public ReadOnly Property vtipbul2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul2
            End Get
        End Property
        Public ReadOnly Property vtipbul3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul3
            End Get
        End Property
        Public ReadOnly Property vcanbul1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul1
            End Get
        End Property
        Public ReadOnly Property vcanbul2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul2
            End Get
        End Property
        Public ReadOnly Property vcanbul3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul3
            End Get
        End Property
        Public ReadOnly Property vmarcasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmarcas
            End Get
        End Property
        Public ReadOnly Property vpesokbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpesokb
            End Get
        End Property
        ''' <summary>
        ''' The suffix-2 columns from here on sit beside vcod through vpesokb, but not every name is
        ''' the earlier one plus 2: vpasaport2, vdireccio2 and vpesoskb2 are spelled differently, so
        ''' look them up exactly as written.
        ''' </summary>
        Public ReadOnly Property vcod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcod2
            End Get
        End Property
        Public ReadOnly Property vpat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpat2
            End Get
        End Property
        Public ReadOnly Property vemptra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvemptra2
            End Get
        End Property
        Public ReadOnly Property vnac2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnac2
            End Get
        End Property
        Public ReadOnly Property vnomcon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvnomcon2
            End Get
        End Property
        Public ReadOnly Property vrutcon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvrutcon2
            End Get
        End Property
        Public ReadOnly Property vdigv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdigv2
            End Get
        End Property
        Public ReadOnly Property vpasaport2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpasaport2
            End Get
        End Property
        Public ReadOnly Property vdireccio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvdireccio2
            End Get
        End Property
        Public ReadOnly Property vruta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvruta2
            End Get
        End Property
        ''' <summary>
        ''' Here the 2 is appended after an existing digit, so vtipbul12 is vtipbul1 followed by 2.
        ''' </summary>
        Public ReadOnly Property vtipbul12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul12
            End Get
        End Property
        Public ReadOnly Property vtipbul22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul22
            End Get
        End Property
        Public ReadOnly Property vtipbul32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvtipbul32
            End Get
        End Property
        Public ReadOnly Property vcanbul12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul12
            End Get
        End Property
        Public ReadOnly Property vcanbul22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul22
            End Get
        End Property
        Public ReadOnly Property vcanbul32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvcanbul32
            End Get
        End Property
        Public ReadOnly Property vmarcas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmarcas2
            End Get
        End Property
        Public ReadOnly Property vpesoskb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvpesoskb2
            End Get
        End Property
        Public ReadOnly Property idcodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcod
            End Get
        End Property
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        Public ReadOnly Property totutmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotutm
            End Get
        End Property
        ''' <summary>
        ''' totvtamasi is a different column from totvtamaso above, although the names differ by one
        ''' letter.
        ''' </summary>
        Public ReadOnly Property totvtamasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotvtamasi
            End Get
        End Property
        Public ReadOnly Property dia15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndia15
            End Get
        End Property
        Public ReadOnly Property mes15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmes15
            End Get
        End Property
        Public ReadOnly Property ano15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnano15
            End Get
        End Property
        Public ReadOnly Property numero15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero15
            End Get
        End Property
        Public ReadOnly Property fechacumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechacum
            End Get
        End Property
        Public ReadOnly Property dolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndolar
            End Get
        End Property
        Public ReadOnly Property ventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnventa
            End Get
        End Property
        Public ReadOnly Property numcorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumcor
            End Get
        End Property
        Public ReadOnly Property obserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobser
            End Get
        End Property
        Public ReadOnly Property archivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarchivo
            End Get
        End Property
        Public ReadOnly Property impresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimpreso
            End Get
        End Property
        Public ReadOnly Property docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc
            End Get
        End Property
        Public ReadOnly Property monorigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonorigen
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
        Public ReadOnly Property otrazonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrazonas
            End Get
        End Property
        Public ReadOnly Property zonaextencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzonaextencion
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
        Public ReadOnly Property baanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaan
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
        Public ReadOnly Property impColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimp
            End Get
        End Property
        ''' <summary>
        ''' These names start with N or n inconsistently, as in NdestinoColumn and nMonedaColumn. VB
        ''' ignores case in member names, so any casing compiles from VB, but a C# caller must use
        ''' the casing shown.
        ''' </summary>
        Public ReadOnly Property NdestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNdestino
            End Get
        End Property
        Public ReadOnly Property NorigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNorigen
            End Get
        End Property
        Public ReadOnly Property nMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMoneda
            End Get
        End Property
        Public ReadOnly Property NregionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNregion
            End Get
        End Property
        Public ReadOnly Property NavanzadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavanzada
            End Get
        End Property
        Public ReadOnly Property NaduanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaduana
            End Get
        End Property
        Public ReadOnly Property NpaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNpais
            End Get
        End Property
        Public ReadOnly Property nViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVia
            End Get
        End Property
        Public ReadOnly Property nZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnZona
            End Get
        End Property
        Public ReadOnly Property fecha_resol1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_resol1
            End Get
        End Property
        Public ReadOnly Property resolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresolucion
            End Get
        End Property
        Public ReadOnly Property rutfcompradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutfcomprador
            End Get
        End Property
        Public ReadOnly Property digfcompradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigfcomprador
            End Get
        End Property
        Public ReadOnly Property nombreFirmanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombreFirmante
            End Get
        End Property
        ''' <summary>
        ''' Row count including rows marked Deleted and not yet accepted, as with Firmas.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access typed as cabeRow; an out-of-range index raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As cabeRow
            Get
                Return CType(Me.Rows(index),cabeRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed events for cabe rows, delivered with a cabeRowChangeEvent.
        ''' </summary>
        Public Event cabeRowChanging As cabeRowChangeEventHandler
        Public Event cabeRowChanged As cabeRowChangeEventHandler
        Public Event cabeRowDeleting As cabeRowChangeEventHandler
        Public Event cabeRowDeleted As cabeRowChangeEventHandler
        ''' <summary>
        ''' Attaches a cabeRow created by this table's NewRow. A row already in this table or
        ''' another one raises ArgumentException, and constraint violations surface here.
        ''' </summary>
        Public Overloads Sub AddcabeRow(ByVal row As cabeRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    Partial Public Class detalleRow
        ''' <summary>
        ''' Typed access to bodega. The getter reads the cell through the cached detalle table's
        ''' column. An unset cell holds DBNull, whose conversion to Integer raises
        ''' InvalidCastException. That exception is rethrown as StrongTypingException, naming the
        ''' column and table and keeping the cast error as the inner exception.
        ''' </summary>
        Public Property bodega() As Integer
            Get
                Try 
                    ' Me(column) returns DBNull.Value for an unset cell, not Nothing, and that is
                    ' what makes this cast fail.
                    Return CType(Me(Me.tabledetalle.bodegaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bodega' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                ' On a row already in the table, this assignment raises the column and row change
                ' events at once; inside BeginEdit the row events wait for EndEdit.
                Me(Me.tabledetalle.bodegaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' codumed follows the bodega pattern, so a caller unsure whether the cell is set should
        ''' test it first, for example with row.IsNull on the column, or catch
        ''' StrongTypingException.
        ''' </summary>
        Public Property codumed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.codumedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codumed' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.codumedColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String columns need the same guard, because VB's CType of DBNull to String raises
        ''' InvalidCastException rather than returning Nothing.
        ''' </summary>
        Public Property vehiculo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.vehiculoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vehiculo' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.vehiculoColumn) = value
            End Set
        End Property
        Public Property consumo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.consumoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'consumo' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.consumoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' iso uses the same read guard: an unset cell is an error, not Nothing.
        ''' </summary>
        Public Property iso() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.isoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iso' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.isoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal column: the stored Decimal comes back exactly, and a DBNull cell raises
        ''' StrongTypingException like the others.
        ''' </summary>
        Public Property imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.impColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.impColumn) = value
            End Set
        End Property
        Public Property ubicacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.ubicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubicacion' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.ubicacionColumn) = value
            End Set
        End Property
        Public Property ubicdirec() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.ubicdirecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubicdirec' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.ubicdirecColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike its neighbours, moneda has no Try. Reading a DBNull cell therefore raises the
        ''' InvalidCastException itself rather than a StrongTypingException, and a handler that
        ''' catches only StrongTypingException will not see it.
        ''' </summary>
        Public Property moneda() As String
            Get
                Return CType(Me(Me.tabledetalle.monedaColumn),String)
            End Get
            Set
                Me(Me.tabledetalle.monedaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' tipo is typed Decimal, so assigning an Integer such as 3 widens to 3D and reads back as
        ''' a Decimal.
        ''' </summary>
        Public Property tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.tipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.tipoColumn) = value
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
        Public Property pais_proc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.pais_procColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pais_proc' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.pais_procColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The setter accepts any Decimal; no range or sign check happens here.
        ''' </summary>
        Public Property cifpesos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledetalle.cifpesosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cifpesos' de la tabla 'detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetalle.cifpesosColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class listaDetalleRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The row's own table, cast once in the constructor so each property can use its typed
        ''' column accessors without repeating the cast.
        ''' </summary>
        Private tablelistaDetalle As listaDetalleDataTable
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so code outside the assembly gets rows from the
        ''' table's NewRow rather than by constructing them.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already set Me.Table, so the cast can run here; it raises
            ' InvalidCastException if the builder belongs to a table of another class.
            Me.tablelistaDetalle = CType(Me.Table,listaDetalleDataTable)
        End Sub
        ''' <summary>
        ''' numite has no guard: a DBNull cell raises InvalidCastException directly rather than
        ''' StrongTypingException.
        ''' </summary>
        Public Property numite() As Integer
            Get
                Return CType(Me(Me.tablelistaDetalle.numiteColumn),Integer)
            End Get
            Set
                Me(Me.tablelistaDetalle.numiteColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' cantidad is guarded; a DBNull read becomes a StrongTypingException naming column
        ''' cantidad and table listaDetalle.
        ''' </summary>
        Public Property cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.cantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.cantidadColumn) = value
            End Set
        End Property
        Public Property cliitem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.cliitemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cliitem' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.cliitemColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' descrip, like numite, reads without a guard, so DBNull surfaces as InvalidCastException.
        ''' </summary>
        Public Property descrip() As String
            Get
                Return CType(Me(Me.tablelistaDetalle.descripColumn),String)
            End Get
            Set
                Me(Me.tablelistaDetalle.descripColumn) = value
            End Set
        End Property
        Public Property umed() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.umedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'umed' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.umedColumn) = value
            End Set
        End Property
        Public Property zeta() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.zetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'zeta' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.zetaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' totalbultos and cantBultos are separate Integer columns; setting one never updates the
        ''' other.
        ''' </summary>
        Public Property totalbultos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.totalbultosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totalbultos' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.totalbultosColumn) = value
            End Set
        End Property
        Public Property cantBultos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.cantBultosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantBultos' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.cantBultosColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' pesobultos is a Decimal column; nothing here relates it to totalbultos or cantBultos.
        ''' </summary>
        Public Property pesobultos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.pesobultosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pesobultos' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.pesobultosColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' numdoc has no guard either, so reading it as DBNull raises InvalidCastException.
        ''' </summary>
        Public Property numdoc() As Integer
            Get
                Return CType(Me(Me.tablelistaDetalle.numdocColumn),Integer)
            End Get
            Set
                Me(Me.tablelistaDetalle.numdocColumn) = value
            End Set
        End Property
        Public Property codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaDetalle.codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigo' de la tabla 'listaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaDetalle.codigoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' saldoini also reads without a guard; in listaDetalleRow, numite, descrip, numdoc and
        ''' saldoini are the four properties that surface DBNull as InvalidCastException instead of
        ''' StrongTypingException.
        ''' </summary>
        Public Property saldoini() As Decimal
            Get
                Return CType(Me(Me.tablelistaDetalle.saldoiniColumn),Decimal)
            End Get
            Set
                Me(Me.tablelistaDetalle.saldoiniColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
