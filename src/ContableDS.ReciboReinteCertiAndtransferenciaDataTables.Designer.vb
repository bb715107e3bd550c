Partial Public Class ContableDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReciboReinteCertiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ReciboReinteCertiRowDeleted As ReciboReinteCertiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReciboReinteCertiRow(ByVal row As ReciboReinteCertiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReciboReinteCertiRow(ByVal nya As String, ByVal dni As UInteger, ByVal id_recibo As UInteger, ByVal fecha As Date, ByVal num_recibo As String, ByVal descripcion As String, ByVal importe As Decimal, ByVal id_entidad As UInteger, ByVal anulado As ULong) As ReciboReinteCertiRow
            Dim rowReciboReinteCertiRow As ReciboReinteCertiRow = CType(Me.NewRow,ReciboReinteCertiRow)
            Dim columnValuesArray() As Object = New Object() {nya, dni, id_recibo, fecha, num_recibo, descripcion, importe, id_entidad, anulado}
            rowReciboReinteCertiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReciboReinteCertiRow)
            Return rowReciboReinteCertiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_recibo(ByVal id_recibo As UInteger) As ReciboReinteCertiRow
            Return CType(Me.Rows.Find(New Object() {id_recibo}),ReciboReinteCertiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReciboReinteCertiDataTable = CType(MyBase.Clone,ReciboReinteCertiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReciboReinteCertiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnya = MyBase.Columns("nya")
            Me.columndni = MyBase.Columns("dni")
            Me.columnid_recibo = MyBase.Columns("id_recibo")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnnum_recibo = MyBase.Columns("num_recibo")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnanulado = MyBase.Columns("anulado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnya = New Global.System.Data.DataColumn("nya", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnya)
            Me.columndni = New Global.System.Data.DataColumn("dni", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndni)
            Me.columnid_recibo = New Global.System.Data.DataColumn("id_recibo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_recibo)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnnum_recibo = New Global.System.Data.DataColumn("num_recibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_recibo)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columnanulado = New Global.System.Data.DataColumn("anulado", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanulado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnid_recibo}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnnum_recibo}, false))
            Me.columnnya.AllowDBNull = false
            Me.columnnya.MaxLength = 50
            Me.columndni.AllowDBNull = false
            Me.columnid_recibo.AllowDBNull = false
            Me.columnid_recibo.Unique = true
            Me.columnfecha.AllowDBNull = false
            Me.columnnum_recibo.AllowDBNull = false
            Me.columnnum_recibo.Unique = true
            Me.columnnum_recibo.MaxLength = 25
            Me.columndescripcion.MaxLength = 120
            Me.columnid_entidad.AllowDBNull = false
            Me.columnanulado.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReciboReinteCertiRow() As ReciboReinteCertiRow
            Return CType(Me.NewRow,ReciboReinteCertiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReciboReinteCertiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReciboReinteCertiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReciboReinteCertiRowChangedEvent) Is Nothing) Then
                RaiseEvent ReciboReinteCertiRowChanged(Me, New ReciboReinteCertiRowChangeEvent(CType(e.Row,ReciboReinteCertiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReciboReinteCertiRowChangingEvent) Is Nothing) Then
                RaiseEvent ReciboReinteCertiRowChanging(Me, New ReciboReinteCertiRowChangeEvent(CType(e.Row,ReciboReinteCertiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReciboReinteCertiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReciboReinteCertiRowDeleted(Me, New ReciboReinteCertiRowChangeEvent(CType(e.Row,ReciboReinteCertiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReciboReinteCertiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReciboReinteCertiRowDeleting(Me, New ReciboReinteCertiRowChangeEvent(CType(e.Row,ReciboReinteCertiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReciboReinteCertiRow(ByVal row As ReciboReinteCertiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ContableDS = New ContableDS()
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
            attribute2.FixedValue = "ReciboReinteCertiDataTable"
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
    Partial Public Class transferenciaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_transferencia As Global.System.Data.DataColumn
        
        Private columnnro_transferencia As Global.System.Data.DataColumn
        
        Private columnfechahora As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columnaceptado As Global.System.Data.DataColumn
        
        Private columnsucorigen As Global.System.Data.DataColumn
        
        Private columnsucdestino As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "transferencia"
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
        Public ReadOnly Property id_transferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_transferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_transferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_transferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechahoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechahora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aceptadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaceptado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sucorigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucorigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sucdestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucdestino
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As transferenciaRow
            Get
                Return CType(Me.Rows(index),transferenciaRow)
            End Get
        End Property
        
        Public Event transferenciaRowChanging As transferenciaRowChangeEventHandler
        
        Public Event transferenciaRowChanged As transferenciaRowChangeEventHandler
        
        Public Event transferenciaRowDeleting As transferenciaRowChangeEventHandler
        
        Public Event transferenciaRowDeleted As transferenciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtransferenciaRow(ByVal row As transferenciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtransferenciaRow(ByVal id_transferencia As UInteger, ByVal nro_transferencia As UInteger, ByVal fechahora As Date, ByVal importe As Decimal, ByVal aceptado As ULong, ByVal parentsucursalesRowBysucursales_transferencia As sucursalesRow, ByVal sucdestino As UShort) As transferenciaRow
            Dim rowtransferenciaRow As transferenciaRow = CType(Me.NewRow,transferenciaRow)
            Dim columnValuesArray() As Object = New Object() {id_transferencia, nro_transferencia, fechahora, importe, aceptado, Nothing, sucdestino}
            If (Not (parentsucursalesRowBysucursales_transferencia) Is Nothing) Then
                columnValuesArray(5) = parentsucursalesRowBysucursales_transferencia(0)
            End If
            rowtransferenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtransferenciaRow)
            Return rowtransferenciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_transferencia(ByVal id_transferencia As UInteger) As transferenciaRow
            Return CType(Me.Rows.Find(New Object() {id_transferencia}),transferenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As transferenciaDataTable = CType(MyBase.Clone,transferenciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New transferenciaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_transferencia = MyBase.Columns("id_transferencia")
            Me.columnnro_transferencia = MyBase.Columns("nro_transferencia")
            Me.columnfechahora = MyBase.Columns("fechahora")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnaceptado = MyBase.Columns("aceptado")
            Me.columnsucorigen = MyBase.Columns("sucorigen")
            Me.columnsucdestino = MyBase.Columns("sucdestino")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_transferencia = New Global.System.Data.DataColumn("id_transferencia", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_transferencia)
            Me.columnnro_transferencia = New Global.System.Data.DataColumn("nro_transferencia", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_transferencia)
            Me.columnfechahora = New Global.System.Data.DataColumn("fechahora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechahora)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnaceptado = New Global.System.Data.DataColumn("aceptado", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaceptado)
            Me.columnsucorigen = New Global.System.Data.DataColumn("sucorigen", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsucorigen)
            Me.columnsucdestino = New Global.System.Data.DataColumn("sucdestino", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsucdestino)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_transferencia}, true))
            Me.columnid_transferencia.AllowDBNull = false
            Me.columnid_transferencia.Unique = true
            Me.columnfechahora.AllowDBNull = false
            Me.columnimporte.AllowDBNull = false
            Me.columnaceptado.AllowDBNull = false
            Me.columnsucorigen.AllowDBNull = false
            Me.columnsucdestino.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtransferenciaRow() As transferenciaRow
            Return CType(Me.NewRow,transferenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New transferenciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(transferenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.transferenciaRowChangedEvent) Is Nothing) Then
                RaiseEvent transferenciaRowChanged(Me, New transferenciaRowChangeEvent(CType(e.Row,transferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.transferenciaRowChangingEvent) Is Nothing) Then
                RaiseEvent transferenciaRowChanging(Me, New transferenciaRowChangeEvent(CType(e.Row,transferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.transferenciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent transferenciaRowDeleted(Me, New transferenciaRowChangeEvent(CType(e.Row,transferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.transferenciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent transferenciaRowDeleting(Me, New transferenciaRowChangeEvent(CType(e.Row,transferenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetransferenciaRow(ByVal row As transferenciaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
