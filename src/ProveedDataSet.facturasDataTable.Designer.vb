Option Strict Off
Option Explicit On

Partial Public Class ProveedDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProveedDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProveedDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefacturas = New facturasDataTable()
        MyBase.Tables.Add(Me.tablefacturas)
        Me.tableiva = New ivaDataTable()
        MyBase.Tables.Add(Me.tableiva)
        Me.tableln_factura = New ln_facturaDataTable()
        MyBase.Tables.Add(Me.tableln_factura)
        Me.tablelocalidades = New localidadesDataTable()
        MyBase.Tables.Add(Me.tablelocalidades)
        Me.tablemovimientos = New movimientosDataTable()
        MyBase.Tables.Add(Me.tablemovimientos)
        Me.tableproductos = New productosDataTable()
        MyBase.Tables.Add(Me.tableproductos)
        Me.tableproductos_stk = New productos_stkDataTable()
        MyBase.Tables.Add(Me.tableproductos_stk)
        Me.tableprovincias = New provinciasDataTable()
        MyBase.Tables.Add(Me.tableprovincias)
        Me.tablerubros = New rubrosDataTable()
        MyBase.Tables.Add(Me.tablerubros)
        Me.tablesucursales = New sucursalesDataTable()
        MyBase.Tables.Add(Me.tablesucursales)
        Me.tableview_prod_stk = New view_prod_stkDataTable()
        MyBase.Tables.Add(Me.tableview_prod_stk)
        Me.tableentidad = New entidadDataTable()
        MyBase.Tables.Add(Me.tableentidad)
        Me.tableproveedores = New proveedoresDataTable()
        MyBase.Tables.Add(Me.tableproveedores)
        Me.tableremito_linea = New remito_lineaDataTable()
        MyBase.Tables.Add(Me.tableremito_linea)
        Me.tablerpt_remito_linea = New rpt_remito_lineaDataTable()
        MyBase.Tables.Add(Me.tablerpt_remito_linea)
        Me.tablerpt_remito = New rpt_remitoDataTable()
        MyBase.Tables.Add(Me.tablerpt_remito)
        Me.tableProdStkxSuc = New ProdStkxSucDataTable()
        MyBase.Tables.Add(Me.tableProdStkxSuc)
        Me.tablevendidos = New vendidosDataTable()
        MyBase.Tables.Add(Me.tablevendidos)
        Me.tableremito = New remitoDataTable()
        MyBase.Tables.Add(Me.tableremito)
        Me.tabledepositos = New depositosDataTable()
        MyBase.Tables.Add(Me.tabledepositos)
        Me.relationprovincias_localidades = New Global.System.Data.DataRelation("provincias_localidades", New Global.System.Data.DataColumn() {Me.tableprovincias.id_provinciaColumn}, New Global.System.Data.DataColumn() {Me.tablelocalidades.id_provinciaColumn}, false)
        Me.Relations.Add(Me.relationprovincias_localidades)
        Me.relationfacturas_ln_factura = New Global.System.Data.DataRelation("facturas_ln_factura", New Global.System.Data.DataColumn() {Me.tablefacturas.id_facturaColumn}, New Global.System.Data.DataColumn() {Me.tableln_factura.id_facturaColumn}, false)
        Me.Relations.Add(Me.relationfacturas_ln_factura)
        Me.relationproductos_stk_movimientos = New Global.System.Data.DataRelation("productos_stk_movimientos", New Global.System.Data.DataColumn() {Me.tableproductos_stk.idColumn}, New Global.System.Data.DataColumn() {Me.tablemovimientos.idColumn}, false)
        Me.Relations.Add(Me.relationproductos_stk_movimientos)
        Me.relationsucursales_movimientos = New Global.System.Data.DataRelation("sucursales_movimientos", New Global.System.Data.DataColumn() {Me.tablesucursales.id_sucColumn}, New Global.System.Data.DataColumn() {Me.tablemovimientos.id_sucColumn}, false)
        Me.Relations.Add(Me.relationsucursales_movimientos)
        Me.relationproductos_productos_stk = New Global.System.Data.DataRelation("productos_productos_stk", New Global.System.Data.DataColumn() {Me.tableproductos.id_prodColumn}, New Global.System.Data.DataColumn() {Me.tableproductos_stk.id_prodColumn}, false)
        Me.Relations.Add(Me.relationproductos_productos_stk)
        Me.relationview_prod_stk_movimientos = New Global.System.Data.DataRelation("view_prod_stk_movimientos", New Global.System.Data.DataColumn() {Me.tableview_prod_stk.idColumn}, New Global.System.Data.DataColumn() {Me.tablemovimientos.idColumn}, false)
        Me.Relations.Add(Me.relationview_prod_stk_movimientos)
        Me.relationrpt_remito_rpt_remito_linea = New Global.System.Data.DataRelation("rpt_remito_rpt_remito_linea", New Global.System.Data.DataColumn() {Me.tablerpt_remito.id_remitoColumn}, New Global.System.Data.DataColumn() {Me.tablerpt_remito_linea.id_remitoColumn}, false)
        Me.Relations.Add(Me.relationrpt_remito_rpt_remito_linea)
        Me.relationrubros_productos = New Global.System.Data.DataRelation("rubros_productos", New Global.System.Data.DataColumn() {Me.tablerubros.codigoColumn}, New Global.System.Data.DataColumn() {Me.tableproductos.codigoColumn}, false)
        Me.Relations.Add(Me.relationrubros_productos)
        Me.relationremito_remito_linea = New Global.System.Data.DataRelation("remito_remito_linea", New Global.System.Data.DataColumn() {Me.tableremito.id_remitoColumn}, New Global.System.Data.DataColumn() {Me.tableremito_linea.id_remitoColumn}, false)
        Me.Relations.Add(Me.relationremito_remito_linea)
        Me.relationsucursales_depositos = New Global.System.Data.DataRelation("sucursales_depositos", New Global.System.Data.DataColumn() {Me.tablesucursales.id_sucColumn}, New Global.System.Data.DataColumn() {Me.tabledepositos.id_sucColumn}, false)
        Me.Relations.Add(Me.relationsucursales_depositos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefacturas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeiva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeln_factura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelocalidades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemovimientos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductos_stk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprovincias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerubros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesucursales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_prod_stk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeentidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeremito_linea() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerpt_remito_linea() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerpt_remito() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProdStkxSuc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevendidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeremito() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedepositos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProveedDataSet = New ProveedDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class facturasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_factura As Global.System.Data.DataColumn
        
        Private columnnro_factura As Global.System.Data.DataColumn
        
        Private columntipo As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columncontado As Global.System.Data.DataColumn
        
        Private columnid_factura1 As Global.System.Data.DataColumn
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columncuotas As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "facturas"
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
        Public ReadOnly Property id_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_factura1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_factura1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_entidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_entidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cuotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuotas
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As facturasRow
            Get
                Return CType(Me.Rows(index),facturasRow)
            End Get
        End Property
        
        Public Event facturasRowChanging As facturasRowChangeEventHandler
        
        Public Event facturasRowChanged As facturasRowChangeEventHandler
        
        Public Event facturasRowDeleting As facturasRowChangeEventHandler
        
        Public Event facturasRowDeleted As facturasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddfacturasRow(ByVal row As facturasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddfacturasRow(ByVal nro_factura As String, ByVal tipo As String, ByVal fecha As Date, ByVal iva As String, ByVal contado As String, ByVal id_factura1 As UInteger, ByVal id_entidad As UInteger, ByVal cuotas As Byte) As facturasRow
            Dim rowfacturasRow As facturasRow = CType(Me.NewRow,facturasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nro_factura, tipo, fecha, iva, contado, id_factura1, id_entidad, cuotas}
            rowfacturasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfacturasRow)
            Return rowfacturasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_factura(ByVal id_factura As Short) As facturasRow
            Return CType(Me.Rows.Find(New Object() {id_factura}),facturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As facturasDataTable = CType(MyBase.Clone,facturasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New facturasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_factura = MyBase.Columns("id_factura")
            Me.columnnro_factura = MyBase.Columns("nro_factura")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columniva = MyBase.Columns("iva")
            Me.columncontado = MyBase.Columns("contado")
            Me.columnid_factura1 = MyBase.Columns("id_factura1")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columncuotas = MyBase.Columns("cuotas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_factura = New Global.System.Data.DataColumn("id_factura", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_factura)
            Me.columnnro_factura = New Global.System.Data.DataColumn("nro_factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_factura)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columncontado = New Global.System.Data.DataColumn("contado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontado)
            Me.columnid_factura1 = New Global.System.Data.DataColumn("id_factura1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_factura1)
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columncuotas = New Global.System.Data.DataColumn("cuotas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuotas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_factura}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnid_factura1}, false))
            Me.columnid_factura.AutoIncrement = true
            Me.columnid_factura.AutoIncrementSeed = 1
            Me.columnid_factura.AllowDBNull = false
            Me.columnid_factura.Unique = true
            Me.columnnro_factura.AllowDBNull = false
            Me.columnnro_factura.MaxLength = 18
            Me.columntipo.AllowDBNull = false
            Me.columntipo.MaxLength = 1
            Me.columnfecha.AllowDBNull = false
            Me.columniva.AllowDBNull = false
            Me.columniva.MaxLength = 18
            Me.columncontado.AllowDBNull = false
            Me.columnid_factura1.AllowDBNull = false
            Me.columnid_factura1.Unique = true
            Me.columnid_factura1.Caption = "id_factura"
            Me.columnid_entidad.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewfacturasRow() As facturasRow
            Return CType(Me.NewRow,facturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New facturasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(facturasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.facturasRowChangedEvent) Is Nothing) Then
                RaiseEvent facturasRowChanged(Me, New facturasRowChangeEvent(CType(e.Row,facturasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.facturasRowChangingEvent) Is Nothing) Then
                RaiseEvent facturasRowChanging(Me, New facturasRowChangeEvent(CType(e.Row,facturasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.facturasRowDeletedEvent) Is Nothing) Then
                RaiseEvent facturasRowDeleted(Me, New facturasRowChangeEvent(CType(e.Row,facturasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.facturasRowDeletingEvent) Is Nothing) Then
                RaiseEvent facturasRowDeleting(Me, New facturasRowChangeEvent(CType(e.Row,facturasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefacturasRow(ByVal row As facturasRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
