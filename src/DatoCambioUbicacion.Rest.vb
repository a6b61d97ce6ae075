Namespace Renvalio
Partial Public Class DatoCambioUbicacion
    ''' <summary>
    ''' Signature for handlers of the typed row events on the datos_empresa table; the second
    ''' argument already holds the row as a datos_empresaRow, so handlers need no cast of their own.
    ''' </summary>
    Public Delegate Sub datos_empresaRowChangeEventHandler(ByVal sender As Object, ByVal e As datos_empresaRowChangeEvent)
    ''' <summary>
    ''' Event data that pairs one datos_empresaRow with the DataRowAction that caused the event;
    ''' both values are set once in the constructor and exposed read-only.
    ''' </summary>
    Public Class datos_empresaRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' A reference to the row itself, not a snapshot, so a handler reads the row's values as
        ''' they are when the handler runs.
        ''' </summary>
        Private eventRow As datos_empresaRow
        ''' <summary>
        ''' The action as ADO.NET reports it (for example Add, Change, Delete or Commit), passed
        ''' through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores whatever row and action the raising table supplies; nothing is checked, so a
        ''' Nothing row would be stored as is.
        ''' </summary>
        Public Sub New(ByVal row As datos_empresaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' On a row that has been deleted, reading current column values through this row throws
        ''' DeletedRowInaccessibleException, so delete-event handlers should rely on Action or on
        ''' original values.
        ''' </summary>
        Public ReadOnly Property Row() As datos_empresaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Lets one handler branch on the kind of change, for example treating Add and Change
        ''' differently for the same row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Same shape as the datos_empresa handler signature, typed to SpFirmasRow.
    ''' </summary>
    Public Delegate Sub SpFirmasRowChangeEventHandler(ByVal sender As Object, ByVal e As SpFirmasRowChangeEvent)
    ''' <summary>
    ''' Event data for SpFirmas row events: the affected row and its DataRowAction, fixed at
    ''' construction and read-only afterwards.
    ''' </summary>
    Public Class SpFirmasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SpFirmasRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No validation: row and action are stored exactly as the raising table passes them.
        ''' </summary>
        Public Sub New(ByVal row As SpFirmasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the same row instance held by the table, so changes made through it affect the
        ''' table directly.
        ''' </summary>
        Public ReadOnly Property Row() As SpFirmasRow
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
    ''' Handler signature for the typed row events of the detail table, carrying rows already cast
    ''' to Sp_DetCabCambiosRow.
    ''' </summary>
    Public Delegate Sub Sp_DetCabCambiosRowChangeEventHandler(ByVal sender As Object, ByVal e As Sp_DetCabCambiosRowChangeEvent)
    ''' <summary>
    ''' Event data that the detail table's OnRowChanged, OnRowChanging, OnRowDeleted and
    ''' OnRowDeleting overrides below create, one new instance per event.
    ''' </summary>
    Public Class Sp_DetCabCambiosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Sp_DetCabCambiosRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Receives the row cast from DataRowChangeEventArgs.Row and the action copied from the
        ''' same args.
        ''' </summary>
        Public Sub New(ByVal row As Sp_DetCabCambiosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' For events raised after a delete, reading current column values through this row throws,
        ''' so only the action and original values are usable then.
        ''' </summary>
        Public ReadOnly Property Row() As Sp_DetCabCambiosRow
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
    ''' Handler signature for typed row events of the Sp_CabCambios table.
    ''' </summary>
    Public Delegate Sub Sp_CabCambiosRowChangeEventHandler(ByVal sender As Object, ByVal e As Sp_CabCambiosRowChangeEvent)
    ''' <summary>
    ''' Event data for Sp_CabCambios rows: the row and its DataRowAction, stored once and exposed
    ''' through read-only properties.
    ''' </summary>
    Public Class Sp_CabCambiosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Sp_CabCambiosRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the arguments unchanged; a Nothing row is not rejected here.
        ''' </summary>
        Public Sub New(ByVal row As Sp_CabCambiosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' The live row from the table, not a copy.
        ''' </summary>
        Public ReadOnly Property Row() As Sp_CabCambiosRow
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
    Partial Public Class Sp_DetCabCambiosDataTable
        ''' <summary>
        ''' Builds the detail table's column schema. Each column is created, kept in its field for
        ''' the typed accessors, then added to Columns; the add order fixes each column's position,
        ''' which ItemArray reads and writes depend on (numite at position 0, producto at position
        ''' 13). No expression is given, so no column is computed, and Element mapping writes each
        ''' value as a child element when the table is serialized to XML.
        ''' </summary>
        Private Sub InitClass()
            ' Integer column; a row whose numite is still DBNull makes the numite property getter
            ' throw StrongTypingException.
            Me.columnnumite = New Global.System.Data.DataColumn("numite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumite)
            ' Decimal column, so fractional quantities are kept exactly, without binary
            ' floating-point rounding.
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnumed = New Global.System.Data.DataColumn("umed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumed)
            Me.columnzeta = New Global.System.Data.DataColumn("zeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzeta)
            ' Decimal, like cantidad, Ciftot and codigo below; only values convertible to Decimal
            ' can be stored.
            Me.columncifuni = New Global.System.Data.DataColumn("cifuni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncifuni)
            Me.columndescrip = New Global.System.Data.DataColumn("descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescrip)
            Me.columncodara = New Global.System.Data.DataColumn("codara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodara)
            ' Integer column; storing a value that can't convert to Integer makes the row setter
            ' throw ArgumentException.
            Me.columnuset = New Global.System.Data.DataColumn("uset", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuset)
            Me.columndesmoneda = New Global.System.Data.DataColumn("desmoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesmoneda)
            ' Decimal here, the same type as the codigo column of Sp_CabCambios, so values pass
            ' between the two row types without conversion.
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columndesbodega = New Global.System.Data.DataColumn("desbodega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesbodega)
            ' Name starts with a capital C; column lookups by name on a DataTable are
            ' case-insensitive unless a duplicate differing only by case exists.
            Me.columnCiftot = New Global.System.Data.DataColumn("Ciftot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiftot)
            ' Same name and Integer type as the numint column that InitVars binds on the header
            ' table.
            Me.columnnumint = New Global.System.Data.DataColumn("numint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumint)
            ' Last column added, so it sits at the final position (13) of ItemArray.
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
        End Sub
        ''' <summary>
        ''' Returns a detached row: NewRow goes through NewRowFromBuilder below, so the cast cannot
        ''' fail. The row is not in Rows until it is added, and its columns start as DBNull because
        ''' no default values are set, so typed getters throw until values are assigned.
        ''' </summary>
        Public Function NewSp_DetCabCambiosRow() As Sp_DetCabCambiosRow
            Return CType(Me.NewRow,Sp_DetCabCambiosRow)
        End Function
        ''' <summary>
        ''' DataTable calls this whenever it materialises a row (NewRow, loading, merging), which is
        ''' why every row of this table is a Sp_DetCabCambiosRow and the casts in the event
        ''' overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sp_DetCabCambiosRow(builder)
        End Function
        ''' <summary>
        ''' DataTable uses the reported type to build row arrays of the typed class, so arrays it
        ''' returns can be cast to Sp_DetCabCambiosRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sp_DetCabCambiosRow)
        End Function
        ''' <summary>
        ''' The base call runs first, so the untyped RowChanged event fires before the typed one;
        ''' both see the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' A new event-data object is made per event even when no handler is attached.
            RaiseEvent Sp_DetCabCambiosRowChanged(Me, New Sp_DetCabCambiosRowChangeEvent(CType(e.Row,Sp_DetCabCambiosRow), e.Action))
        End Sub
        ''' <summary>
        ''' Fires before the change is committed; an exception thrown by a handler of either the
        ''' untyped or the typed event stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Sp_DetCabCambiosRowChanging(Me, New Sp_DetCabCambiosRowChangeEvent(CType(e.Row,Sp_DetCabCambiosRow), e.Action))
        End Sub
        ''' <summary>
        ''' Runs after the row is marked deleted, so handlers can no longer read its current values,
        ''' only e.Action and the original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Sp_DetCabCambiosRowDeleted(Me, New Sp_DetCabCambiosRowChangeEvent(CType(e.Row,Sp_DetCabCambiosRow), e.Action))
        End Sub
        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Sp_DetCabCambiosRowDeleting(Me, New Sp_DetCabCambiosRowChangeEvent(CType(e.Row,Sp_DetCabCambiosRow), e.Action))
        End Sub
        ''' <summary>
        ''' Rows.Remove drops the row from the collection instead of leaving it marked Deleted, so
        ''' no pending delete remains for a later update; row.Delete() keeps that change tracked.
        ''' </summary>
        Public Sub RemoveSp_DetCabCambiosRow(ByVal row As Sp_DetCabCambiosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    Partial Public Class Sp_CabCambiosDataTable
        ''' <summary>
        ''' Names the table, then builds its columns between BeginInit and EndInit so that schema
        ''' work depending on several columns waits until all of them exist.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Sp_CabCambios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Makes an empty table carrying another table's settings, for use inside the assembly; the
        ''' source must belong to a DataSet, because table.DataSet is read unconditionally and a
        ''' Nothing DataSet throws NullReferenceException. No columns or rows are copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies case sensitivity only when the source differs from its DataSet, so a value
            ' the source inherited stays inherited instead of being fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names: a table at "es-CL" inside a DataSet at
            ' "en-US" gets its own locale set, while equal names leave it inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same inherit-unless-different rule for the XML namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are not inherited from the DataSet, so they are copied in
            ' every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Column accessors return the fields that InitVars binds; before binding they return
        ''' Nothing, and on a clone they return the clone's own columns.
        ''' </summary>
        Public ReadOnly Property numintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumint
            End Get
        End Property
        ''' <summary>
        ''' Gives callers the DataColumn for building expressions, sorts or direct row indexing
        ''' without repeating the name "Sigla".
        ''' </summary>
        Public ReadOnly Property SiglaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigla
            End Get
        End Property
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        Public ReadOnly Property numerovisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerovis
            End Get
        End Property
        ''' <summary>
        ''' Column behind the Date-typed fechavis row property.
        ''' </summary>
        Public ReadOnly Property fechavisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechavis
            End Get
        End Property
        Public ReadOnly Property docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc
            End Get
        End Property
        Public ReadOnly Property ubidestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnubidestino
            End Get
        End Property
        Public ReadOnly Property descripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescrip
            End Get
        End Property
        Public ReadOnly Property tipodocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipodoc
            End Get
        End Property
        Public ReadOnly Property rutclieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutclie
            End Get
        End Property
        Public ReadOnly Property rutfirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutfirma
            End Get
        End Property
        Public ReadOnly Property rutusuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrutusuario
            End Get
        End Property
        ''' <summary>
        ''' Column behind codigo, whose row getter has no DBNull wrapping.
        ''' </summary>
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        Public ReadOnly Property desmonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesmoneda
            End Get
        End Property
        Public ReadOnly Property GlosaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlosa
            End Get
        End Property
        ''' <summary>
        ''' Reads Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows by position: with three rows, indexes 0 to 2 are valid and 3 throws
        ''' IndexOutOfRangeException; the cast holds because the table builds all of its rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Sp_CabCambiosRow
            Get
                Return CType(Me.Rows(index),Sp_CabCambiosRow)
            End Get
        End Property
        ''' <summary>
        ''' Adds a row made earlier by this table's NewRow; a row already belonging to a table makes
        ''' Rows.Add throw ArgumentException.
        ''' </summary>
        Public Overloads Sub AddSp_CabCambiosRow(ByVal row As Sp_CabCambiosRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are placed by position through
        ''' ItemArray, so argument order must match column order: numint goes to position 0 and
        ''' Glosa to position 14. If a value can't convert to its column type, setting ItemArray
        ''' throws and the row is never added, because the add comes after the fill.
        ''' </summary>
        Public Overloads Function AddSp_CabCambiosRow(ByVal numint As Integer, ByVal Sigla As String, ByVal Nombre As String, ByVal numerovis As String, ByVal fechavis As Date, ByVal doc As String, ByVal ubidestino As String, ByVal descrip As String, ByVal tipodoc As Integer, ByVal rutclie As Integer, ByVal rutfirma As Integer, ByVal rutusuario As Integer, ByVal codigo As Decimal, ByVal desmoneda As String, ByVal Glosa As String) As Sp_CabCambiosRow
            Dim rowSp_CabCambiosRow As Sp_CabCambiosRow = CType(Me.NewRow,Sp_CabCambiosRow)
            ' Fifteen values, one for each column bound in InitVars; a longer array makes the
            ' ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {numint, Sigla, Nombre, numerovis, fechavis, doc, ubidestino, descrip, tipodoc, rutclie, rutfirma, rutusuario, codigo, desmoneda, Glosa}
            ' Fills the detached row; it only joins the table on the next line.
            rowSp_CabCambiosRow.ItemArray = columnValuesArray
            ' Adding marks the row Added, so it counts as a pending insert until AcceptChanges is
            ' called.
            Me.Rows.Add(rowSp_CabCambiosRow)
            Return rowSp_CabCambiosRow
        End Function
        ''' <summary>
        ''' MyBase.Clone copies the schema without data and gets its new instance from
        ''' CreateInstance; InitVars then binds the column fields by name, so the clone's accessors
        ''' return columns belonging to the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sp_CabCambiosDataTable = CType(MyBase.Clone,Sp_CabCambiosDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Factory the base class calls when it needs a new table of this type, as Clone does; this
        ''' is what makes the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sp_CabCambiosDataTable()
        End Function
        ''' <summary>
        ''' Binds each column field by name from the current Columns collection; a name that isn't
        ''' present yields Nothing for that field instead of an error, and the matching accessor
        ''' then returns Nothing. Friend, so only code in the assembly, such as Clone, can rerun it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnnumint = MyBase.Columns("numint")
            Me.columnSigla = MyBase.Columns("Sigla")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnnumerovis = MyBase.Columns("numerovis")
            Me.columnfechavis = MyBase.Columns("fechavis")
            Me.columndoc = MyBase.Columns("doc")
            Me.columnubidestino = MyBase.Columns("ubidestino")
            Me.columndescrip = MyBase.Columns("descrip")
            Me.columntipodoc = MyBase.Columns("tipodoc")
            Me.columnrutclie = MyBase.Columns("rutclie")
            Me.columnrutfirma = MyBase.Columns("rutfirma")
            Me.columnrutusuario = MyBase.Columns("rutusuario")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columndesmoneda = MyBase.Columns("desmoneda")
            Me.columnGlosa = MyBase.Columns("Glosa")
        End Sub
    End Class
    Partial Public Class datos_empresaRow
        ''' <summary>
        ''' The getter casts the stored value to String; a DBNull value fails that cast, and the
        ''' failure is rethrown as StrongTypingException with the original as inner exception. The
        ''' setter writes through the row indexer, which raises the table's column and row change
        ''' events.
        ''' </summary>
        Public Property fono() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatos_empresa.fonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fono' de la tabla 'datos_empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatos_empresa.fonoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException pattern as fono.
        ''' </summary>
        Public Property ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatos_empresa.rutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ruta' de la tabla 'datos_empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatos_empresa.rutaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException pattern as fono.
        ''' </summary>
        Public Property clave() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatos_empresa.claveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clave' de la tabla 'datos_empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatos_empresa.claveColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same pattern; the last of the datos_empresa accessors in this part of the class.
        ''' </summary>
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatos_empresa.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'usuario' de la tabla 'datos_empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatos_empresa.usuarioColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class SpFirmasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is cached once in the constructor so each property reaches its column
        ''' objects without recasting Me.Table.
        ''' </summary>
        Private tableSpFirmas As SpFirmasDataTable
        ''' <summary>
        ''' Friend, so rows come from the table's own builder path and not from other callers; the
        ''' cast assumes the owner is a SpFirmasDataTable, which holds for rows that table creates.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpFirmas = CType(Me.Table,SpFirmasDataTable)
        End Sub
        ''' <summary>
        ''' A DBNull nombre fails the String cast and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpFirmas.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'SpFirmas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpFirmas.nombreColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' DBNull can't convert to Integer, so an empty rutfirma throws StrongTypingException;
        ''' callers that allow empty values must test for DBNull before reading.
        ''' </summary>
        Public Property rutfirma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpFirmas.rutfirmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutfirma' de la tabla 'SpFirmas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpFirmas.rutfirmaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same wrapping as nombre, for the digfirma column.
        ''' </summary>
        Public Property digfirma() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpFirmas.digfirmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digfirma' de la tabla 'SpFirmas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpFirmas.digfirmaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' There is no Try here, so a DBNull idfirma comes out as a plain InvalidCastException, not
        ''' StrongTypingException, and a caller catching only StrongTypingException won't catch it.
        ''' </summary>
        Public Property idfirma() As Integer
            Get
                Return CType(Me(Me.tableSpFirmas.idfirmaColumn),Integer)
            End Get
            Set
                Me(Me.tableSpFirmas.idfirmaColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class Sp_DetCabCambiosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning detail table is cached once so every accessor below can reach its column
        ''' without a cast.
        ''' </summary>
        Private tableSp_DetCabCambios As Sp_DetCabCambiosDataTable
        ''' <summary>
        ''' Friend constructor run through the detail table's NewRowFromBuilder, which is why the
        ''' cast to Sp_DetCabCambiosDataTable holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSp_DetCabCambios = CType(Me.Table,Sp_DetCabCambiosDataTable)
        End Sub
        ''' <summary>
        ''' Reads the column at position 0 of the detail schema; a DBNull there throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property numite() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.numiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numite' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.numiteColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal accessor; a DBNull cantidad is reported as StrongTypingException, not as zero.
        ''' </summary>
        Public Property cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.cantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidad' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.cantidadColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' A DBNull umed is reported as StrongTypingException, not as an empty string.
        ''' </summary>
        Public Property umed() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.umedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'umed' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.umedColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same String pattern, for the zeta column.
        ''' </summary>
        Public Property zeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.zetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'zeta' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.zetaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal accessor with the same DBNull wrapping as cantidad.
        ''' </summary>
        Public Property cifuni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.cifuniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cifuni' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.cifuniColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' This descrip belongs to the detail table; the header row has its own descrip on a
        ''' different column object.
        ''' </summary>
        Public Property descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.descripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descrip' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.descripColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same String pattern, for codara.
        ''' </summary>
        Public Property codara() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.codaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codara' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.codaraColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer accessor; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property uset() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.usetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'uset' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.usetColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Wrapped here, unlike the header row's desmoneda getter, which lets an
        ''' InvalidCastException through.
        ''' </summary>
        Public Property desmoneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.desmonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desmoneda' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.desmonedaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal accessor wrapped in Try, unlike the header row's codigo getter.
        ''' </summary>
        Public Property codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.codigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigo' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.codigoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same String pattern, for desbodega.
        ''' </summary>
        Public Property desbodega() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.desbodegaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desbodega' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.desbodegaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Ciftot is stored as given: nothing here derives it from other columns, so it stays
        ''' DBNull until something assigns it.
        ''' </summary>
        Public Property Ciftot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.CiftotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ciftot' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.CiftotColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike the header row's numint getter, this one wraps a DBNull failure in
        ''' StrongTypingException.
        ''' </summary>
        Public Property numint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.numintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numint' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.numintColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Last detail accessor; writing it raises the same column-change events as every other
        ''' setter.
        ''' </summary>
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_DetCabCambios.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'producto' de la tabla 'Sp_DetCabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_DetCabCambios.productoColumn) = value
            End Set
        End Property
    End Class
    Partial Public Class Sp_CabCambiosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning header table, cached once so the accessors avoid recasting Me.Table.
        ''' </summary>
        Private tableSp_CabCambios As Sp_CabCambiosDataTable
        ''' <summary>
        ''' Friend constructor; the cast holds for rows built by a Sp_CabCambiosDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSp_CabCambios = CType(Me.Table,Sp_CabCambiosDataTable)
        End Sub
        ''' <summary>
        ''' No Try here, so a DBNull numint surfaces as a plain InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        Public Property numint() As Integer
            Get
                Return CType(Me(Me.tableSp_CabCambios.numintColumn),Integer)
            End Get
            Set
                Me(Me.tableSp_CabCambios.numintColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' A DBNull Sigla fails the String cast and is rethrown as StrongTypingException, keeping
        ''' the cast error as inner exception.
        ''' </summary>
        Public Property Sigla() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.SiglaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sigla' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.SiglaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same wrapping as Sigla, for Nombre.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.NombreColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' numerovis is typed String, so its value is kept as text even though it sits beside the
        ''' Date fechavis.
        ''' </summary>
        Public Property numerovis() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.numerovisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numerovis' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.numerovisColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Date accessor; an empty fechavis throws StrongTypingException rather than returning
        ''' Date.MinValue.
        ''' </summary>
        Public Property fechavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.fechavisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechavis' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.fechavisColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same String pattern, for doc.
        ''' </summary>
        Public Property doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'doc' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.docColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same String pattern, for ubidestino.
        ''' </summary>
        Public Property ubidestino() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.ubidestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubidestino' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.ubidestinoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Header-level descrip, separate from the detail row's descrip.
        ''' </summary>
        Public Property descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.descripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descrip' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.descripColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer accessor; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property tipodoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.tipodocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipodoc' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.tipodocColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same Integer pattern, for rutclie.
        ''' </summary>
        Public Property rutclie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.rutclieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutclie' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.rutclieColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same Integer pattern, for rutfirma.
        ''' </summary>
        Public Property rutfirma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.rutfirmaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutfirma' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.rutfirmaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same Integer pattern, for rutusuario.
        ''' </summary>
        Public Property rutusuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.rutusuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutusuario' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.rutusuarioColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' No Try here, so a DBNull codigo throws InvalidCastException directly.
        ''' </summary>
        Public Property codigo() As Decimal
            Get
                Return CType(Me(Me.tableSp_CabCambios.codigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSp_CabCambios.codigoColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' No Try here either; a DBNull desmoneda throws InvalidCastException, unlike the wrapped
        ''' getter on the detail row.
        ''' </summary>
        Public Property desmoneda() As String
            Get
                Return CType(Me(Me.tableSp_CabCambios.desmonedaColumn),String)
            End Get
            Set
                Me(Me.tableSp_CabCambios.desmonedaColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Last header accessor; the column sits at position 14, matching the final argument of
        ''' AddSp_CabCambiosRow.
        ''' </summary>
        Public Property Glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tableSp_CabCambios.GlosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Glosa' de la tabla 'Sp_CabCambios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSp_CabCambios.GlosaColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
