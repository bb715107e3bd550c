Option Strict Off
Option Explicit On

Partial Public Class ArchivoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TodoArchivoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TodoArchivoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TodoArchivoRowDeleting(Me, New TodoArchivoRowChangeEvent(CType(e.Row,TodoArchivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTodoArchivoRow(ByVal row As TodoArchivoRow)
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
            attribute2.FixedValue = "TodoArchivoDataTable"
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
    Public Class temaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletema As temaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletema = CType(Me.Table,temaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_tema() As Short
            Get
                Return CType(Me(Me.tabletema.id_temaColumn),Short)
            End Get
            Set
                Me(Me.tabletema.id_temaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tabletema.descripcionColumn),String)
            End Get
            Set
                Me(Me.tabletema.descripcionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class areasRow
        Inherits Global.System.Data.DataRow
        
        Private tableareas As areasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableareas = CType(Me.Table,areasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_area() As Short
            Get
                Return CType(Me(Me.tableareas.id_areaColumn),Short)
            End Get
            Set
                Me(Me.tableareas.id_areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableareas.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'areas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableareas.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableareas.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableareas.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class caja_archivoRow
        Inherits Global.System.Data.DataRow
        
        Private tablecaja_archivo As caja_archivoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecaja_archivo = CType(Me.Table,caja_archivoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_caja() As Integer
            Get
                Return CType(Me(Me.tablecaja_archivo.nro_cajaColumn),Integer)
            End Get
            Set
                Me(Me.tablecaja_archivo.nro_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_caja() As UInteger
            Get
                Return CType(Me(Me.tablecaja_archivo.id_cajaColumn),UInteger)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_desde() As Date
            Get
                Return CType(Me(Me.tablecaja_archivo.fecha_desdeColumn),Date)
            End Get
            Set
                Me(Me.tablecaja_archivo.fecha_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_hasta() As Date
            Get
                Return CType(Me(Me.tablecaja_archivo.fecha_hastaColumn),Date)
            End Get
            Set
                Me(Me.tablecaja_archivo.fecha_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_desde() As Integer
            Get
                Return CType(Me(Me.tablecaja_archivo.nro_desdeColumn),Integer)
            End Get
            Set
                Me(Me.tablecaja_archivo.nro_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecaja_archivo.fecha_vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_vencimiento' de la tabla 'caja_archivo' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaja_archivo.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_hasta() As Integer
            Get
                Return CType(Me(Me.tablecaja_archivo.nro_hastaColumn),Integer)
            End Get
            Set
                Me(Me.tablecaja_archivo.nro_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lugar() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_lugarColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_lugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_area() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_areaColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_seccion() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_seccionColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_tema() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_temaColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_temaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_subtema() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_subtemaColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_subtemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_sstema() As Short
            Get
                Return CType(Me(Me.tablecaja_archivo.id_sstemaColumn),Short)
            End Get
            Set
                Me(Me.tablecaja_archivo.id_sstemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaja_archivo.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'caja_archivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaja_archivo.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property baja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablecaja_archivo.bajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'baja' de la tabla 'caja_archivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaja_archivo.bajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_vencimientoNull() As Boolean
            Return Me.IsNull(Me.tablecaja_archivo.fecha_vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_vencimientoNull()
            Me(Me.tablecaja_archivo.fecha_vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservNull() As Boolean
            Return Me.IsNull(Me.tablecaja_archivo.observColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservNull()
            Me(Me.tablecaja_archivo.observColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbajaNull() As Boolean
            Return Me.IsNull(Me.tablecaja_archivo.bajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbajaNull()
            Me(Me.tablecaja_archivo.bajaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class seccionRow
        Inherits Global.System.Data.DataRow
        
        Private tableseccion As seccionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableseccion = CType(Me.Table,seccionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_seccion() As Short
            Get
                Return CType(Me(Me.tableseccion.id_seccionColumn),Short)
            End Get
            Set
                Me(Me.tableseccion.id_seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableseccion.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'seccion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableseccion.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableseccion.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableseccion.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ssub_temaRow
        Inherits Global.System.Data.DataRow
        
        Private tablessub_tema As ssub_temaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablessub_tema = CType(Me.Table,ssub_temaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_sstema() As Short
            Get
                Return CType(Me(Me.tablessub_tema.id_sstemaColumn),Short)
            End Get
            Set
                Me(Me.tablessub_tema.id_sstemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablessub_tema.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablessub_tema.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As SByte
            Get
                Return CType(Me(Me.tablessub_tema.vencimientoColumn),SByte)
            End Get
            Set
                Me(Me.tablessub_tema.vencimientoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class subtemaRow
        Inherits Global.System.Data.DataRow
        
        Private tablesubtema As subtemaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesubtema = CType(Me.Table,subtemaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_subtema() As Short
            Get
                Return CType(Me(Me.tablesubtema.id_subtemaColumn),Short)
            End Get
            Set
                Me(Me.tablesubtema.id_subtemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablesubtema.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablesubtema.descripcionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TablasRow
        Inherits Global.System.Data.DataRow
        
        Private tableTablas As TablasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTablas = CType(Me.Table,TablasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_caja() As UInteger
            Get
                Return CType(Me(Me.tableTablas.nro_cajaColumn),UInteger)
            End Get
            Set
                Me(Me.tableTablas.nro_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_caja() As UInteger
            Get
                Return CType(Me(Me.tableTablas.id_cajaColumn),UInteger)
            End Get
            Set
                Me(Me.tableTablas.id_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_desde() As Date
            Get
                Return CType(Me(Me.tableTablas.fecha_desdeColumn),Date)
            End Get
            Set
                Me(Me.tableTablas.fecha_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_hasta() As Date
            Get
                Return CType(Me(Me.tableTablas.fecha_hastaColumn),Date)
            End Get
            Set
                Me(Me.tableTablas.fecha_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_desde() As Integer
            Get
                Return CType(Me(Me.tableTablas.nro_desdeColumn),Integer)
            End Get
            Set
                Me(Me.tableTablas.nro_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTablas.fecha_vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_vencimiento' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_hasta() As Integer
            Get
                Return CType(Me(Me.tableTablas.nro_hastaColumn),Integer)
            End Get
            Set
                Me(Me.tableTablas.nro_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lugar() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_lugarColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_lugar' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_lugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_area() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_areaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_area' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_seccion() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_seccionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_seccion' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_tema() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_temaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tema' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_temaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_subtema() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_subtemaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_subtema' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_subtemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_sstema() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_sstemaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_sstema' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_sstemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablas.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property baja() As Boolean
            Get
                Return CType(Me(Me.tableTablas.bajaColumn),Boolean)
            End Get
            Set
                Me(Me.tableTablas.bajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_tema1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_tema1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_tema1' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_tema1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablas.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_subtema1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_subtema1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_subtema1' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_subtema1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablas.descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion1' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.descripcion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_sstema1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablas.id_sstema1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_sstema1' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.id_sstema1Column) = value
            End Set
        End Property
    End Class
    
End Class
