'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ContableDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ContableDS
    Inherits Global.System.Data.DataSet
    
    Private tablecuentas As cuentasDataTable
    
    Private tablecaja As cajaDataTable
    
    Private tableTempTable As TempTableDataTable
    
    Private tableIGGDD As IGGDDDataTable
    
    Private tableMayorAsociado As MayorAsociadoDataTable
    
    Private tablerecibos As recibosDataTable
    
    Private tablerecibos_lineas As recibos_lineasDataTable
    
    Private tablesucursales As sucursalesDataTable
    
    Private tableReciboReinteCerti As ReciboReinteCertiDataTable
    
    Private tabletransferencia As transferenciaDataTable
    
    Private relationsucursales_transferencia As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("cuentas")) Is Nothing) Then
                MyBase.Tables.Add(New cuentasDataTable(ds.Tables("cuentas")))
            End If
            If (Not (ds.Tables("caja")) Is Nothing) Then
                MyBase.Tables.Add(New cajaDataTable(ds.Tables("caja")))
            End If
            If (Not (ds.Tables("TempTable")) Is Nothing) Then
                MyBase.Tables.Add(New TempTableDataTable(ds.Tables("TempTable")))
            End If
            If (Not (ds.Tables("IGGDD")) Is Nothing) Then
                MyBase.Tables.Add(New IGGDDDataTable(ds.Tables("IGGDD")))
            End If
            If (Not (ds.Tables("MayorAsociado")) Is Nothing) Then
                MyBase.Tables.Add(New MayorAsociadoDataTable(ds.Tables("MayorAsociado")))
            End If
            If (Not (ds.Tables("recibos")) Is Nothing) Then
                MyBase.Tables.Add(New recibosDataTable(ds.Tables("recibos")))
            End If
            If (Not (ds.Tables("recibos_lineas")) Is Nothing) Then
                MyBase.Tables.Add(New recibos_lineasDataTable(ds.Tables("recibos_lineas")))
            End If
            If (Not (ds.Tables("sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New sucursalesDataTable(ds.Tables("sucursales")))
            End If
            If (Not (ds.Tables("ReciboReinteCerti")) Is Nothing) Then
                MyBase.Tables.Add(New ReciboReinteCertiDataTable(ds.Tables("ReciboReinteCerti")))
            End If
            If (Not (ds.Tables("transferencia")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciaDataTable(ds.Tables("transferencia")))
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
    Public ReadOnly Property cuentas() As cuentasDataTable
        Get
            Return Me.tablecuentas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caja() As cajaDataTable
        Get
            Return Me.tablecaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempTable() As TempTableDataTable
        Get
            Return Me.tableTempTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IGGDD() As IGGDDDataTable
        Get
            Return Me.tableIGGDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MayorAsociado() As MayorAsociadoDataTable
        Get
            Return Me.tableMayorAsociado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recibos() As recibosDataTable
        Get
            Return Me.tablerecibos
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sucursales() As sucursalesDataTable
        Get
            Return Me.tablesucursales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReciboReinteCerti() As ReciboReinteCertiDataTable
        Get
            Return Me.tableReciboReinteCerti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property transferencia() As transferenciaDataTable
        Get
            Return Me.tabletransferencia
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
        Dim cln As ContableDS = CType(MyBase.Clone,ContableDS)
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
            If (Not (ds.Tables("cuentas")) Is Nothing) Then
                MyBase.Tables.Add(New cuentasDataTable(ds.Tables("cuentas")))
            End If
            If (Not (ds.Tables("caja")) Is Nothing) Then
                MyBase.Tables.Add(New cajaDataTable(ds.Tables("caja")))
            End If
            If (Not (ds.Tables("TempTable")) Is Nothing) Then
                MyBase.Tables.Add(New TempTableDataTable(ds.Tables("TempTable")))
            End If
            If (Not (ds.Tables("IGGDD")) Is Nothing) Then
                MyBase.Tables.Add(New IGGDDDataTable(ds.Tables("IGGDD")))
            End If
            If (Not (ds.Tables("MayorAsociado")) Is Nothing) Then
                MyBase.Tables.Add(New MayorAsociadoDataTable(ds.Tables("MayorAsociado")))
            End If
            If (Not (ds.Tables("recibos")) Is Nothing) Then
                MyBase.Tables.Add(New recibosDataTable(ds.Tables("recibos")))
            End If
            If (Not (ds.Tables("recibos_lineas")) Is Nothing) Then
                MyBase.Tables.Add(New recibos_lineasDataTable(ds.Tables("recibos_lineas")))
            End If
            If (Not (ds.Tables("sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New sucursalesDataTable(ds.Tables("sucursales")))
            End If
            If (Not (ds.Tables("ReciboReinteCerti")) Is Nothing) Then
                MyBase.Tables.Add(New ReciboReinteCertiDataTable(ds.Tables("ReciboReinteCerti")))
            End If
            If (Not (ds.Tables("transferencia")) Is Nothing) Then
                MyBase.Tables.Add(New transferenciaDataTable(ds.Tables("transferencia")))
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
        Me.tablecuentas = CType(MyBase.Tables("cuentas"),cuentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecuentas) Is Nothing) Then
                Me.tablecuentas.InitVars
            End If
        End If
        Me.tablecaja = CType(MyBase.Tables("caja"),cajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaja) Is Nothing) Then
                Me.tablecaja.InitVars
            End If
        End If
        Me.tableTempTable = CType(MyBase.Tables("TempTable"),TempTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempTable) Is Nothing) Then
                Me.tableTempTable.InitVars
            End If
        End If
        Me.tableIGGDD = CType(MyBase.Tables("IGGDD"),IGGDDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIGGDD) Is Nothing) Then
                Me.tableIGGDD.InitVars
            End If
        End If
        Me.tableMayorAsociado = CType(MyBase.Tables("MayorAsociado"),MayorAsociadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMayorAsociado) Is Nothing) Then
                Me.tableMayorAsociado.InitVars
            End If
        End If
        Me.tablerecibos = CType(MyBase.Tables("recibos"),recibosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibos) Is Nothing) Then
                Me.tablerecibos.InitVars
            End If
        End If
        Me.tablerecibos_lineas = CType(MyBase.Tables("recibos_lineas"),recibos_lineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecibos_lineas) Is Nothing) Then
                Me.tablerecibos_lineas.InitVars
            End If
        End If
        Me.tablesucursales = CType(MyBase.Tables("sucursales"),sucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesucursales) Is Nothing) Then
                Me.tablesucursales.InitVars
            End If
        End If
        Me.tableReciboReinteCerti = CType(MyBase.Tables("ReciboReinteCerti"),ReciboReinteCertiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReciboReinteCerti) Is Nothing) Then
                Me.tableReciboReinteCerti.InitVars
            End If
        End If
        Me.tabletransferencia = CType(MyBase.Tables("transferencia"),transferenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletransferencia) Is Nothing) Then
                Me.tabletransferencia.InitVars
            End If
        End If
        Me.relationsucursales_transferencia = Me.Relations("sucursales_transferencia")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ContableDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ContableDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecuentas = New cuentasDataTable()
        MyBase.Tables.Add(Me.tablecuentas)
        Me.tablecaja = New cajaDataTable()
        MyBase.Tables.Add(Me.tablecaja)
        Me.tableTempTable = New TempTableDataTable()
        MyBase.Tables.Add(Me.tableTempTable)
        Me.tableIGGDD = New IGGDDDataTable()
        MyBase.Tables.Add(Me.tableIGGDD)
        Me.tableMayorAsociado = New MayorAsociadoDataTable()
        MyBase.Tables.Add(Me.tableMayorAsociado)
        Me.tablerecibos = New recibosDataTable()
        MyBase.Tables.Add(Me.tablerecibos)
        Me.tablerecibos_lineas = New recibos_lineasDataTable()
        MyBase.Tables.Add(Me.tablerecibos_lineas)
        Me.tablesucursales = New sucursalesDataTable()
        MyBase.Tables.Add(Me.tablesucursales)
        Me.tableReciboReinteCerti = New ReciboReinteCertiDataTable()
        MyBase.Tables.Add(Me.tableReciboReinteCerti)
        Me.tabletransferencia = New transferenciaDataTable()
        MyBase.Tables.Add(Me.tabletransferencia)
        Me.relationsucursales_transferencia = New Global.System.Data.DataRelation("sucursales_transferencia", New Global.System.Data.DataColumn() {Me.tablesucursales.id_sucColumn}, New Global.System.Data.DataColumn() {Me.tabletransferencia.sucorigenColumn}, false)
        Me.Relations.Add(Me.relationsucursales_transferencia)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecuentas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIGGDD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMayorAsociado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerecibos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerecibos_lineas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesucursales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReciboReinteCerti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetransferencia() As Boolean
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
        Dim ds As ContableDS = New ContableDS()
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
    Partial Public Class cuentasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_cuentas As Global.System.Data.DataColumn
        
        Private columndescripcion As Global.System.Data.DataColumn
        
        Private columnimputable As Global.System.Data.DataColumn
        
        Private columnacobrar As Global.System.Data.DataColumn
        
        Private columningreso As Global.System.Data.DataColumn
        
        Private columnid_madre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cuentas"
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
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imputableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimputable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacobrar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ingresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columningreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_madreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_madre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cuentasRow
            Get
                Return CType(Me.Rows(index),cuentasRow)
            End Get
        End Property
        
        Public Event cuentasRowChanging As cuentasRowChangeEventHandler
        
        Public Event cuentasRowChanged As cuentasRowChangeEventHandler
        
        Public Event cuentasRowDeleting As cuentasRowChangeEventHandler
        
        Public Event cuentasRowDeleted As cuentasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcuentasRow(ByVal row As cuentasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcuentasRow(ByVal id_cuentas As UInteger, ByVal descripcion As String, ByVal imputable As String, ByVal acobrar As UInteger, ByVal ingreso As UInteger, ByVal id_madre As UInteger) As cuentasRow
            Dim rowcuentasRow As cuentasRow = CType(Me.NewRow,cuentasRow)
            Dim columnValuesArray() As Object = New Object() {id_cuentas, descripcion, imputable, acobrar, ingreso, id_madre}
            rowcuentasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcuentasRow)
            Return rowcuentasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_cuentas(ByVal id_cuentas As UInteger) As cuentasRow
            Return CType(Me.Rows.Find(New Object() {id_cuentas}),cuentasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
