Option Strict Off
Option Explicit On

Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class detalleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpais_procNull()
            Me(Me.tabledetalle.pais_procColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscifpesosNull() As Boolean
            Return Me.IsNull(Me.tabledetalle.cifpesosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcifpesosNull()
            Me(Me.tabledetalle.cifpesosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cabeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecabe As cabeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecabe = CType(Me.Table,cabeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numint() As Integer
            Get
                Return CType(Me(Me.tablecabe.numintColumn),Integer)
            End Get
            Set
                Me(Me.tablecabe.numintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecabe.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numdoc() As Integer
            Get
                Return CType(Me(Me.tablecabe.numdocColumn),Integer)
            End Get
            Set
                Me(Me.tablecabe.numdocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fechadoc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecabe.fechadocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechadoc' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.fechadocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numvis() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.numvisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numvis' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.numvisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fechavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecabe.fechavisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechavis' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.fechavisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipdoc() As Decimal
            Get
                Return CType(Me(Me.tablecabe.tipdocColumn),Decimal)
            End Get
            Set
                Me(Me.tablecabe.tipdocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vendedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vendedor' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutusu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.rutusuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutusu' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.rutusuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property digver() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.digverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digver' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.digverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'glosa' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.glosaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.rutr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutr1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.rutr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property digr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.digr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digr1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.digr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.rutr2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutr2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.rutr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property digr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.digr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digr2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.digr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property desmer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabe.desmerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'desmer' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.desmerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numban() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.numbanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numban' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.numbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property diaven() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.diavenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'diaven' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.diavenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mesven() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.mesvenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mesven' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.mesvenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anoven() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.anovenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anoven' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.anovenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codadu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codaduColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codadu' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codaduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codava() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codavaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codava' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codpaides() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codpaidesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codpaides' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codpaidesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codvia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codviaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codvia' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codviaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codvia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codvia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codvia1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codvia1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codvia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codvia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codvia2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codvia2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codvia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codvia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codvia3' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codvia3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codplacum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codplacumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codplacum' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codplacumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idcliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.idclienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idcliente' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.idclienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutadq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.rutadqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutadq' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.rutadqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property digveradq() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.digveradqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digveradq' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.digveradqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pasaporte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabe.pasaporteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pasaporte' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.pasaporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'direccion' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nropoliza() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.nropolizaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nropoliza' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.nropolizaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nrocerseg() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.nrocersegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrocerseg' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.nrocersegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property orimer() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.orimerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'orimer' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.orimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modven() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabe.modvenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'modven' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.modvenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabe.monedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'moneda' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.monedaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
