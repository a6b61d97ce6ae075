Option Strict Off
Option Explicit On

Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cabeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubirec() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubirecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubirec' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubirecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubiman() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubimanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubiman' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubimanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubigal() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubigalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubigal' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubigalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _sub() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.subColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sub' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.subColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubisecm() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubisecmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubisecm' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubisecmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubimall() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubimallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimall' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubimallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubimod() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubimodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimod' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubimodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubirecc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubireccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubirecc' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubireccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubimanc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubimancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimanc' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubimancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property subc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.subcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subc' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.subcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubigalc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.codubigalcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubigalc' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.codubigalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visbue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.visbueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'visbue' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.visbueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cantbul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.cantbulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantbul' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.cantbulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totvta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.totvtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totvta' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.totvtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cambla1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.cambla1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cambla1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.cambla1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totvta2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.totvta2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totvta2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.totvta2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cambla2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.cambla2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cambla2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.cambla2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property resadu() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.resaduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'resadu' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.resaduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_resol() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecabe.fecha_resolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_resol' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.fecha_resolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property diares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.diaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'diares' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.diaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mesres() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.mesresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mesres' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.mesresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.anoresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anores' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.anoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.valivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valiva' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.valivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valotrimpt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.valotrimptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valotrimpt' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.valotrimptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totvtamaso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.totvtamasoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totvtamaso' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.totvtamasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totcif() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.totcifColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totcif' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.totcifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ley18211() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.ley18211Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ley18211' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.ley18211Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vcod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vcodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vcod' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vcodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vpat() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vpatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpat' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vpatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vemptra() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vemptraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vemptra' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vemptraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vnac() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vnacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vnac' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vnacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vnomcon() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vnomconColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vnomcon' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vnomconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vrutcon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vrutconColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vrutcon' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vrutconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdigv() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vdigvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vdigv' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vdigvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vpasaporte() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vpasaporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vpasaporte' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vpasaporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vdireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vdireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vdireccion' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vdireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vruta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vrutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vruta' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vrutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vtipbul1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vtipbul1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul1' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vtipbul1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vtipbul2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabe.vtipbul2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vtipbul2' de la tabla 'cabe' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabe.vtipbul2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
