Partial Public Class ContableDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columnid_cuentas As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columndebe As Global.System.Data.DataColumn
        
        Private columnhaber As Global.System.Data.DataColumn
        
        Private columnnya As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncuota As Global.System.Data.DataColumn
        
        Private columnnro_cuotas As Global.System.Data.DataColumn
        
        Private columncomprobante As Global.System.Data.DataColumn
        
        Private columnproveedor As Global.System.Data.DataColumn
        
        Public Event TempTableRowChanging As TempTableRowChangeEventHandler
        
        Public Event TempTableRowChanged As TempTableRowChangeEventHandler
        
        Public Event TempTableRowDeleting As TempTableRowChangeEventHandler
        
        Public Event TempTableRowDeleted As TempTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTempTableRow(ByVal row As TempTableRow)
            ' The row must have been created by this table's NewRow and must not already belong to
            ' a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTempTableRow(ByVal id_entidad As Integer, ByVal id_cuentas As Integer, ByVal descripcion As String, ByVal debe As Double, ByVal haber As Double, ByVal nya As String, ByVal id As System.UInt16, ByVal cuota As System.UInt16, ByVal nro_cuotas As Short, ByVal comprobante As String, ByVal proveedor As Integer) As TempTableRow
            Dim rowTempTableRow As TempTableRow = CType(Me.NewRow,TempTableRow)
            ' ItemArray assigns by position, so this order must match the order in which InitClass
            ' adds columns. Reordering either silently shifts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {id_entidad, id_cuentas, descripcion, debe, haber, nya, id, cuota, nro_cuotas, comprobante, proveedor}
            rowTempTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTempTableRow)
            Return rowTempTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As System.UInt16) As TempTableRow
            ' This returns Nothing when no row has the given id. The id is boxed as UInt16 to
            ' match the key column type.
            Return CType(Me.Rows.Find(New Object() {id}),TempTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The table or its rows must not be changed while this enumerator is in use.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the columns. InitVars then binds the typed fields by name to
            ' the clone's own columns.
            Dim cln As TempTableDataTable = CType(MyBase.Clone,TempTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnid_cuentas = MyBase.Columns("id_cuentas")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columndebe = MyBase.Columns("debe")
            Me.columnhaber = MyBase.Columns("haber")
            Me.columnnya = MyBase.Columns("nya")
            Me.columnid = MyBase.Columns("id")
            Me.columncuota = MyBase.Columns("cuota")
            Me.columnnro_cuotas = MyBase.Columns("nro_cuotas")
            Me.columncomprobante = MyBase.Columns("comprobante")
            Me.columnproveedor = MyBase.Columns("proveedor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columnid_cuentas = New Global.System.Data.DataColumn("id_cuentas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cuentas)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            ' debe and haber are Double. They are stored as binary floating point, not as exact
            ' decimal amounts.
            Me.columndebe = New Global.System.Data.DataColumn("debe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebe)
            Me.columnhaber = New Global.System.Data.DataColumn("haber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhaber)
            Me.columnnya = New Global.System.Data.DataColumn("nya", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnya)
            ' UInt16 limits id to 0 through 65535, so the table can hold at most 65536 rows with
            ' distinct ids.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncuota = New Global.System.Data.DataColumn("cuota", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuota)
            ' nro_cuotas is a signed Short, while cuota is an unsigned UInt16, so their ranges
            ' differ.
            Me.columnnro_cuotas = New Global.System.Data.DataColumn("nro_cuotas", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_cuotas)
            Me.columncomprobante = New Global.System.Data.DataColumn("comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomprobante)
            Me.columnproveedor = New Global.System.Data.DataColumn("proveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproveedor)
            ' The final True makes Constraint1 the primary key on id. Without a primary key,
            ' FindByid would fail, because Rows.Find needs one.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' The limits are 50 characters for descripcion and nya and 40 for comprobante. A
            ' longer string is rejected when assigned.
            Me.columndescripcion.MaxLength = 50
            Me.columnnya.MaxLength = 50
            ' id cannot be null and must be unique. Adding a row with a null or repeated id throws
            ' ConstraintException at Rows.Add.
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columncomprobante.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTempTableRow() As TempTableRow
            Return CType(Me.NewRow,TempTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow produce TempTableRow instances, which the CType casts in
            ' AddTempTableRow and NewTempTableRow depend on.
            Return New TempTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event then carries the same row, cast to
            ' TempTableRow, and the same action.
            MyBase.OnRowChanged(e)
            RaiseEvent TempTableRowChanged(Me, New TempTableRowChangeEvent(CType(e.Row,TempTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TempTableRowChanging(Me, New TempTableRowChangeEvent(CType(e.Row,TempTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TempTableRowDeleted(Me, New TempTableRowChangeEvent(CType(e.Row,TempTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TempTableRowDeleting(Me, New TempTableRowChangeEvent(CType(e.Row,TempTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTempTableRow(ByVal row As TempTableRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so the removal is
            ' not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh ContableDS is built only to read its namespace and schema. No data is
            ' involved.
            Dim ds As ContableDS = New ContableDS()
            ' The first wildcard admits any number of XML Schema elements, including none.
            ' Decimal.MaxValue stands for an unbounded MaxOccurs.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one diffgram element. That is the form in which
            ' DataSet content is serialized.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a schema consumer map this
            ' complex type back to TempTableDataTable within ContableDS.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TempTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set throws on conflicting duplicate definitions, so dsSchema is added only
            ' when no schema already held under its target namespace has the same serialized
            ' bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused across loop passes. Truncating it stops a shorter schema
                        ' from keeping the tail bytes of the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas are compared byte by byte only when their serialized lengths
                        ' match. A length difference skips the costly compare.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their end after Write, so they must be rewound
                            ' before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream. The loop stops at the end
                            ' of s1 or at the first pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The table type is returned
                            ' without adding dsSchema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' These close calls run on every exit, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is new to the set or no held schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IGGDDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnjurisdicci As Global.System.Data.DataColumn
        
        Private columnclave_pres As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columntipo_docu As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columnimp_cuota As Global.System.Data.DataColumn
        
        Private columnsigno As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columnasociacion As Global.System.Data.DataColumn
        
        Private columnrelleno As Global.System.Data.DataColumn
        
        Private columnsitu_revis As Global.System.Data.DataColumn
        
        Private columnrelleno1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IGGDD"
            ' BeginInit and EndInit bracket the column setup so the table is initialized as one
            ' unit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only values that differ from the owning DataSet are copied, so settings left at the
            ' DataSet default stay inherited. The table must belong to a DataSet, or table.DataSet
            ' is Nothing here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, not by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the serialized columns. InitVars must follow, or every
            ' typed column field stays Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jurisdicciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjurisdicci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clave_presColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclave_pres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipo_docuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_docu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imp_cuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimp_cuota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property signoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsigno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property asociacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnasociacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rellenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelleno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property situ_revisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsitu_revis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property relleno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrelleno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IGGDDRow
            Get
                ' An index outside 0 through Count minus 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index),IGGDDRow)
            End Get
        End Property
        
        Public Event IGGDDRowChanging As IGGDDRowChangeEventHandler
        
        Public Event IGGDDRowChanged As IGGDDRowChangeEventHandler
        
        Public Event IGGDDRowDeleting As IGGDDRowChangeEventHandler
        
        Public Event IGGDDRowDeleted As IGGDDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIGGDDRow(ByVal row As IGGDDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIGGDDRow(ByVal jurisdicci As SByte, ByVal clave_pres As Integer, ByVal nombre As String, ByVal tipo_docu As SByte, ByVal documento As Integer, ByVal imp_cuota As Integer, ByVal signo As String, ByVal importe As Integer, ByVal asociacion As SByte, ByVal relleno As String, ByVal situ_revis As String, ByVal relleno1 As String) As IGGDDRow
            Dim rowIGGDDRow As IGGDDRow = CType(Me.NewRow,IGGDDRow)
            ' The order must match the column order in InitClass, as ItemArray is positional.
            Dim columnValuesArray() As Object = New Object() {jurisdicci, clave_pres, nombre, tipo_docu, documento, imp_cuota, signo, importe, asociacion, relleno, situ_revis, relleno1}
            rowIGGDDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIGGDDRow)
            Return rowIGGDDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IGGDDDataTable = CType(MyBase.Clone,IGGDDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IGGDDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnjurisdicci = MyBase.Columns("jurisdicci")
            Me.columnclave_pres = MyBase.Columns("clave_pres")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columntipo_docu = MyBase.Columns("tipo_docu")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnimp_cuota = MyBase.Columns("imp_cuota")
            Me.columnsigno = MyBase.Columns("signo")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnasociacion = MyBase.Columns("asociacion")
            Me.columnrelleno = MyBase.Columns("relleno")
            Me.columnsitu_revis = MyBase.Columns("situ_revis")
            Me.columnrelleno1 = MyBase.Columns("relleno1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' SByte holds -128 through 127, and the same range applies to tipo_docu and
            ' asociacion. A larger value fails when assigned.
            Me.columnjurisdicci = New Global.System.Data.DataColumn("jurisdicci", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjurisdicci)
            Me.columnclave_pres = New Global.System.Data.DataColumn("clave_pres", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclave_pres)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columntipo_docu = New Global.System.Data.DataColumn("tipo_docu", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_docu)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnimp_cuota = New Global.System.Data.DataColumn("imp_cuota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_cuota)
            Me.columnsigno = New Global.System.Data.DataColumn("signo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsigno)
            ' importe, imp_cuota and documento are Integer, so they hold whole numbers only.
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnasociacion = New Global.System.Data.DataColumn("asociacion", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnasociacion)
            Me.columnrelleno = New Global.System.Data.DataColumn("relleno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelleno)
            Me.columnsitu_revis = New Global.System.Data.DataColumn("situ_revis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsitu_revis)
            Me.columnrelleno1 = New Global.System.Data.DataColumn("relleno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelleno1)
            ' These MaxLength limits apply only to the string columns. A longer string is rejected
            ' when assigned, not truncated.
            Me.columnnombre.MaxLength = 40
            Me.columnsigno.MaxLength = 3
            Me.columnrelleno.MaxLength = 33
            Me.columnsitu_revis.MaxLength = 3
            Me.columnrelleno1.MaxLength = 3
        End Sub
        
    End Class
    
End Class
