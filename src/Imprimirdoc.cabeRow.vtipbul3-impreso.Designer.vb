Option Strict Off
Option Explicit On

Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet

    Partial Public Class cabeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' These attributes mark the accessors as designer output, and the debugger steps over them
        ''' by default. Hand edits in this file are lost when the dataset designer regenerates it,
        ''' so custom members belong in another part of the partial class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vtipbul3() As Decimal
            Get
                Try
                    ' Only InvalidCastException is caught here. Other failures pass through
                    ' unchanged, such as reading a deleted row or using a column object from a
                    ' different table. A DBNull cell cannot be cast to Decimal, so an empty cell
                    ' throws instead of reading as zero.
                    Return CType(Me(Me.tablecabe.vtipbul3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException from the cast is rethrown as StrongTypingException,
                    ' with the original kept as the inner exception. A caller that catches
                    ' InvalidCastException will therefore never see one from these getters. The
                    ' message text always names DBNull and gives the column and table, even if the
                    ' cast failed for some other reason.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul3' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The write goes through the DataRow indexer, so the column's constraints, type
                ' checks and change events all apply. An attached row in the Unchanged state
                ' becomes Modified. The setter has no Try block, so any exception the indexer
                ' raises reaches the caller as it is.
                Me(Me.tablecabe.vtipbul3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul1() As Decimal
            Get
                Try
                    ' Counts are Decimal here, so a fractional value such as 2.5 passes through
                    ' unchanged. An empty cell throws instead of reading as zero.
                    Return CType(Me(Me.tablecabe.vcanbul1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vcanbul2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vcanbul3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul3' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vmarcas() As String
            Get
                Try
                    ' A DBNull text cell throws here instead of returning Nothing or an empty
                    ' string. Callers must test the column for DBNull before reading string
                    ' columns such as this one, or handle StrongTypingException.
                    Return CType(Me(Me.tablecabe.vmarcasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vmarcas' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vmarcasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vpesokb() As Decimal
            Get
                Try
                    ' This column is spelled vpesokb, without the extra s that its second-set
                    ' partner vpesoskb2 carries.
                    Return CType(Me(Me.tablecabe.vpesokbColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpesokb' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vpesokbColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcod2() As Decimal
            Get
                Try
                    ' The second-set code is a Decimal column, separate from idcod. Writing one
                    ' does not change the other.
                    Return CType(Me(Me.tablecabe.vcod2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcod2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcod2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vpat2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vpat2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpat2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vpat2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vemptra2() As String
            Get
                Try
                    ' The second-set string columns, from vpat2 through vruta2, all follow the
                    ' same rule. DBNull throws on read, and any string is stored on write, subject
                    ' only to the column's MaxLength if one is set.
                    Return CType(Me(Me.tablecabe.vemptra2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vemptra2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vemptra2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vnac2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vnac2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vnac2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vnac2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vnomcon2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vnomcon2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vnomcon2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vnomcon2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vrutcon2() As Integer
            Get
                Try
                    ' This is the only column in the row read as Integer. As with the others,
                    ' DBNull throws instead of yielding 0.
                    Return CType(Me(Me.tablecabe.vrutcon2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vrutcon2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The value is stored as an Integer, so the full Int32 range is accepted here. Any
                ' narrower limit can only come from the column's own definition.
                Me(Me.tablecabe.vrutcon2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vdigv2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vdigv2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vdigv2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vdigv2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vpasaport2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vpasaport2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpasaport2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vpasaport2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vdireccio2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vdireccio2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vdireccio2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vdireccio2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vruta2() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.vruta2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vruta2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vruta2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vtipbul12() As Decimal
            Get
                Try
                    ' The second-set package types and counts, vtipbul12 through vcanbul32, are
                    ' plain Decimal cells. A fractional count such as 2.5 is stored and read back
                    ' unchanged, because nothing here restricts them to whole numbers.
                    Return CType(Me(Me.tablecabe.vtipbul12Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul12' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vtipbul12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vtipbul22() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vtipbul22Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul22' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vtipbul22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vtipbul32() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vtipbul32Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul32' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vtipbul32Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul12() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vcanbul12Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul12' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul22() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vcanbul22Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul22' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vcanbul32() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.vcanbul32Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcanbul32' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vcanbul32Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vmarcas2() As String
            Get
                Try
                    ' The second-set marks are stored independently of vmarcas. Updating one
                    ' leaves the other untouched.
                    Return CType(Me(Me.tablecabe.vmarcas2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vmarcas2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.vmarcas2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property vpesoskb2() As Decimal
            Get
                Try
                    ' This column is spelled vpesoskb2, while its first-set counterpart is
                    ' vpesokb. The two names therefore cannot be paired just by appending 2.
                    Return CType(Me(Me.tablecabe.vpesoskb2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpesoskb2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.vpesoskb2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property idcod() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.idcodColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idcod' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Setting idcod writes only this cell. Any uniqueness comes from the table's
                ' constraints, not from this setter.
                Me(Me.tablecabe.idcodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property estado() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.estadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The status text is returned and stored unchanged. This property does not check
                ' it against a set of allowed values.
                Me(Me.tablecabe.estadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property totutm() As Decimal
            Get
                Try
                    ' The total is read as stored. This accessor does not recompute it from other
                    ' columns, so it can disagree with them if they change without this cell being
                    ' updated.
                    Return CType(Me(Me.tablecabe.totutmColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totutm' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.totutmColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property totvtamasi() As Decimal
            Get
                Try
                    ' As with totutm, the value is stored and returned as is. Nothing here keeps
                    ' it consistent with the rest of the row.
                    Return CType(Me(Me.tablecabe.totvtamasiColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totvtamasi' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.totvtamasiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property dia15() As Decimal
            Get
                Try
                    ' The day, month and year in dia15, mes15 and ano15 are three separate Decimal
                    ' columns. Nothing here checks that together they form a valid date. For
                    ' example, 31, 2 and any year are all stored without complaint.
                    Return CType(Me(Me.tablecabe.dia15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dia15' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.dia15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mes15() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.mes15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mes15' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.mes15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ano15() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecabe.ano15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ano15' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.ano15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property numero15() As Decimal
            Get
                Try
                    ' This is read as Decimal like the date parts beside it. A DBNull throws, the
                    ' same as in every other getter in this row.
                    Return CType(Me(Me.tablecabe.numero15Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numero15' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.numero15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property fechacum() As Date
            Get
                Try
                    Return CType(Me(Me.tablecabe.fechacumColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechacum' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The Date is stored exactly as given, time part included. No truncation to the
                ' day is done here.
                Me(Me.tablecabe.fechacumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property dolar() As Decimal
            Get
                Try
                    ' A missing exchange rate surfaces as StrongTypingException, never as 0. Code
                    ' that multiplies by this value gets an exception instead of a zero result
                    ' when the cell is empty.
                    Return CType(Me(Me.tablecabe.dolarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dolar' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The setter checks no range, so zero or negative rates are stored as given unless
                ' the column definition rejects them.
                Me(Me.tablecabe.dolarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property venta() As String
            Get
                Try
                    Return CType(Me(Me.tablecabe.ventaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'venta' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.ventaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property numcor() As Decimal
            Get
                Try
                    ' Read as Decimal, so a fractional value is returned with its fraction intact.
                    ' No rounding to a whole number is done here.
                    Return CType(Me(Me.tablecabe.numcorColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numcor' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecabe.numcorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property obser() As String
            Get
                Try
                    ' Notes are free text. A DBNull cell throws on read like every other string
                    ' column, so empty notes must be checked before reading.
                    Return CType(Me(Me.tablecabe.obserColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'obser' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.obserColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property archivo() As String
            Get
                Try
                    ' The file name is returned exactly as stored. No path checks, trimming or
                    ' existence tests are made here.
                    Return CType(Me(Me.tablecabe.archivoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'archivo' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecabe.archivoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property impreso() As String
            Get
                Try
                    ' The printed flag is held as text, not Boolean. The getter returns whatever
                    ' string the column holds and applies no conversion or normalisation.
                    Return CType(Me(Me.tablecabe.impresoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'impreso' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Any string is accepted. The values that mean printed or not printed are not
                ' enforced by this accessor.
                Me(Me.tablecabe.impresoColumn) = value
            End Set
        End Property

    End Class

End Class
End Namespace
