Partial Public Class OrdenCompraDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vista_ordencompraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVista_ordencompraRow(ByVal row As Vista_ordencompraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVista_ordencompraRow(ByVal id_op As UInteger, ByVal nro_orden As UInteger, ByVal fecha As Date, ByVal vencimiento As Date, ByVal cuotas As Byte, ByVal total As Decimal, ByVal id_prov As UInteger, ByVal id_orden_pago As UInteger) As Vista_ordencompraRow
            Dim rowVista_ordencompraRow As Vista_ordencompraRow = CType(Me.NewRow,Vista_ordencompraRow)
            Dim columnValuesArray() As Object = New Object() {id_op, nro_orden, fecha, vencimiento, cuotas, total, id_prov, id_orden_pago}
            rowVista_ordencompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVista_ordencompraRow)
            Return rowVista_ordencompraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_opnro_orden(ByVal id_op As UInteger, ByVal nro_orden As UInteger) As Vista_ordencompraRow
            Return CType(Me.Rows.Find(New Object() {id_op, nro_orden}),Vista_ordencompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vista_ordencompraDataTable = CType(MyBase.Clone,Vista_ordencompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vista_ordencompraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_op = MyBase.Columns("id_op")
            Me.columnnro_orden = MyBase.Columns("nro_orden")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnvencimiento = MyBase.Columns("vencimiento")
            Me.columncuotas = MyBase.Columns("cuotas")
            Me.columntotal = MyBase.Columns("total")
            Me.columnid_prov = MyBase.Columns("id_prov")
            Me.columnid_orden_pago = MyBase.Columns("id_orden_pago")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_op = New Global.System.Data.DataColumn("id_op", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_op)
            Me.columnnro_orden = New Global.System.Data.DataColumn("nro_orden", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_orden)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnvencimiento = New Global.System.Data.DataColumn("vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimiento)
            Me.columncuotas = New Global.System.Data.DataColumn("cuotas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuotas)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnid_prov = New Global.System.Data.DataColumn("id_prov", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prov)
            Me.columnid_orden_pago = New Global.System.Data.DataColumn("id_orden_pago", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_orden_pago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_op, Me.columnnro_orden}, true))
            Me.columnid_op.AllowDBNull = false
            Me.columnnro_orden.AllowDBNull = false
            Me.columnfecha.AllowDBNull = false
            Me.columnvencimiento.AllowDBNull = false
            Me.columncuotas.AllowDBNull = false
            Me.columntotal.AllowDBNull = false
            Me.columnid_prov.AllowDBNull = false
            Me.columnid_orden_pago.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVista_ordencompraRow() As Vista_ordencompraRow
            Return CType(Me.NewRow,Vista_ordencompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vista_ordencompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vista_ordencompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vista_ordencompraRowChangedEvent) Is Nothing) Then
                RaiseEvent Vista_ordencompraRowChanged(Me, New Vista_ordencompraRowChangeEvent(CType(e.Row,Vista_ordencompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vista_ordencompraRowChangingEvent) Is Nothing) Then
                RaiseEvent Vista_ordencompraRowChanging(Me, New Vista_ordencompraRowChangeEvent(CType(e.Row,Vista_ordencompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vista_ordencompraRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vista_ordencompraRowDeleted(Me, New Vista_ordencompraRowChangeEvent(CType(e.Row,Vista_ordencompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vista_ordencompraRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vista_ordencompraRowDeleting(Me, New Vista_ordencompraRowChangeEvent(CType(e.Row,Vista_ordencompraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVista_ordencompraRow(ByVal row As Vista_ordencompraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrdenCompraDS = New OrdenCompraDS()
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
            attribute2.FixedValue = "Vista_ordencompraDataTable"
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
    Partial Public Class ordenpago_ordencompraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_orden_pago As Global.System.Data.DataColumn
        
        Private columnid_op As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ordenpago_ordencompra"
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
        Public ReadOnly Property id_orden_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_orden_pago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_opColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_op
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ordenpago_ordencompraRow
            Get
                Return CType(Me.Rows(index),ordenpago_ordencompraRow)
            End Get
        End Property
        
        Public Event ordenpago_ordencompraRowChanging As ordenpago_ordencompraRowChangeEventHandler
        
        Public Event ordenpago_ordencompraRowChanged As ordenpago_ordencompraRowChangeEventHandler
        
        Public Event ordenpago_ordencompraRowDeleting As ordenpago_ordencompraRowChangeEventHandler
        
        Public Event ordenpago_ordencompraRowDeleted As ordenpago_ordencompraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addordenpago_ordencompraRow(ByVal row As ordenpago_ordencompraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addordenpago_ordencompraRow(ByVal id_orden_pago As UInteger, ByVal id_op As UInteger) As ordenpago_ordencompraRow
            Dim rowordenpago_ordencompraRow As ordenpago_ordencompraRow = CType(Me.NewRow,ordenpago_ordencompraRow)
            Dim columnValuesArray() As Object = New Object() {id_orden_pago, id_op}
            rowordenpago_ordencompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowordenpago_ordencompraRow)
            Return rowordenpago_ordencompraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_orden_pagoid_op(ByVal id_orden_pago As UInteger, ByVal id_op As UInteger) As ordenpago_ordencompraRow
            Return CType(Me.Rows.Find(New Object() {id_orden_pago, id_op}),ordenpago_ordencompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ordenpago_ordencompraDataTable = CType(MyBase.Clone,ordenpago_ordencompraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ordenpago_ordencompraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_orden_pago = MyBase.Columns("id_orden_pago")
            Me.columnid_op = MyBase.Columns("id_op")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_orden_pago = New Global.System.Data.DataColumn("id_orden_pago", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_orden_pago)
            Me.columnid_op = New Global.System.Data.DataColumn("id_op", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_op)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_orden_pago, Me.columnid_op}, true))
            Me.columnid_orden_pago.AllowDBNull = false
            Me.columnid_op.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newordenpago_ordencompraRow() As ordenpago_ordencompraRow
            Return CType(Me.NewRow,ordenpago_ordencompraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ordenpago_ordencompraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ordenpago_ordencompraRow)
        End Function
        
    End Class
    
End Class
