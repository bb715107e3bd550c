Option Strict Off
Option Explicit On

Partial Public Class ArchivoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class caja_archivoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event caja_archivoRowDeleting As caja_archivoRowChangeEventHandler
        
        Public Event caja_archivoRowDeleted As caja_archivoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcaja_archivoRow(ByVal row As caja_archivoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcaja_archivoRow( _
                    ByVal nro_caja As Integer,  _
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
                    ByVal baja As Boolean) As caja_archivoRow
            Dim rowcaja_archivoRow As caja_archivoRow = CType(Me.NewRow,caja_archivoRow)
            Dim columnValuesArray() As Object = New Object() {nro_caja, id_caja, fecha_desde, fecha_hasta, nro_desde, fecha_vencimiento, nro_hasta, id_lugar, id_area, id_seccion, id_tema, id_subtema, id_sstema, observ, baja}
            rowcaja_archivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcaja_archivoRow)
            Return rowcaja_archivoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynro_cajaid_caja(ByVal nro_caja As Integer, ByVal id_caja As UInteger) As caja_archivoRow
            Return CType(Me.Rows.Find(New Object() {nro_caja, id_caja}),caja_archivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As caja_archivoDataTable = CType(MyBase.Clone,caja_archivoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New caja_archivoDataTable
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnro_caja = New Global.System.Data.DataColumn("nro_caja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnro_caja, Me.columnid_caja}, true))
            Me.columnnro_caja.AllowDBNull = false
            Me.columnid_caja.AllowDBNull = false
            Me.columnfecha_desde.AllowDBNull = false
            Me.columnfecha_hasta.AllowDBNull = false
            Me.columnnro_desde.AllowDBNull = false
            Me.columnnro_hasta.AllowDBNull = false
            Me.columnid_lugar.AllowDBNull = false
            Me.columnid_area.AllowDBNull = false
            Me.columnid_seccion.AllowDBNull = false
            Me.columnid_tema.AllowDBNull = false
            Me.columnid_subtema.AllowDBNull = false
            Me.columnid_sstema.AllowDBNull = false
            Me.columnobserv.MaxLength = 200
            Me.columnbaja.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcaja_archivoRow() As caja_archivoRow
            Return CType(Me.NewRow,caja_archivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New caja_archivoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(caja_archivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.caja_archivoRowChangedEvent) Is Nothing) Then
                RaiseEvent caja_archivoRowChanged(Me, New caja_archivoRowChangeEvent(CType(e.Row,caja_archivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.caja_archivoRowChangingEvent) Is Nothing) Then
                RaiseEvent caja_archivoRowChanging(Me, New caja_archivoRowChangeEvent(CType(e.Row,caja_archivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.caja_archivoRowDeletedEvent) Is Nothing) Then
                RaiseEvent caja_archivoRowDeleted(Me, New caja_archivoRowChangeEvent(CType(e.Row,caja_archivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.caja_archivoRowDeletingEvent) Is Nothing) Then
                RaiseEvent caja_archivoRowDeleting(Me, New caja_archivoRowChangeEvent(CType(e.Row,caja_archivoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecaja_archivoRow(ByVal row As caja_archivoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ArchivoDS = New ArchivoDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "caja_archivoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class seccionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_seccion As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "seccion"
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
        Public ReadOnly Property id_seccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_seccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As seccionRow
            Get
                Return CType(Me.Rows(index),seccionRow)
            End Get
        End Property
        
        Public Event seccionRowChanging As seccionRowChangeEventHandler
        
        Public Event seccionRowChanged As seccionRowChangeEventHandler
        
        Public Event seccionRowDeleting As seccionRowChangeEventHandler
        
        Public Event seccionRowDeleted As seccionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddseccionRow(ByVal row As seccionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddseccionRow(ByVal descripcion As String) As seccionRow
            Dim rowseccionRow As seccionRow = CType(Me.NewRow,seccionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, descripcion}
            rowseccionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowseccionRow)
            Return rowseccionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_seccion(ByVal id_seccion As Short) As seccionRow
            Return CType(Me.Rows.Find(New Object() {id_seccion}),seccionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As seccionDataTable = CType(MyBase.Clone,seccionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New seccionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_seccion = MyBase.Columns("id_seccion")
            Me.columndescripcion = MyBase.Columns("descripcion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_seccion = New Global.System.Data.DataColumn("id_seccion", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_seccion)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_seccion}, true))
            Me.columnid_seccion.AutoIncrement = true
            Me.columnid_seccion.AllowDBNull = false
            Me.columnid_seccion.Unique = true
            Me.columndescripcion.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewseccionRow() As seccionRow
            Return CType(Me.NewRow,seccionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New seccionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(seccionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.seccionRowChangedEvent) Is Nothing) Then
                RaiseEvent seccionRowChanged(Me, New seccionRowChangeEvent(CType(e.Row,seccionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.seccionRowChangingEvent) Is Nothing) Then
                RaiseEvent seccionRowChanging(Me, New seccionRowChangeEvent(CType(e.Row,seccionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.seccionRowDeletedEvent) Is Nothing) Then
                RaiseEvent seccionRowDeleted(Me, New seccionRowChangeEvent(CType(e.Row,seccionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.seccionRowDeletingEvent) Is Nothing) Then
                RaiseEvent seccionRowDeleting(Me, New seccionRowChangeEvent(CType(e.Row,seccionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveseccionRow(ByVal row As seccionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
