'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PersonasDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PersonasDS
    Inherits Global.System.Data.DataSet
    
    Private tableAsociados As AsociadosDataTable
    
    Private tablelocalidades As localidadesDataTable
    
    Private tableprovincias As provinciasDataTable
    
    Private tablecat_socio As cat_socioDataTable
    
    Private tableentidad As entidadDataTable
    
    Private tableiva As ivaDataTable
    
    Private tablePersonas As PersonasDataTable
    
    Private tablefamiliar As familiarDataTable
    
    Private tableusuario As usuarioDataTable
    
    Private tableFamiliarMasTitular As FamiliarMasTitularDataTable
    
    Private tableconveniados As conveniadosDataTable
    
    Private tableVistaConveniados As VistaConveniadosDataTable
    
    Private tableProveedoresC As ProveedoresCDataTable
    
    Private tablepersonal As personalDataTable
    
    Private tablePersonalCompleto As PersonalCompletoDataTable
    
    Private tableobrasocial As obrasocialDataTable
    
    Private tablesocios As sociosDataTable
    
    Private tableparticulares As particularesDataTable
    
    Private tableprovee_categorias As provee_categoriasDataTable
    
    Private tableprovee_categorias_provee As provee_categorias_proveeDataTable
    
    Private tableproveedores As proveedoresDataTable
    
    Private tableCatXProvee As CatXProveeDataTable
    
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
            If (Not (ds.Tables("Asociados")) Is Nothing) Then
                MyBase.Tables.Add(New AsociadosDataTable(ds.Tables("Asociados")))
            End If
            If (Not (ds.Tables("localidades")) Is Nothing) Then
                MyBase.Tables.Add(New localidadesDataTable(ds.Tables("localidades")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("cat_socio")) Is Nothing) Then
                MyBase.Tables.Add(New cat_socioDataTable(ds.Tables("cat_socio")))
            End If
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("Personas")) Is Nothing) Then
                MyBase.Tables.Add(New PersonasDataTable(ds.Tables("Personas")))
            End If
            If (Not (ds.Tables("familiar")) Is Nothing) Then
                MyBase.Tables.Add(New familiarDataTable(ds.Tables("familiar")))
            End If
            If (Not (ds.Tables("usuario")) Is Nothing) Then
                MyBase.Tables.Add(New usuarioDataTable(ds.Tables("usuario")))
            End If
            If (Not (ds.Tables("FamiliarMasTitular")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliarMasTitularDataTable(ds.Tables("FamiliarMasTitular")))
            End If
            If (Not (ds.Tables("conveniados")) Is Nothing) Then
                MyBase.Tables.Add(New conveniadosDataTable(ds.Tables("conveniados")))
            End If
            If (Not (ds.Tables("VistaConveniados")) Is Nothing) Then
                MyBase.Tables.Add(New VistaConveniadosDataTable(ds.Tables("VistaConveniados")))
            End If
            If (Not (ds.Tables("ProveedoresC")) Is Nothing) Then
                MyBase.Tables.Add(New ProveedoresCDataTable(ds.Tables("ProveedoresC")))
            End If
            If (Not (ds.Tables("personal")) Is Nothing) Then
                MyBase.Tables.Add(New personalDataTable(ds.Tables("personal")))
            End If
            If (Not (ds.Tables("PersonalCompleto")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalCompletoDataTable(ds.Tables("PersonalCompleto")))
            End If
            If (Not (ds.Tables("obrasocial")) Is Nothing) Then
                MyBase.Tables.Add(New obrasocialDataTable(ds.Tables("obrasocial")))
            End If
            If (Not (ds.Tables("socios")) Is Nothing) Then
                MyBase.Tables.Add(New sociosDataTable(ds.Tables("socios")))
            End If
            If (Not (ds.Tables("particulares")) Is Nothing) Then
                MyBase.Tables.Add(New particularesDataTable(ds.Tables("particulares")))
            End If
            If (Not (ds.Tables("provee_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New provee_categoriasDataTable(ds.Tables("provee_categorias")))
            End If
            If (Not (ds.Tables("provee_categorias_provee")) Is Nothing) Then
                MyBase.Tables.Add(New provee_categorias_proveeDataTable(ds.Tables("provee_categorias_provee")))
            End If
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("CatXProvee")) Is Nothing) Then
                MyBase.Tables.Add(New CatXProveeDataTable(ds.Tables("CatXProvee")))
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
    Public ReadOnly Property Asociados() As AsociadosDataTable
        Get
            Return Me.tableAsociados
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
    Public ReadOnly Property provincias() As provinciasDataTable
        Get
            Return Me.tableprovincias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cat_socio() As cat_socioDataTable
        Get
            Return Me.tablecat_socio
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
    Public ReadOnly Property iva() As ivaDataTable
        Get
            Return Me.tableiva
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personas() As PersonasDataTable
        Get
            Return Me.tablePersonas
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
    Public ReadOnly Property usuario() As usuarioDataTable
        Get
            Return Me.tableusuario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FamiliarMasTitular() As FamiliarMasTitularDataTable
        Get
            Return Me.tableFamiliarMasTitular
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property conveniados() As conveniadosDataTable
        Get
            Return Me.tableconveniados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaConveniados() As VistaConveniadosDataTable
        Get
            Return Me.tableVistaConveniados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProveedoresC() As ProveedoresCDataTable
        Get
            Return Me.tableProveedoresC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property personal() As personalDataTable
        Get
            Return Me.tablepersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PersonalCompleto() As PersonalCompletoDataTable
        Get
            Return Me.tablePersonalCompleto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obrasocial() As obrasocialDataTable
        Get
            Return Me.tableobrasocial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property socios() As sociosDataTable
        Get
            Return Me.tablesocios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property particulares() As particularesDataTable
        Get
            Return Me.tableparticulares
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property provee_categorias() As provee_categoriasDataTable
        Get
            Return Me.tableprovee_categorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property provee_categorias_provee() As provee_categorias_proveeDataTable
        Get
            Return Me.tableprovee_categorias_provee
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
    Public ReadOnly Property CatXProvee() As CatXProveeDataTable
        Get
            Return Me.tableCatXProvee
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
        Dim cln As PersonasDS = CType(MyBase.Clone,PersonasDS)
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
            If (Not (ds.Tables("Asociados")) Is Nothing) Then
                MyBase.Tables.Add(New AsociadosDataTable(ds.Tables("Asociados")))
            End If
            If (Not (ds.Tables("localidades")) Is Nothing) Then
                MyBase.Tables.Add(New localidadesDataTable(ds.Tables("localidades")))
            End If
            If (Not (ds.Tables("provincias")) Is Nothing) Then
                MyBase.Tables.Add(New provinciasDataTable(ds.Tables("provincias")))
            End If
            If (Not (ds.Tables("cat_socio")) Is Nothing) Then
                MyBase.Tables.Add(New cat_socioDataTable(ds.Tables("cat_socio")))
            End If
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("Personas")) Is Nothing) Then
                MyBase.Tables.Add(New PersonasDataTable(ds.Tables("Personas")))
            End If
            If (Not (ds.Tables("familiar")) Is Nothing) Then
                MyBase.Tables.Add(New familiarDataTable(ds.Tables("familiar")))
            End If
            If (Not (ds.Tables("usuario")) Is Nothing) Then
                MyBase.Tables.Add(New usuarioDataTable(ds.Tables("usuario")))
            End If
            If (Not (ds.Tables("FamiliarMasTitular")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliarMasTitularDataTable(ds.Tables("FamiliarMasTitular")))
            End If
            If (Not (ds.Tables("conveniados")) Is Nothing) Then
                MyBase.Tables.Add(New conveniadosDataTable(ds.Tables("conveniados")))
            End If
            If (Not (ds.Tables("VistaConveniados")) Is Nothing) Then
                MyBase.Tables.Add(New VistaConveniadosDataTable(ds.Tables("VistaConveniados")))
            End If
            If (Not (ds.Tables("ProveedoresC")) Is Nothing) Then
                MyBase.Tables.Add(New ProveedoresCDataTable(ds.Tables("ProveedoresC")))
            End If
            If (Not (ds.Tables("personal")) Is Nothing) Then
                MyBase.Tables.Add(New personalDataTable(ds.Tables("personal")))
            End If
            If (Not (ds.Tables("PersonalCompleto")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalCompletoDataTable(ds.Tables("PersonalCompleto")))
            End If
            If (Not (ds.Tables("obrasocial")) Is Nothing) Then
                MyBase.Tables.Add(New obrasocialDataTable(ds.Tables("obrasocial")))
            End If
            If (Not (ds.Tables("socios")) Is Nothing) Then
                MyBase.Tables.Add(New sociosDataTable(ds.Tables("socios")))
            End If
            If (Not (ds.Tables("particulares")) Is Nothing) Then
                MyBase.Tables.Add(New particularesDataTable(ds.Tables("particulares")))
            End If
            If (Not (ds.Tables("provee_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New provee_categoriasDataTable(ds.Tables("provee_categorias")))
            End If
            If (Not (ds.Tables("provee_categorias_provee")) Is Nothing) Then
                MyBase.Tables.Add(New provee_categorias_proveeDataTable(ds.Tables("provee_categorias_provee")))
            End If
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("CatXProvee")) Is Nothing) Then
                MyBase.Tables.Add(New CatXProveeDataTable(ds.Tables("CatXProvee")))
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
        Me.tableAsociados = CType(MyBase.Tables("Asociados"),AsociadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsociados) Is Nothing) Then
                Me.tableAsociados.InitVars
            End If
        End If
        Me.tablelocalidades = CType(MyBase.Tables("localidades"),localidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelocalidades) Is Nothing) Then
                Me.tablelocalidades.InitVars
            End If
        End If
        Me.tableprovincias = CType(MyBase.Tables("provincias"),provinciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprovincias) Is Nothing) Then
                Me.tableprovincias.InitVars
            End If
        End If
        Me.tablecat_socio = CType(MyBase.Tables("cat_socio"),cat_socioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecat_socio) Is Nothing) Then
                Me.tablecat_socio.InitVars
            End If
        End If
        Me.tableentidad = CType(MyBase.Tables("entidad"),entidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableentidad) Is Nothing) Then
                Me.tableentidad.InitVars
            End If
        End If
        Me.tableiva = CType(MyBase.Tables("iva"),ivaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableiva) Is Nothing) Then
                Me.tableiva.InitVars
            End If
        End If
        Me.tablePersonas = CType(MyBase.Tables("Personas"),PersonasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonas) Is Nothing) Then
                Me.tablePersonas.InitVars
            End If
        End If
        Me.tablefamiliar = CType(MyBase.Tables("familiar"),familiarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamiliar) Is Nothing) Then
                Me.tablefamiliar.InitVars
            End If
        End If
        Me.tableusuario = CType(MyBase.Tables("usuario"),usuarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuario) Is Nothing) Then
                Me.tableusuario.InitVars
            End If
        End If
        Me.tableFamiliarMasTitular = CType(MyBase.Tables("FamiliarMasTitular"),FamiliarMasTitularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamiliarMasTitular) Is Nothing) Then
                Me.tableFamiliarMasTitular.InitVars
            End If
        End If
        Me.tableconveniados = CType(MyBase.Tables("conveniados"),conveniadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconveniados) Is Nothing) Then
                Me.tableconveniados.InitVars
            End If
        End If
        Me.tableVistaConveniados = CType(MyBase.Tables("VistaConveniados"),VistaConveniadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaConveniados) Is Nothing) Then
                Me.tableVistaConveniados.InitVars
            End If
        End If
        Me.tableProveedoresC = CType(MyBase.Tables("ProveedoresC"),ProveedoresCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProveedoresC) Is Nothing) Then
                Me.tableProveedoresC.InitVars
            End If
        End If
        Me.tablepersonal = CType(MyBase.Tables("personal"),personalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepersonal) Is Nothing) Then
                Me.tablepersonal.InitVars
            End If
        End If
        Me.tablePersonalCompleto = CType(MyBase.Tables("PersonalCompleto"),PersonalCompletoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalCompleto) Is Nothing) Then
                Me.tablePersonalCompleto.InitVars
            End If
        End If
        Me.tableobrasocial = CType(MyBase.Tables("obrasocial"),obrasocialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobrasocial) Is Nothing) Then
                Me.tableobrasocial.InitVars
            End If
        End If
        Me.tablesocios = CType(MyBase.Tables("socios"),sociosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesocios) Is Nothing) Then
                Me.tablesocios.InitVars
            End If
        End If
        Me.tableparticulares = CType(MyBase.Tables("particulares"),particularesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparticulares) Is Nothing) Then
                Me.tableparticulares.InitVars
            End If
        End If
        Me.tableprovee_categorias = CType(MyBase.Tables("provee_categorias"),provee_categoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprovee_categorias) Is Nothing) Then
                Me.tableprovee_categorias.InitVars
            End If
        End If
        Me.tableprovee_categorias_provee = CType(MyBase.Tables("provee_categorias_provee"),provee_categorias_proveeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprovee_categorias_provee) Is Nothing) Then
                Me.tableprovee_categorias_provee.InitVars
            End If
        End If
        Me.tableproveedores = CType(MyBase.Tables("proveedores"),proveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproveedores) Is Nothing) Then
                Me.tableproveedores.InitVars
            End If
        End If
        Me.tableCatXProvee = CType(MyBase.Tables("CatXProvee"),CatXProveeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatXProvee) Is Nothing) Then
                Me.tableCatXProvee.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PersonasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PersonasDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAsociados = New AsociadosDataTable()
        MyBase.Tables.Add(Me.tableAsociados)
        Me.tablelocalidades = New localidadesDataTable()
        MyBase.Tables.Add(Me.tablelocalidades)
        Me.tableprovincias = New provinciasDataTable()
        MyBase.Tables.Add(Me.tableprovincias)
        Me.tablecat_socio = New cat_socioDataTable()
        MyBase.Tables.Add(Me.tablecat_socio)
        Me.tableentidad = New entidadDataTable()
        MyBase.Tables.Add(Me.tableentidad)
        Me.tableiva = New ivaDataTable()
        MyBase.Tables.Add(Me.tableiva)
        Me.tablePersonas = New PersonasDataTable()
        MyBase.Tables.Add(Me.tablePersonas)
        Me.tablefamiliar = New familiarDataTable()
        MyBase.Tables.Add(Me.tablefamiliar)
        Me.tableusuario = New usuarioDataTable()
        MyBase.Tables.Add(Me.tableusuario)
        Me.tableFamiliarMasTitular = New FamiliarMasTitularDataTable()
        MyBase.Tables.Add(Me.tableFamiliarMasTitular)
        Me.tableconveniados = New conveniadosDataTable()
        MyBase.Tables.Add(Me.tableconveniados)
        Me.tableVistaConveniados = New VistaConveniadosDataTable()
        MyBase.Tables.Add(Me.tableVistaConveniados)
        Me.tableProveedoresC = New ProveedoresCDataTable()
        MyBase.Tables.Add(Me.tableProveedoresC)
        Me.tablepersonal = New personalDataTable()
        MyBase.Tables.Add(Me.tablepersonal)
        Me.tablePersonalCompleto = New PersonalCompletoDataTable()
        MyBase.Tables.Add(Me.tablePersonalCompleto)
        Me.tableobrasocial = New obrasocialDataTable()
        MyBase.Tables.Add(Me.tableobrasocial)
        Me.tablesocios = New sociosDataTable()
        MyBase.Tables.Add(Me.tablesocios)
        Me.tableparticulares = New particularesDataTable()
        MyBase.Tables.Add(Me.tableparticulares)
        Me.tableprovee_categorias = New provee_categoriasDataTable()
        MyBase.Tables.Add(Me.tableprovee_categorias)
        Me.tableprovee_categorias_provee = New provee_categorias_proveeDataTable()
        MyBase.Tables.Add(Me.tableprovee_categorias_provee)
        Me.tableproveedores = New proveedoresDataTable()
        MyBase.Tables.Add(Me.tableproveedores)
        Me.tableCatXProvee = New CatXProveeDataTable()
        MyBase.Tables.Add(Me.tableCatXProvee)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAsociados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelocalidades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprovincias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecat_socio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeentidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeiva() As Boolean
        Return false
    End Function
    
End Class
