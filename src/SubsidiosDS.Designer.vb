Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SubsidiosDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SubsidiosDS
    Inherits Global.System.Data.DataSet
    
    Private tabletipos_subsidios As tipos_subsidiosDataTable
    
    Private tablefamiliar As familiarDataTable
    
    Private tableTabla As TablaDataTable
    
    Private tableTodosSubsidios As TodosSubsidiosDataTable
    
    Private tableSaldosSubsidios As SaldosSubsidiosDataTable
    
    Private tablesubsidios As subsidiosDataTable
    
    Private tableRecibocaja As RecibocajaDataTable
    
    Private tablerecibos_lineas As recibos_lineasDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tipos_subsidios")) Is Nothing) Then
                MyBase.Tables.Add(New tipos_subsidiosDataTable(ds.Tables("tipos_subsidios")))
            End If
            If (Not (ds.Tables("familiar")) Is Nothing) Then
                MyBase.Tables.Add(New familiarDataTable(ds.Tables("familiar")))
            End If
            If (Not (ds.Tables("Tabla")) Is Nothing) Then
                MyBase.Tables.Add(New TablaDataTable(ds.Tables("Tabla")))
            End If
            If (Not (ds.Tables("TodosSubsidios")) Is Nothing) Then
                MyBase.Tables.Add(New TodosSubsidiosDataTable(ds.Tables("TodosSubsidios")))
            End If
            If (Not (ds.Tables("SaldosSubsidios")) Is Nothing) Then
                MyBase.Tables.Add(New SaldosSubsidiosDataTable(ds.Tables("SaldosSubsidios")))
            End If
            If (Not (ds.Tables("subsidios")) Is Nothing) Then
                MyBase.Tables.Add(New subsidiosDataTable(ds.Tables("subsidios")))
            End If
            If (Not (ds.Tables("ReciboCaja")) Is Nothing) Then
                MyBase.Tables.Add(New RecibocajaDataTable(ds.Tables("ReciboCaja")))
            End If
            If (Not (ds.Tables("recibos_lineas")) Is Nothing) Then
                MyBase.Tables.Add(New recibos_lineasDataTable(ds.Tables("recibos_lineas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipos_subsidios() As tipos_subsidiosDataTable
        Get
            Return Me.tabletipos_subsidios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property familiar() As familiarDataTable
        Get
            Return Me.tablefamiliar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabla() As TablaDataTable
        Get
            Return Me.tableTabla
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TodosSubsidios() As TodosSubsidiosDataTable
        Get
            Return Me.tableTodosSubsidios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SaldosSubsidios() As SaldosSubsidiosDataTable
        Get
            Return Me.tableSaldosSubsidios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property subsidios() As subsidiosDataTable
        Get
            Return Me.tablesubsidios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recibocaja() As RecibocajaDataTable
        Get
            Return Me.tableRecibocaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recibos_lineas() As recibos_lineasDataTable
        Get
            Return Me.tablerecibos_lineas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SubsidiosDS = CType(MyBase.Clone,SubsidiosDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tipos_subsidios")) Is Nothing) Then
                MyBase.Tables.Add(New tipos_subsidiosDataTable(ds.Tables("tipos_subsidios")))
            End If
            If (Not (ds.Tables("familiar")) Is Nothing) Then
                MyBase.Tables.Add(New familiarDataTable(ds.Tables("familiar")))
            End If
            If (Not (ds.Tables("Tabla")) Is Nothing) Then
                MyBase.Tables.Add(New TablaDataTable(ds.Tables("Tabla")))
            End If
            If (Not (ds.Tables("TodosSubsidios")) Is Nothing) Then
                MyBase.Tables.Add(New TodosSubsidiosDataTable(ds.Tables("TodosSubsidios")))
            End If
            If (Not (ds.Tables("SaldosSubsidios")) Is Nothing) Then
                MyBase.Tables.Add(New SaldosSubsidiosDataTable(ds.Tables("SaldosSubsidios")))
            End If
            If (Not (ds.Tables("subsidios")) Is Nothing) Then
                MyBase.Tables.Add(New subsidiosDataTable(ds.Tables("subsidios")))
            End If
            If (Not (ds.Tables("ReciboCaja")) Is Nothing) Then
                MyBase.Tables.Add(New RecibocajaDataTable(ds.Tables("ReciboCaja")))
            End If
            If (Not (ds.Tables("recibos_lineas")) Is Nothing) Then
                MyBase.Tables.Add(New recibos_lineasDataTable(ds.Tables("recibos_lineas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletipos_subsidios = CType(MyBase.Tables("tipos_subsidios"),tipos_subsidiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipos_subsidios) Is Nothing) Then
                Me.tabletipos_subsidios.InitVars
            End If
        End If
        Me.tablefamiliar = CType(MyBase.Tables("familiar"),familiarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamiliar) Is Nothing) Then
                Me.tablefamiliar.InitVars
            End If
        End If
        Me.tableTabla = CType(MyBase.Tables("Tabla"),TablaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabla) Is Nothing) Then
                Me.tableTabla.InitVars
            End If
        End If
        Me.tableTodosSubsidios = CType(MyBase.Tables("TodosSubsidios"),TodosSubsidiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTodosSubsidios) Is Nothing) Then
                Me.tableTodosSubsidios.InitVars
            End If
        End If
        Me.tableSaldosSubsidios = CType(MyBase.Tables("SaldosSubsidios"),SaldosSubsidiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaldosSubsidios) Is Nothing) Then
                Me.tableSaldosSubsidios.InitVars
            End If
        End If
        Me.tablesubsidios = CType(MyBase.Tables("subsidios"),subsidiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubsidios) Is Nothing) Then
                Me.tablesubsidios.InitVars
            End If
        End If
        Me.tableRecibocaja = CType(MyBase.Tables("ReciboCaja"),RecibocajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecibocaja) Is Nothing) Then
                Me.tableRecibocaja.InitVars
            End If
        End If
        Me.tablerecibos_lineas = CType(MyBase.Tables("recibos_lineas"),recibos_lineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibos_lineas) Is Nothing) Then
                Me.tablerecibos_lineas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SubsidiosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SubsidiosDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletipos_subsidios = New tipos_subsidiosDataTable()
        MyBase.Tables.Add(Me.tabletipos_subsidios)
        Me.tablefamiliar = New familiarDataTable()
        MyBase.Tables.Add(Me.tablefamiliar)
        Me.tableTabla = New TablaDataTable()
        MyBase.Tables.Add(Me.tableTabla)
        Me.tableTodosSubsidios = New TodosSubsidiosDataTable()
        MyBase.Tables.Add(Me.tableTodosSubsidios)
        Me.tableSaldosSubsidios = New SaldosSubsidiosDataTable()
        MyBase.Tables.Add(Me.tableSaldosSubsidios)
        Me.tablesubsidios = New subsidiosDataTable()
        MyBase.Tables.Add(Me.tablesubsidios)
        Me.tableRecibocaja = New RecibocajaDataTable()
        MyBase.Tables.Add(Me.tableRecibocaja)
        Me.tablerecibos_lineas = New recibos_lineasDataTable()
        MyBase.Tables.Add(Me.tablerecibos_lineas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipos_subsidios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamiliar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTabla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTodosSubsidios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSaldosSubsidios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesubsidios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecibocaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerecibos_lineas() As Boolean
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
        Dim ds As SubsidiosDS = New SubsidiosDS()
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tipos_subsidiosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_cuentas As Global.System.Data.DataColumn
        
        Private columnid_tipo_sub As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tipos_subsidios"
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
        Public ReadOnly Property id_cuentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cuentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_tipo_subColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tipo_sub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tipos_subsidiosRow
            Get
                Return CType(Me.Rows(index),tipos_subsidiosRow)
            End Get
        End Property
        
        Public Event tipos_subsidiosRowChanging As tipos_subsidiosRowChangeEventHandler
        
        Public Event tipos_subsidiosRowChanged As tipos_subsidiosRowChangeEventHandler
        
        Public Event tipos_subsidiosRowDeleting As tipos_subsidiosRowChangeEventHandler
        
        Public Event tipos_subsidiosRowDeleted As tipos_subsidiosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtipos_subsidiosRow(ByVal row As tipos_subsidiosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtipos_subsidiosRow(ByVal id_cuentas As Integer, ByVal descripcion As String, ByVal importe As Decimal) As tipos_subsidiosRow
            Dim rowtipos_subsidiosRow As tipos_subsidiosRow = CType(Me.NewRow,tipos_subsidiosRow)
            Dim columnValuesArray() As Object = New Object() {id_cuentas, Nothing, descripcion, importe}
            rowtipos_subsidiosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtipos_subsidiosRow)
            Return rowtipos_subsidiosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_tipo_sub(ByVal id_tipo_sub As Integer) As tipos_subsidiosRow
            Return CType(Me.Rows.Find(New Object() {id_tipo_sub}),tipos_subsidiosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tipos_subsidiosDataTable = CType(MyBase.Clone,tipos_subsidiosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tipos_subsidiosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cuentas = MyBase.Columns("id_cuentas")
            Me.columnid_tipo_sub = MyBase.Columns("id_tipo_sub")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnimporte = MyBase.Columns("importe")
        End Sub
        
    End Class
    
End Class
