Option Strict Off
Option Explicit On

Partial Public Class ArchivoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usuarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As usuarioDataTable = CType(MyBase.Clone,usuarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New usuarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_usuario = MyBase.Columns("id_usuario")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnip = MyBase.Columns("ip")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_usuario = New Global.System.Data.DataColumn("id_usuario", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnip = New Global.System.Data.DataColumn("ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip)
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_usuario}, true))
            Me.columnid_usuario.AutoIncrement = true
            Me.columnid_usuario.AllowDBNull = false
            Me.columnid_usuario.Unique = true
            Me.columnusuario.AllowDBNull = false
            Me.columnusuario.MaxLength = 10
            Me.columnip.MaxLength = 20
            Me.columnid_entidad.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewusuarioRow() As usuarioRow
            Return CType(Me.NewRow,usuarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usuarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usuarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.usuarioRowChangedEvent) Is Nothing) Then
                RaiseEvent usuarioRowChanged(Me, New usuarioRowChangeEvent(CType(e.Row,usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.usuarioRowChangingEvent) Is Nothing) Then
                RaiseEvent usuarioRowChanging(Me, New usuarioRowChangeEvent(CType(e.Row,usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.usuarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent usuarioRowDeleted(Me, New usuarioRowChangeEvent(CType(e.Row,usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.usuarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent usuarioRowDeleting(Me, New usuarioRowChangeEvent(CType(e.Row,usuarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveusuarioRow(ByVal row As usuarioRow)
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
            attribute2.FixedValue = "usuarioDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TodoArchivoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfecha_desde As Global.System.Data.DataColumn
        
        Private columnfecha_hasta As Global.System.Data.DataColumn
        
        Private columnnro_desde As Global.System.Data.DataColumn
        
        Private columnnro_hasta As Global.System.Data.DataColumn
        
        Private columnfecha_vencimiento As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columnestanteria As Global.System.Data.DataColumn
        
        Private columncolumna As Global.System.Data.DataColumn
        
        Private columnfila As Global.System.Data.DataColumn
        
        Private columnposicion As Global.System.Data.DataColumn
        
        Private columndescripcion1 As Global.System.Data.DataColumn
        
        Private columndescripcion2 As Global.System.Data.DataColumn
        
        Private columndescripcion3 As Global.System.Data.DataColumn
        
        Private columndescripcion4 As Global.System.Data.DataColumn
        
        Private columnobserv As Global.System.Data.DataColumn
        
        Private columnid_lugar As Global.System.Data.DataColumn
        
        Private columnid_area As Global.System.Data.DataColumn
        
        Private columnid_seccion As Global.System.Data.DataColumn
        
        Private columnnro_caja As Global.System.Data.DataColumn
        
        Private columnid_caja As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TodoArchivo"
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
        Public ReadOnly Property nro_hastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_hasta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_vencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_vencimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estanteriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestanteria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property columnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolumna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfila
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property posicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobserv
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TodoArchivoRow
            Get
                Return CType(Me.Rows(index),TodoArchivoRow)
            End Get
        End Property
        
        Public Event TodoArchivoRowChanging As TodoArchivoRowChangeEventHandler
        
        Public Event TodoArchivoRowChanged As TodoArchivoRowChangeEventHandler
        
        Public Event TodoArchivoRowDeleting As TodoArchivoRowChangeEventHandler
        
        Public Event TodoArchivoRowDeleted As TodoArchivoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTodoArchivoRow(ByVal row As TodoArchivoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTodoArchivoRow( _
                    ByVal fecha_desde As Date,  _
                    ByVal fecha_hasta As Date,  _
                    ByVal nro_desde As UInteger,  _
                    ByVal nro_hasta As UInteger,  _
                    ByVal fecha_vencimiento As Date,  _
                    ByVal descripcion As String,  _
                    ByVal estanteria As UInteger,  _
                    ByVal columna As UInteger,  _
                    ByVal fila As UInteger,  _
                    ByVal posicion As String,  _
                    ByVal descripcion1 As String,  _
                    ByVal descripcion2 As String,  _
                    ByVal descripcion3 As String,  _
                    ByVal descripcion4 As String,  _
                    ByVal observ As String,  _
                    ByVal id_lugar As UShort,  _
                    ByVal id_area As UShort,  _
                    ByVal id_seccion As UShort,  _
                    ByVal nro_caja As UInteger,  _
                    ByVal id_caja As UInteger) As TodoArchivoRow
            Dim rowTodoArchivoRow As TodoArchivoRow = CType(Me.NewRow,TodoArchivoRow)
            Dim columnValuesArray() As Object = New Object() {fecha_desde, fecha_hasta, nro_desde, nro_hasta, fecha_vencimiento, descripcion, estanteria, columna, fila, posicion, descripcion1, descripcion2, descripcion3, descripcion4, observ, id_lugar, id_area, id_seccion, nro_caja, id_caja}
            rowTodoArchivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTodoArchivoRow)
            Return rowTodoArchivoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynro_cajaid_caja(ByVal nro_caja As UInteger, ByVal id_caja As UInteger) As TodoArchivoRow
            Return CType(Me.Rows.Find(New Object() {nro_caja, id_caja}),TodoArchivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TodoArchivoDataTable = CType(MyBase.Clone,TodoArchivoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TodoArchivoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfecha_desde = MyBase.Columns("fecha_desde")
            Me.columnfecha_hasta = MyBase.Columns("fecha_hasta")
            Me.columnnro_desde = MyBase.Columns("nro_desde")
            Me.columnnro_hasta = MyBase.Columns("nro_hasta")
            Me.columnfecha_vencimiento = MyBase.Columns("fecha_vencimiento")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnestanteria = MyBase.Columns("estanteria")
            Me.columncolumna = MyBase.Columns("columna")
            Me.columnfila = MyBase.Columns("fila")
            Me.columnposicion = MyBase.Columns("posicion")
            Me.columndescripcion1 = MyBase.Columns("descripcion1")
            Me.columndescripcion2 = MyBase.Columns("descripcion2")
            Me.columndescripcion3 = MyBase.Columns("descripcion3")
            Me.columndescripcion4 = MyBase.Columns("descripcion4")
            Me.columnobserv = MyBase.Columns("observ")
            Me.columnid_lugar = MyBase.Columns("id_lugar")
            Me.columnid_area = MyBase.Columns("id_area")
            Me.columnid_seccion = MyBase.Columns("id_seccion")
            Me.columnnro_caja = MyBase.Columns("nro_caja")
            Me.columnid_caja = MyBase.Columns("id_caja")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfecha_desde = New Global.System.Data.DataColumn("fecha_desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_desde)
            Me.columnfecha_hasta = New Global.System.Data.DataColumn("fecha_hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_hasta)
            Me.columnnro_desde = New Global.System.Data.DataColumn("nro_desde", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_desde)
            Me.columnnro_hasta = New Global.System.Data.DataColumn("nro_hasta", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_hasta)
            Me.columnfecha_vencimiento = New Global.System.Data.DataColumn("fecha_vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_vencimiento)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnestanteria = New Global.System.Data.DataColumn("estanteria", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestanteria)
            Me.columncolumna = New Global.System.Data.DataColumn("columna", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolumna)
            Me.columnfila = New Global.System.Data.DataColumn("fila", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfila)
            Me.columnposicion = New Global.System.Data.DataColumn("posicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposicion)
            Me.columndescripcion1 = New Global.System.Data.DataColumn("descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion1)
            Me.columndescripcion2 = New Global.System.Data.DataColumn("descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion2)
            Me.columndescripcion3 = New Global.System.Data.DataColumn("descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion3)
            Me.columndescripcion4 = New Global.System.Data.DataColumn("descripcion4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion4)
            Me.columnobserv = New Global.System.Data.DataColumn("observ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobserv)
            Me.columnid_lugar = New Global.System.Data.DataColumn("id_lugar", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_lugar)
            Me.columnid_area = New Global.System.Data.DataColumn("id_area", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_area)
            Me.columnid_seccion = New Global.System.Data.DataColumn("id_seccion", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_seccion)
            Me.columnnro_caja = New Global.System.Data.DataColumn("nro_caja", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_caja)
            Me.columnid_caja = New Global.System.Data.DataColumn("id_caja", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_caja)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnro_caja, Me.columnid_caja}, true))
            Me.columnfecha_desde.AllowDBNull = false
            Me.columnfecha_hasta.AllowDBNull = false
            Me.columnnro_desde.AllowDBNull = false
            Me.columnnro_hasta.AllowDBNull = false
            Me.columndescripcion.MaxLength = 150
            Me.columnposicion.MaxLength = 3
            Me.columndescripcion1.MaxLength = 60
            Me.columndescripcion2.MaxLength = 60
            Me.columndescripcion3.MaxLength = 60
            Me.columndescripcion4.MaxLength = 100
            Me.columnobserv.MaxLength = 200
            Me.columnnro_caja.AllowDBNull = false
            Me.columnid_caja.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTodoArchivoRow() As TodoArchivoRow
            Return CType(Me.NewRow,TodoArchivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TodoArchivoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TodoArchivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TodoArchivoRowChangedEvent) Is Nothing) Then
                RaiseEvent TodoArchivoRowChanged(Me, New TodoArchivoRowChangeEvent(CType(e.Row,TodoArchivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TodoArchivoRowChangingEvent) Is Nothing) Then
                RaiseEvent TodoArchivoRowChanging(Me, New TodoArchivoRowChangeEvent(CType(e.Row,TodoArchivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TodoArchivoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TodoArchivoRowDeleted(Me, New TodoArchivoRowChangeEvent(CType(e.Row,TodoArchivoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
