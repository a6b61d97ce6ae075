Option Strict Off
Option Explicit On

Namespace Renvalio
Partial Public Class Imprimirdoc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class detalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of detalleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cifpesosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncifpesos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As detalleRow
            Get
                Return CType(Me.Rows(index),detalleRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddetalleRow(ByVal row As detalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddetalleRow( _
                    ByVal numint As Integer,  _
                    ByVal fecha As Date,  _
                    ByVal numdoc As Integer,  _
                    ByVal fechadoc As Date,  _
                    ByVal tipdoc As Integer,  _
                    ByVal numvis As Decimal,  _
                    ByVal fechavis As Date,  _
                    ByVal numite As Integer,  _
                    ByVal cliitem As Integer,  _
                    ByVal cantidad As Decimal,  _
                    ByVal codigo As String,  _
                    ByVal tipdocing As Decimal,  _
                    ByVal anodocing As String,  _
                    ByVal numdocing As Decimal,  _
                    ByVal itedocing As Decimal,  _
                    ByVal umed As String,  _
                    ByVal uset As Decimal,  _
                    ByVal descrip As String,  _
                    ByVal cifuni As Decimal,  _
                    ByVal ciftot As Decimal,  _
                    ByVal vtauni As Decimal,  _
                    ByVal vtatot As Decimal,  _
                    ByVal mercon As String,  _
                    ByVal valfob As Decimal,  _
                    ByVal valfle As Decimal,  _
                    ByVal valseg As Decimal,  _
                    ByVal zeta As String,  _
                    ByVal bodega As Integer,  _
                    ByVal codumed As Integer,  _
                    ByVal vehiculo As String,  _
                    ByVal consumo As String,  _
                    ByVal iso As String,  _
                    ByVal imp As Decimal,  _
                    ByVal ubicacion As String,  _
                    ByVal ubicdirec As String,  _
                    ByVal moneda As String,  _
                    ByVal tipo As Decimal,  _
                    ByVal codara As String,  _
                    ByVal pais_proc As String,  _
                    ByVal cifpesos As Decimal) As detalleRow
            Dim rowdetalleRow As detalleRow = CType(Me.NewRow,detalleRow)
            Dim columnValuesArray() As Object = New Object() {numint, fecha, numdoc, fechadoc, tipdoc, numvis, fechavis, numite, cliitem, cantidad, codigo, tipdocing, anodocing, numdocing, itedocing, umed, uset, descrip, cifuni, ciftot, vtauni, vtatot, mercon, valfob, valfle, valseg, zeta, bodega, codumed, vehiculo, consumo, iso, imp, ubicacion, ubicdirec, moneda, tipo, codara, pais_proc, cifpesos}
            rowdetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdetalleRow)
            Return rowdetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynumdoctipdocnumite(ByVal numdoc As Integer, ByVal tipdoc As Integer, ByVal numite As Integer) As detalleRow
            Return CType(Me.Rows.Find(New Object() {numdoc, tipdoc, numite}),detalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As detalleDataTable = CType(MyBase.Clone,detalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New detalleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumint = MyBase.Columns("numint")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnnumdoc = MyBase.Columns("numdoc")
            Me.columnfechadoc = MyBase.Columns("fechadoc")
            Me.columntipdoc = MyBase.Columns("tipdoc")
            Me.columnnumvis = MyBase.Columns("numvis")
            Me.columnfechavis = MyBase.Columns("fechavis")
            Me.columnnumite = MyBase.Columns("numite")
            Me.columncliitem = MyBase.Columns("cliitem")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columntipdocing = MyBase.Columns("tipdocing")
            Me.columnanodocing = MyBase.Columns("anodocing")
            Me.columnnumdocing = MyBase.Columns("numdocing")
            Me.columnitedocing = MyBase.Columns("itedocing")
            Me.columnumed = MyBase.Columns("umed")
            Me.columnuset = MyBase.Columns("uset")
            Me.columndescrip = MyBase.Columns("descrip")
            Me.columncifuni = MyBase.Columns("cifuni")
            Me.columnciftot = MyBase.Columns("ciftot")
            Me.columnvtauni = MyBase.Columns("vtauni")
            Me.columnvtatot = MyBase.Columns("vtatot")
            Me.columnmercon = MyBase.Columns("mercon")
            Me.columnvalfob = MyBase.Columns("valfob")
            Me.columnvalfle = MyBase.Columns("valfle")
            Me.columnvalseg = MyBase.Columns("valseg")
            Me.columnzeta = MyBase.Columns("zeta")
            Me.columnbodega = MyBase.Columns("bodega")
            Me.columncodumed = MyBase.Columns("codumed")
            Me.columnvehiculo = MyBase.Columns("vehiculo")
            Me.columnconsumo = MyBase.Columns("consumo")
            Me.columniso = MyBase.Columns("iso")
            Me.columnimp = MyBase.Columns("imp")
            Me.columnubicacion = MyBase.Columns("ubicacion")
            Me.columnubicdirec = MyBase.Columns("ubicdirec")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columncodara = MyBase.Columns("codara")
            Me.columnpais_proc = MyBase.Columns("pais_proc")
            Me.columncifpesos = MyBase.Columns("cifpesos")
        End Sub
        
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
            Me.columntipdoc = New Global.System.Data.DataColumn("tipdoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipdoc)
            Me.columnnumvis = New Global.System.Data.DataColumn("numvis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumvis)
            Me.columnfechavis = New Global.System.Data.DataColumn("fechavis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechavis)
            Me.columnnumite = New Global.System.Data.DataColumn("numite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumite)
            Me.columncliitem = New Global.System.Data.DataColumn("cliitem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliitem)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columntipdocing = New Global.System.Data.DataColumn("tipdocing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipdocing)
            Me.columnanodocing = New Global.System.Data.DataColumn("anodocing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanodocing)
            Me.columnnumdocing = New Global.System.Data.DataColumn("numdocing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumdocing)
            Me.columnitedocing = New Global.System.Data.DataColumn("itedocing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitedocing)
            Me.columnumed = New Global.System.Data.DataColumn("umed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnumed)
            Me.columnuset = New Global.System.Data.DataColumn("uset", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuset)
            Me.columndescrip = New Global.System.Data.DataColumn("descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescrip)
            Me.columncifuni = New Global.System.Data.DataColumn("cifuni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncifuni)
            Me.columnciftot = New Global.System.Data.DataColumn("ciftot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciftot)
            Me.columnvtauni = New Global.System.Data.DataColumn("vtauni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtauni)
            Me.columnvtatot = New Global.System.Data.DataColumn("vtatot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvtatot)
            Me.columnmercon = New Global.System.Data.DataColumn("mercon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmercon)
            Me.columnvalfob = New Global.System.Data.DataColumn("valfob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalfob)
            Me.columnvalfle = New Global.System.Data.DataColumn("valfle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalfle)
            Me.columnvalseg = New Global.System.Data.DataColumn("valseg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalseg)
            Me.columnzeta = New Global.System.Data.DataColumn("zeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzeta)
            Me.columnbodega = New Global.System.Data.DataColumn("bodega", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbodega)
            Me.columncodumed = New Global.System.Data.DataColumn("codumed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodumed)
            Me.columnvehiculo = New Global.System.Data.DataColumn("vehiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehiculo)
            Me.columnconsumo = New Global.System.Data.DataColumn("consumo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumo)
            Me.columniso = New Global.System.Data.DataColumn("iso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniso)
            Me.columnimp = New Global.System.Data.DataColumn("imp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp)
            Me.columnubicacion = New Global.System.Data.DataColumn("ubicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnubicacion)
            Me.columnubicdirec = New Global.System.Data.DataColumn("ubicdirec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnubicdirec)
            Me.columnmoneda = New Global.System.Data.DataColumn("moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoneda)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columncodara = New Global.System.Data.DataColumn("codara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodara)
            Me.columnpais_proc = New Global.System.Data.DataColumn("pais_proc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpais_proc)
            Me.columncifpesos = New Global.System.Data.DataColumn("cifpesos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncifpesos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumdoc, Me.columntipdoc, Me.columnnumite}, true))
            Me.columnnumint.AllowDBNull = false
            Me.columnnumdoc.AllowDBNull = false
            Me.columntipdoc.AllowDBNull = false
            Me.columnnumite.AllowDBNull = false
            Me.columncodigo.MaxLength = 16
            Me.columnanodocing.MaxLength = 2
            Me.columnumed.MaxLength = 30
            Me.columndescrip.AllowDBNull = false
            Me.columndescrip.MaxLength = 250
            Me.columnmercon.MaxLength = 1
            Me.columnzeta.MaxLength = 17
            Me.columnvehiculo.MaxLength = 1
            Me.columnconsumo.MaxLength = 1
            Me.columniso.MaxLength = 18
            Me.columnubicacion.ReadOnly = true
            Me.columnubicacion.MaxLength = 16
            Me.columnubicdirec.MaxLength = 50
            Me.columnmoneda.AllowDBNull = false
            Me.columnmoneda.MaxLength = 60
            Me.columncodara.MaxLength = 8
            Me.columnpais_proc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdetalleRow() As detalleRow
            Return CType(Me.NewRow,detalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New detalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(detalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.detalleRowChangedEvent) Is Nothing) Then
                RaiseEvent detalleRowChanged(Me, New detalleRowChangeEvent(CType(e.Row,detalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.detalleRowChangingEvent) Is Nothing) Then
                RaiseEvent detalleRowChanging(Me, New detalleRowChangeEvent(CType(e.Row,detalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.detalleRowDeletedEvent) Is Nothing) Then
                RaiseEvent detalleRowDeleted(Me, New detalleRowChangeEvent(CType(e.Row,detalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.detalleRowDeletingEvent) Is Nothing) Then
                RaiseEvent detalleRowDeleting(Me, New detalleRowChangeEvent(CType(e.Row,detalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedetalleRow(ByVal row As detalleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Imprimirdoc = New Imprimirdoc()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "detalleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
