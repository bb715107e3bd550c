Partial Public Class ArchivoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class subtemaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As subtemaDataTable = CType(MyBase.Clone,subtemaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New subtemaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_subtema = MyBase.Columns("id_subtema")
            Me.columndescripcion = MyBase.Columns("descripcion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_subtema = New Global.System.Data.DataColumn("id_subtema", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_subtema)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_subtema}, true))
            Me.columnid_subtema.AutoIncrement = true
            Me.columnid_subtema.AllowDBNull = false
            Me.columnid_subtema.Unique = true
            Me.columndescripcion.AllowDBNull = false
            Me.columndescripcion.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsubtemaRow() As subtemaRow
            Return CType(Me.NewRow,subtemaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New subtemaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(subtemaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.subtemaRowChangedEvent) Is Nothing) Then
                RaiseEvent subtemaRowChanged(Me, New subtemaRowChangeEvent(CType(e.Row,subtemaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.subtemaRowChangingEvent) Is Nothing) Then
                RaiseEvent subtemaRowChanging(Me, New subtemaRowChangeEvent(CType(e.Row,subtemaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.subtemaRowDeletedEvent) Is Nothing) Then
                RaiseEvent subtemaRowDeleted(Me, New subtemaRowChangeEvent(CType(e.Row,subtemaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.subtemaRowDeletingEvent) Is Nothing) Then
                RaiseEvent subtemaRowDeleting(Me, New subtemaRowChangeEvent(CType(e.Row,subtemaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesubtemaRow(ByVal row As subtemaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ArchivoDS = New ArchivoDS()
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
            attribute2.FixedValue = "subtemaDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TablasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnro_caja As Global.System.Data.DataColumn
        
        Private columnid_caja As Global.System.Data.DataColumn
        
        Private columnfecha_desde As Global.System.Data.DataColumn
        
        Private columnfecha_hasta As Global.System.Data.DataColumn
        
        Private columnnro_desde As Global.System.Data.DataColumn
        
        Private columnfecha_vencimiento As Global.System.Data.DataColumn
        
        Private columnnro_hasta As Global.System.Data.DataColumn
        
        Private columnid_lugar As Global.System.Data.DataColumn
        
        Private columnid_area As Global.System.Data.DataColumn
        
        Private columnid_seccion As Global.System.Data.DataColumn
        
        Private columnid_tema As Global.System.Data.DataColumn
        
        Private columnid_subtema As Global.System.Data.DataColumn
        
        Private columnid_sstema As Global.System.Data.DataColumn
        
        Private columnobserv As Global.System.Data.DataColumn
        
        Private columnbaja As Global.System.Data.DataColumn
        
        Private columnid_tema1 As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columnid_subtema1 As Global.System.Data.DataColumn
        
        Private columndescripcion1 As Global.System.Data.DataColumn
        
        Private columnid_sstema1 As Global.System.Data.DataColumn
        
        Private columndescripcion2 As Global.System.Data.DataColumn
        
        Private columnvencimiento As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tablas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_cajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_caja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_cajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_caja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_desdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_desde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_hastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_hasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_desdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_desde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_vencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_vencimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_hastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_hasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_lugarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_lugar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_seccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_seccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_temaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_subtemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_subtema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_sstemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_sstema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobserv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_tema1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tema1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_subtema1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_subtema1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_sstema1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_sstema1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TablasRow
            Get
                Return CType(Me.Rows(index),TablasRow)
            End Get
        End Property
        
        Public Event TablasRowChanging As TablasRowChangeEventHandler
        
        Public Event TablasRowChanged As TablasRowChangeEventHandler
        
        Public Event TablasRowDeleting As TablasRowChangeEventHandler
        
        Public Event TablasRowDeleted As TablasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTablasRow(ByVal row As TablasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTablasRow( _
                    ByVal nro_caja As UInteger,  _
                    ByVal id_caja As UInteger,  _
                    ByVal fecha_desde As Date,  _
                    ByVal fecha_hasta As Date,  _
                    ByVal nro_desde As Integer,  _
                    ByVal fecha_vencimiento As Date,  _
                    ByVal nro_hasta As Integer,  _
                    ByVal id_lugar As Short,  _
                    ByVal id_area As Short,  _
                    ByVal id_seccion As Short,  _
                    ByVal id_tema As Short,  _
                    ByVal id_subtema As Short,  _
                    ByVal id_sstema As Short,  _
                    ByVal observ As String,  _
                    ByVal baja As Boolean,  _
                    ByVal descripcion As String,  _
                    ByVal descripcion1 As String,  _
                    ByVal descripcion2 As String,  _
                    ByVal vencimiento As SByte) As TablasRow
            Dim rowTablasRow As TablasRow = CType(Me.NewRow,TablasRow)
            Dim columnValuesArray() As Object = New Object() {nro_caja, id_caja, fecha_desde, fecha_hasta, nro_desde, fecha_vencimiento, nro_hasta, id_lugar, id_area, id_seccion, id_tema, id_subtema, id_sstema, observ, baja, Nothing, descripcion, Nothing, descripcion1, Nothing, descripcion2, vencimiento}
            rowTablasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTablasRow)
            Return rowTablasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablasDataTable = CType(MyBase.Clone,TablasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnro_caja = MyBase.Columns("nro_caja")
            Me.columnid_caja = MyBase.Columns("id_caja")
            Me.columnfecha_desde = MyBase.Columns("fecha_desde")
            Me.columnfecha_hasta = MyBase.Columns("fecha_hasta")
            Me.columnnro_desde = MyBase.Columns("nro_desde")
            Me.columnfecha_vencimiento = MyBase.Columns("fecha_vencimiento")
            Me.columnnro_hasta = MyBase.Columns("nro_hasta")
            Me.columnid_lugar = MyBase.Columns("id_lugar")
            Me.columnid_area = MyBase.Columns("id_area")
            Me.columnid_seccion = MyBase.Columns("id_seccion")
            Me.columnid_tema = MyBase.Columns("id_tema")
            Me.columnid_subtema = MyBase.Columns("id_subtema")
            Me.columnid_sstema = MyBase.Columns("id_sstema")
            Me.columnobserv = MyBase.Columns("observ")
            Me.columnbaja = MyBase.Columns("baja")
            Me.columnid_tema1 = MyBase.Columns("id_tema1")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnid_subtema1 = MyBase.Columns("id_subtema1")
            Me.columndescripcion1 = MyBase.Columns("descripcion1")
            Me.columnid_sstema1 = MyBase.Columns("id_sstema1")
            Me.columndescripcion2 = MyBase.Columns("descripcion2")
            Me.columnvencimiento = MyBase.Columns("vencimiento")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnro_caja = New Global.System.Data.DataColumn("nro_caja", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_caja)
            Me.columnid_caja = New Global.System.Data.DataColumn("id_caja", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_caja)
            Me.columnfecha_desde = New Global.System.Data.DataColumn("fecha_desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_desde)
            Me.columnfecha_hasta = New Global.System.Data.DataColumn("fecha_hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_hasta)
            Me.columnnro_desde = New Global.System.Data.DataColumn("nro_desde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_desde)
            Me.columnfecha_vencimiento = New Global.System.Data.DataColumn("fecha_vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_vencimiento)
            Me.columnnro_hasta = New Global.System.Data.DataColumn("nro_hasta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_hasta)
            Me.columnid_lugar = New Global.System.Data.DataColumn("id_lugar", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lugar)
            Me.columnid_area = New Global.System.Data.DataColumn("id_area", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_area)
            Me.columnid_seccion = New Global.System.Data.DataColumn("id_seccion", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_seccion)
            Me.columnid_tema = New Global.System.Data.DataColumn("id_tema", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tema)
            Me.columnid_subtema = New Global.System.Data.DataColumn("id_subtema", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_subtema)
            Me.columnid_sstema = New Global.System.Data.DataColumn("id_sstema", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_sstema)
            Me.columnobserv = New Global.System.Data.DataColumn("observ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobserv)
            Me.columnbaja = New Global.System.Data.DataColumn("baja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaja)
            Me.columnid_tema1 = New Global.System.Data.DataColumn("id_tema1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_tema1)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnid_subtema1 = New Global.System.Data.DataColumn("id_subtema1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_subtema1)
            Me.columndescripcion1 = New Global.System.Data.DataColumn("descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion1)
            Me.columnid_sstema1 = New Global.System.Data.DataColumn("id_sstema1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_sstema1)
            Me.columndescripcion2 = New Global.System.Data.DataColumn("descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion2)
            Me.columnvencimiento = New Global.System.Data.DataColumn("vencimiento", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimiento)
            Me.columnnro_caja.AllowDBNull = false
            Me.columnid_caja.AllowDBNull = false
            Me.columnfecha_desde.AllowDBNull = false
            Me.columnfecha_hasta.AllowDBNull = false
            Me.columnnro_desde.AllowDBNull = false
            Me.columnnro_hasta.AllowDBNull = false
            Me.columnobserv.MaxLength = 200
            Me.columnbaja.AllowDBNull = false
            Me.columnid_tema1.AutoIncrement = true
            Me.columndescripcion.MaxLength = 60
            Me.columnid_subtema1.AutoIncrement = true
            Me.columndescripcion1.MaxLength = 60
            Me.columnid_sstema1.AutoIncrement = true
            Me.columndescripcion2.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTablasRow() As TablasRow
            Return CType(Me.NewRow,TablasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TablasRowChangedEvent) Is Nothing) Then
                RaiseEvent TablasRowChanged(Me, New TablasRowChangeEvent(CType(e.Row,TablasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TablasRowChangingEvent) Is Nothing) Then
                RaiseEvent TablasRowChanging(Me, New TablasRowChangeEvent(CType(e.Row,TablasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TablasRowDeletedEvent) Is Nothing) Then
                RaiseEvent TablasRowDeleted(Me, New TablasRowChangeEvent(CType(e.Row,TablasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TablasRowDeletingEvent) Is Nothing) Then
                RaiseEvent TablasRowDeleting(Me, New TablasRowChangeEvent(CType(e.Row,TablasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTablasRow(ByVal row As TablasRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
