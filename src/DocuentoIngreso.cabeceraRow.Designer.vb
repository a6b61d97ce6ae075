Option Strict Off
Option Explicit On

Namespace Renvalio
Partial Public Class DocuentoIngreso
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cabeceraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutusu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.rutusuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutusu' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.rutusuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property digver() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.digverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'digver' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.digverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipotram() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.tipotramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipotram' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.tipotramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipogaran() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.tipogaranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipogaran' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.tipogaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numgaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.numgaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numgaran' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.numgaranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anogar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.anogarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anogar' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.anogarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codmon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codmonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codmon' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codmonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bod() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.bodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bod' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.bodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.descripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descrip' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.descripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'moneda' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zonas() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.zonasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'zonas' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.zonasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paisproce() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.paisproceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'paisproce' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.paisproceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paisprocedencia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.paisprocedenciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'paisprocedencia' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.paisprocedenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paisorigen() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.paisorigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'paisorigen' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.paisorigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valfob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.valfobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valfob' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.valfobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valfle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.valfleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valfle' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.valfleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valseg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.valsegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valseg' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.valsegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valcifus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.valcifusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valcifus' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.valcifusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property monto_operacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.monto_operacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'monto_operacion' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.monto_operacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clausula() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.clausulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clausula' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.clausulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trasporte() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.trasporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'trasporte' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.trasporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codvia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codviaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codvia' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codviaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paisor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.paisorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'paisor' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.paisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property origen() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.origenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'origen' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.origenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pueemb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.pueembColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pueemb' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.pueembColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property region_codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.region_codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'region_codigo' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.region_codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property procedes() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.procedesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'procedes' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.procedesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipdoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.tipdocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipdoc' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.tipdocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tramite() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.TramiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tramite' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.TramiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Npuerto() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.NpuertoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Npuerto' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.NpuertoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubimall() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubimallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimall' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubimallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubisecm() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubisecmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubisecm' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubisecmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codubimod() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.codubimodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codubimod' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.codubimodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ubicacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.ubicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ubicacion' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.ubicacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property xml() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.xmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'xml' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.xmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nregion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.NregionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nregion' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.NregionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ndeposito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.ndepositoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ndeposito' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.ndepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fdeposito() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.fdepositoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fdeposito' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.fdepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecabecera.rutr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'rutr1' de la tabla 'cabecera' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecabecera.rutr1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
