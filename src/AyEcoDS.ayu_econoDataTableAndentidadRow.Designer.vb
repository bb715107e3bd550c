Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ayu_econoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ayu_econoRow)
        
        Private columnid_ayu_eco As Global.System.Data.DataColumn
        
        Private columnid_suc As Global.System.Data.DataColumn
        
        Private columnfecha_p As Global.System.Data.DataColumn
        
        Private columnnro_cuota As Global.System.Data.DataColumn
        
        Private columnid_t_ayu_eco As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columnnro_ayuda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ayu_econo"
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
        Public ReadOnly Property id_ayu_ecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ayu_eco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_sucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_suc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_p
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_cuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_cuota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_t_ayu_ecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_t_ayu_eco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_ayudaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_ayuda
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ayu_econoRow
            Get
                Return CType(Me.Rows(index),ayu_econoRow)
            End Get
        End Property
        
        Public Event ayu_econoRowChanging As ayu_econoRowChangeEventHandler
        
        Public Event ayu_econoRowChanged As ayu_econoRowChangeEventHandler
        
        Public Event ayu_econoRowDeleting As ayu_econoRowChangeEventHandler
        
        Public Event ayu_econoRowDeleted As ayu_econoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addayu_econoRow(ByVal row As ayu_econoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addayu_econoRow(ByVal id_ayu_eco As UInteger, ByVal id_suc As Short, ByVal fecha_p As Date, ByVal nro_cuota As SByte, ByVal id_t_ayu_eco As UShort, ByVal importe As Decimal, ByVal nro_ayuda As String) As ayu_econoRow
            Dim rowayu_econoRow As ayu_econoRow = CType(Me.NewRow,ayu_econoRow)
            Dim columnValuesArray() As Object = New Object() {id_ayu_eco, id_suc, fecha_p, nro_cuota, id_t_ayu_eco, importe, nro_ayuda}
            rowayu_econoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowayu_econoRow)
            Return rowayu_econoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_ayu_ecoid_suc(ByVal id_ayu_eco As UInteger, ByVal id_suc As Short) As ayu_econoRow
            Return CType(Me.Rows.Find(New Object() {id_ayu_eco, id_suc}),ayu_econoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ayu_econoDataTable = CType(MyBase.Clone,ayu_econoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ayu_econoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_ayu_eco = MyBase.Columns("id_ayu_eco")
            Me.columnid_suc = MyBase.Columns("id_suc")
            Me.columnfecha_p = MyBase.Columns("fecha_p")
            Me.columnnro_cuota = MyBase.Columns("nro_cuota")
            Me.columnid_t_ayu_eco = MyBase.Columns("id_t_ayu_eco")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnnro_ayuda = MyBase.Columns("nro_ayuda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_ayu_eco = New Global.System.Data.DataColumn("id_ayu_eco", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ayu_eco)
            Me.columnid_suc = New Global.System.Data.DataColumn("id_suc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_suc)
            Me.columnfecha_p = New Global.System.Data.DataColumn("fecha_p", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_p)
            Me.columnnro_cuota = New Global.System.Data.DataColumn("nro_cuota", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_cuota)
            Me.columnid_t_ayu_eco = New Global.System.Data.DataColumn("id_t_ayu_eco", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_t_ayu_eco)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnnro_ayuda = New Global.System.Data.DataColumn("nro_ayuda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_ayuda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_ayu_eco, Me.columnid_suc}, true))
            Me.columnid_ayu_eco.AllowDBNull = false
            Me.columnid_suc.AllowDBNull = false
            Me.columnfecha_p.AllowDBNull = false
            Me.columnnro_cuota.AllowDBNull = false
            Me.columnid_t_ayu_eco.AllowDBNull = false
            Me.columnimporte.AllowDBNull = false
            Me.columnnro_ayuda.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newayu_econoRow() As ayu_econoRow
            Return CType(Me.NewRow,ayu_econoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ayu_econoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ayu_econoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ayu_econoRowChangedEvent) Is Nothing) Then
                RaiseEvent ayu_econoRowChanged(Me, New ayu_econoRowChangeEvent(CType(e.Row,ayu_econoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ayu_econoRowChangingEvent) Is Nothing) Then
                RaiseEvent ayu_econoRowChanging(Me, New ayu_econoRowChangeEvent(CType(e.Row,ayu_econoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ayu_econoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ayu_econoRowDeleted(Me, New ayu_econoRowChangeEvent(CType(e.Row,ayu_econoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ayu_econoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ayu_econoRowDeleting(Me, New ayu_econoRowChangeEvent(CType(e.Row,ayu_econoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeayu_econoRow(ByVal row As ayu_econoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AyEcoDS = New AyEcoDS()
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
            attribute2.FixedValue = "ayu_econoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class entidadRow
        Inherits Global.System.Data.DataRow
        
        Private tableentidad As entidadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableentidad = CType(Me.Table,entidadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableentidad.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableentidad.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuil() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.cuilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuil' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.cuilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableentidad.nyaColumn),String)
            End Get
            Set
                Me(Me.tableentidad.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estcivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.estcivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estcivil' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.estcivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sexo' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dom() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.domColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dom' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.domColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telefono' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechnac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableentidad.fechnacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechnac' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.fechnacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableentidad.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableentidad.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.tipo_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_doc' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.tipo_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mail' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grupsang() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.grupsangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupsang' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.grupsangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableentidad.fotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'foto' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.fotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_localidad() As Short
            Get
                Return CType(Me(Me.tableentidad.id_localidadColumn),Short)
            End Get
            Set
                Me(Me.tableentidad.id_localidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tableentidad.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tableentidad.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tableentidad.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tableentidad.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableentidad.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tableentidad.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tableentidad.domColumn)
        End Function
        
    End Class
    
End Class
