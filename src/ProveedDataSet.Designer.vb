Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProveedDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ProveedDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablefacturas As facturasDataTable
    
    Private tableiva As ivaDataTable
    
    Private tableln_factura As ln_facturaDataTable
    
    Private tablelocalidades As localidadesDataTable
    
    Private tablemovimientos As movimientosDataTable
    
    Private tableproductos As productosDataTable
    
    Private tableproductos_stk As productos_stkDataTable
    
    Private tableprovincias As provinciasDataTable
    
    Private tablerubros As rubrosDataTable
    
    Private tablesucursales As sucursalesDataTable
    
    Private tableview_prod_stk As view_prod_stkDataTable
    
    Private tableentidad As entidadDataTable
    
    Private tableproveedores As proveedoresDataTable
    
    Private tableremito_linea As remito_lineaDataTable
    
    Private tablerpt_remito_linea As rpt_remito_lineaDataTable
    
    Private tablerpt_remito As rpt_remitoDataTable
    
    Private tableProdStkxSuc As ProdStkxSucDataTable
    
    Private tablevendidos As vendidosDataTable
    
    Private tableremito As remitoDataTable
    
    Private tabledepositos As depositosDataTable
    
    Private relationprovincias_localidades As Global.System.Data.DataRelation
    
    Private relationfacturas_ln_factura As Global.System.Data.DataRelation
    
    Private relationproductos_stk_movimientos As Global.System.Data.DataRelation
    
    Private relationsucursales_movimientos As Global.System.Data.DataRelation
    
    Private relationproductos_productos_stk As Global.System.Data.DataRelation
    
    Private relationview_prod_stk_movimientos As Global.System.Data.DataRelation
    
    Private relationrpt_remito_rpt_remito_linea As Global.System.Data.DataRelation
    
    Private relationrubros_productos As Global.System.Data.DataRelation
    
    Private relationremito_remito_linea As Global.System.Data.DataRelation
    
    Private relationsucursales_depositos As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("facturas")) Is Nothing) Then
                MyBase.Tables.Add(New facturasDataTable(ds.Tables("facturas")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("ln_factura")) Is Nothing) Then
                MyBase.Tables.Add(New ln_facturaDataTable(ds.Tables("ln_factura")))
            End If
            If (Not (ds.Tables("localidades")) Is Nothing) Then
                MyBase.Tables.Add(New localidadesDataTable(ds.Tables("localidades")))
            End If
            If (Not (ds.Tables("movimientos")) Is Nothing) Then
                MyBase.Tables.Add(New movimientosDataTable(ds.Tables("movimientos")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
            End If
            If (Not (ds.Tables("productos_stk")) Is Nothing) Then
                MyBase.Tables.Add(New productos_stkDataTable(ds.Tables("productos_stk")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("rubros")) Is Nothing) Then
                MyBase.Tables.Add(New rubrosDataTable(ds.Tables("rubros")))
            End If
            If (Not (ds.Tables("sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New sucursalesDataTable(ds.Tables("sucursales")))
            End If
            If (Not (ds.Tables("view_prod_stk")) Is Nothing) Then
                MyBase.Tables.Add(New view_prod_stkDataTable(ds.Tables("view_prod_stk")))
            End If
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("remito_linea")) Is Nothing) Then
                MyBase.Tables.Add(New remito_lineaDataTable(ds.Tables("remito_linea")))
            End If
            If (Not (ds.Tables("rpt_remito_linea")) Is Nothing) Then
                MyBase.Tables.Add(New rpt_remito_lineaDataTable(ds.Tables("rpt_remito_linea")))
            End If
            If (Not (ds.Tables("rpt_remito")) Is Nothing) Then
                MyBase.Tables.Add(New rpt_remitoDataTable(ds.Tables("rpt_remito")))
            End If
            If (Not (ds.Tables("ProdStkxSuc")) Is Nothing) Then
                MyBase.Tables.Add(New ProdStkxSucDataTable(ds.Tables("ProdStkxSuc")))
            End If
            If (Not (ds.Tables("vendidos")) Is Nothing) Then
                MyBase.Tables.Add(New vendidosDataTable(ds.Tables("vendidos")))
            End If
            If (Not (ds.Tables("remito")) Is Nothing) Then
                MyBase.Tables.Add(New remitoDataTable(ds.Tables("remito")))
            End If
            If (Not (ds.Tables("depositos")) Is Nothing) Then
                MyBase.Tables.Add(New depositosDataTable(ds.Tables("depositos")))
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
    Public ReadOnly Property facturas() As facturasDataTable
        Get
            Return Me.tablefacturas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property iva() As ivaDataTable
        Get
            Return Me.tableiva
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ln_factura() As ln_facturaDataTable
        Get
            Return Me.tableln_factura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property localidades() As localidadesDataTable
        Get
            Return Me.tablelocalidades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property movimientos() As movimientosDataTable
        Get
            Return Me.tablemovimientos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productos() As productosDataTable
        Get
            Return Me.tableproductos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productos_stk() As productos_stkDataTable
        Get
            Return Me.tableproductos_stk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property provincias() As provinciasDataTable
        Get
            Return Me.tableprovincias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rubros() As rubrosDataTable
        Get
            Return Me.tablerubros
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
    Public ReadOnly Property view_prod_stk() As view_prod_stkDataTable
        Get
            Return Me.tableview_prod_stk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property entidad() As entidadDataTable
        Get
            Return Me.tableentidad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property proveedores() As proveedoresDataTable
        Get
            Return Me.tableproveedores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property remito_linea() As remito_lineaDataTable
        Get
            Return Me.tableremito_linea
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rpt_remito_linea() As rpt_remito_lineaDataTable
        Get
            Return Me.tablerpt_remito_linea
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rpt_remito() As rpt_remitoDataTable
        Get
            Return Me.tablerpt_remito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdStkxSuc() As ProdStkxSucDataTable
        Get
            Return Me.tableProdStkxSuc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendidos() As vendidosDataTable
        Get
            Return Me.tablevendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property remito() As remitoDataTable
        Get
            Return Me.tableremito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property depositos() As depositosDataTable
        Get
            Return Me.tabledepositos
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
        Dim cln As ProveedDataSet = CType(MyBase.Clone,ProveedDataSet)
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
            If (Not (ds.Tables("facturas")) Is Nothing) Then
                MyBase.Tables.Add(New facturasDataTable(ds.Tables("facturas")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("ln_factura")) Is Nothing) Then
                MyBase.Tables.Add(New ln_facturaDataTable(ds.Tables("ln_factura")))
            End If
            If (Not (ds.Tables("localidades")) Is Nothing) Then
                MyBase.Tables.Add(New localidadesDataTable(ds.Tables("localidades")))
            End If
            If (Not (ds.Tables("movimientos")) Is Nothing) Then
                MyBase.Tables.Add(New movimientosDataTable(ds.Tables("movimientos")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
            End If
            If (Not (ds.Tables("productos_stk")) Is Nothing) Then
                MyBase.Tables.Add(New productos_stkDataTable(ds.Tables("productos_stk")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("rubros")) Is Nothing) Then
                MyBase.Tables.Add(New rubrosDataTable(ds.Tables("rubros")))
            End If
            If (Not (ds.Tables("sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New sucursalesDataTable(ds.Tables("sucursales")))
            End If
            If (Not (ds.Tables("view_prod_stk")) Is Nothing) Then
                MyBase.Tables.Add(New view_prod_stkDataTable(ds.Tables("view_prod_stk")))
            End If
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("remito_linea")) Is Nothing) Then
                MyBase.Tables.Add(New remito_lineaDataTable(ds.Tables("remito_linea")))
            End If
            If (Not (ds.Tables("rpt_remito_linea")) Is Nothing) Then
                MyBase.Tables.Add(New rpt_remito_lineaDataTable(ds.Tables("rpt_remito_linea")))
            End If
            If (Not (ds.Tables("rpt_remito")) Is Nothing) Then
                MyBase.Tables.Add(New rpt_remitoDataTable(ds.Tables("rpt_remito")))
            End If
            If (Not (ds.Tables("ProdStkxSuc")) Is Nothing) Then
                MyBase.Tables.Add(New ProdStkxSucDataTable(ds.Tables("ProdStkxSuc")))
            End If
            If (Not (ds.Tables("vendidos")) Is Nothing) Then
                MyBase.Tables.Add(New vendidosDataTable(ds.Tables("vendidos")))
            End If
            If (Not (ds.Tables("remito")) Is Nothing) Then
                MyBase.Tables.Add(New remitoDataTable(ds.Tables("remito")))
            End If
            If (Not (ds.Tables("depositos")) Is Nothing) Then
                MyBase.Tables.Add(New depositosDataTable(ds.Tables("depositos")))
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
        Me.tablefacturas = CType(MyBase.Tables("facturas"),facturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefacturas) Is Nothing) Then
                Me.tablefacturas.InitVars
            End If
        End If
        Me.tableiva = CType(MyBase.Tables("iva"),ivaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableiva) Is Nothing) Then
                Me.tableiva.InitVars
            End If
        End If
        Me.tableln_factura = CType(MyBase.Tables("ln_factura"),ln_facturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableln_factura) Is Nothing) Then
                Me.tableln_factura.InitVars
            End If
        End If
        Me.tablelocalidades = CType(MyBase.Tables("localidades"),localidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocalidades) Is Nothing) Then
                Me.tablelocalidades.InitVars
            End If
        End If
        Me.tablemovimientos = CType(MyBase.Tables("movimientos"),movimientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemovimientos) Is Nothing) Then
                Me.tablemovimientos.InitVars
            End If
        End If
        Me.tableproductos = CType(MyBase.Tables("productos"),productosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductos) Is Nothing) Then
                Me.tableproductos.InitVars
            End If
        End If
        Me.tableproductos_stk = CType(MyBase.Tables("productos_stk"),productos_stkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductos_stk) Is Nothing) Then
                Me.tableproductos_stk.InitVars
            End If
        End If
        Me.tableprovincias = CType(MyBase.Tables("provincias"),provinciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprovincias) Is Nothing) Then
                Me.tableprovincias.InitVars
            End If
        End If
        Me.tablerubros = CType(MyBase.Tables("rubros"),rubrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerubros) Is Nothing) Then
                Me.tablerubros.InitVars
            End If
        End If
        Me.tablesucursales = CType(MyBase.Tables("sucursales"),sucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesucursales) Is Nothing) Then
                Me.tablesucursales.InitVars
            End If
        End If
        Me.tableview_prod_stk = CType(MyBase.Tables("view_prod_stk"),view_prod_stkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_prod_stk) Is Nothing) Then
                Me.tableview_prod_stk.InitVars
            End If
        End If
        Me.tableentidad = CType(MyBase.Tables("entidad"),entidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableentidad) Is Nothing) Then
                Me.tableentidad.InitVars
            End If
        End If
        Me.tableproveedores = CType(MyBase.Tables("proveedores"),proveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproveedores) Is Nothing) Then
                Me.tableproveedores.InitVars
            End If
        End If
        Me.tableremito_linea = CType(MyBase.Tables("remito_linea"),remito_lineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableremito_linea) Is Nothing) Then
                Me.tableremito_linea.InitVars
            End If
        End If
        Me.tablerpt_remito_linea = CType(MyBase.Tables("rpt_remito_linea"),rpt_remito_lineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerpt_remito_linea) Is Nothing) Then
                Me.tablerpt_remito_linea.InitVars
            End If
        End If
        Me.tablerpt_remito = CType(MyBase.Tables("rpt_remito"),rpt_remitoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerpt_remito) Is Nothing) Then
                Me.tablerpt_remito.InitVars
            End If
        End If
        Me.tableProdStkxSuc = CType(MyBase.Tables("ProdStkxSuc"),ProdStkxSucDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdStkxSuc) Is Nothing) Then
                Me.tableProdStkxSuc.InitVars
            End If
        End If
        Me.tablevendidos = CType(MyBase.Tables("vendidos"),vendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendidos) Is Nothing) Then
                Me.tablevendidos.InitVars
            End If
        End If
        Me.tableremito = CType(MyBase.Tables("remito"),remitoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableremito) Is Nothing) Then
                Me.tableremito.InitVars
            End If
        End If
        Me.tabledepositos = CType(MyBase.Tables("depositos"),depositosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledepositos) Is Nothing) Then
                Me.tabledepositos.InitVars
            End If
        End If
        Me.relationprovincias_localidades = Me.Relations("provincias_localidades")
        Me.relationfacturas_ln_factura = Me.Relations("facturas_ln_factura")
        Me.relationproductos_stk_movimientos = Me.Relations("productos_stk_movimientos")
        Me.relationsucursales_movimientos = Me.Relations("sucursales_movimientos")
        Me.relationproductos_productos_stk = Me.Relations("productos_productos_stk")
        Me.relationview_prod_stk_movimientos = Me.Relations("view_prod_stk_movimientos")
        Me.relationrpt_remito_rpt_remito_linea = Me.Relations("rpt_remito_rpt_remito_linea")
        Me.relationrubros_productos = Me.Relations("rubros_productos")
        Me.relationremito_remito_linea = Me.Relations("remito_remito_linea")
        Me.relationsucursales_depositos = Me.Relations("sucursales_depositos")
    End Sub
    
End Class
