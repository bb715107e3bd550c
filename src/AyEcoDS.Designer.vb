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
 Global.System.Xml.Serialization.XmlRootAttribute("AyEcoDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    Private tableentidad As entidadDataTable
    
    Private tablesocios As sociosDataTable
    
    Private tableAsociados As AsociadosDataTable
    
    Private tablet_ayu_eco As t_ayu_ecoDataTable
    
    Private tableAyEconAsiento As AyEconAsientoDataTable
    
    Private tableVista_Ayu_econ As Vista_Ayu_econDataTable
    
    Private tableCuotasAyEcon As CuotasAyEconDataTable
    
    Private tableayu_econo As ayu_econoDataTable
    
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
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("socios")) Is Nothing) Then
                MyBase.Tables.Add(New sociosDataTable(ds.Tables("socios")))
            End If
            If (Not (ds.Tables("Asociados")) Is Nothing) Then
                MyBase.Tables.Add(New AsociadosDataTable(ds.Tables("Asociados")))
            End If
            If (Not (ds.Tables("t_ayu_eco")) Is Nothing) Then
                MyBase.Tables.Add(New t_ayu_ecoDataTable(ds.Tables("t_ayu_eco")))
            End If
            If (Not (ds.Tables("AyEconAsiento")) Is Nothing) Then
                MyBase.Tables.Add(New AyEconAsientoDataTable(ds.Tables("AyEconAsiento")))
            End If
            If (Not (ds.Tables("Vista_Ayu_econ")) Is Nothing) Then
                MyBase.Tables.Add(New Vista_Ayu_econDataTable(ds.Tables("Vista_Ayu_econ")))
            End If
            If (Not (ds.Tables("CuotasAyEcon")) Is Nothing) Then
                MyBase.Tables.Add(New CuotasAyEconDataTable(ds.Tables("CuotasAyEcon")))
            End If
            If (Not (ds.Tables("ayu_econo")) Is Nothing) Then
                MyBase.Tables.Add(New ayu_econoDataTable(ds.Tables("ayu_econo")))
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
    Public ReadOnly Property entidad() As entidadDataTable
        Get
            Return Me.tableentidad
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
    Public ReadOnly Property Asociados() As AsociadosDataTable
        Get
            Return Me.tableAsociados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property t_ayu_eco() As t_ayu_ecoDataTable
        Get
            Return Me.tablet_ayu_eco
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AyEconAsiento() As AyEconAsientoDataTable
        Get
            Return Me.tableAyEconAsiento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vista_Ayu_econ() As Vista_Ayu_econDataTable
        Get
            Return Me.tableVista_Ayu_econ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CuotasAyEcon() As CuotasAyEconDataTable
        Get
            Return Me.tableCuotasAyEcon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ayu_econo() As ayu_econoDataTable
        Get
            Return Me.tableayu_econo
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
        Dim cln As AyEcoDS = CType(MyBase.Clone,AyEcoDS)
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
            If (Not (ds.Tables("entidad")) Is Nothing) Then
                MyBase.Tables.Add(New entidadDataTable(ds.Tables("entidad")))
            End If
            If (Not (ds.Tables("socios")) Is Nothing) Then
                MyBase.Tables.Add(New sociosDataTable(ds.Tables("socios")))
            End If
            If (Not (ds.Tables("Asociados")) Is Nothing) Then
                MyBase.Tables.Add(New AsociadosDataTable(ds.Tables("Asociados")))
            End If
            If (Not (ds.Tables("t_ayu_eco")) Is Nothing) Then
                MyBase.Tables.Add(New t_ayu_ecoDataTable(ds.Tables("t_ayu_eco")))
            End If
            If (Not (ds.Tables("AyEconAsiento")) Is Nothing) Then
                MyBase.Tables.Add(New AyEconAsientoDataTable(ds.Tables("AyEconAsiento")))
            End If
            If (Not (ds.Tables("Vista_Ayu_econ")) Is Nothing) Then
                MyBase.Tables.Add(New Vista_Ayu_econDataTable(ds.Tables("Vista_Ayu_econ")))
            End If
            If (Not (ds.Tables("CuotasAyEcon")) Is Nothing) Then
                MyBase.Tables.Add(New CuotasAyEconDataTable(ds.Tables("CuotasAyEcon")))
            End If
            If (Not (ds.Tables("ayu_econo")) Is Nothing) Then
                MyBase.Tables.Add(New ayu_econoDataTable(ds.Tables("ayu_econo")))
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
        Me.tableentidad = CType(MyBase.Tables("entidad"),entidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableentidad) Is Nothing) Then
                Me.tableentidad.InitVars
            End If
        End If
        Me.tablesocios = CType(MyBase.Tables("socios"),sociosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesocios) Is Nothing) Then
                Me.tablesocios.InitVars
            End If
        End If
        Me.tableAsociados = CType(MyBase.Tables("Asociados"),AsociadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsociados) Is Nothing) Then
                Me.tableAsociados.InitVars
            End If
        End If
        Me.tablet_ayu_eco = CType(MyBase.Tables("t_ayu_eco"),t_ayu_ecoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_ayu_eco) Is Nothing) Then
                Me.tablet_ayu_eco.InitVars
            End If
        End If
        Me.tableAyEconAsiento = CType(MyBase.Tables("AyEconAsiento"),AyEconAsientoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyEconAsiento) Is Nothing) Then
                Me.tableAyEconAsiento.InitVars
            End If
        End If
        Me.tableVista_Ayu_econ = CType(MyBase.Tables("Vista_Ayu_econ"),Vista_Ayu_econDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVista_Ayu_econ) Is Nothing) Then
                Me.tableVista_Ayu_econ.InitVars
            End If
        End If
        Me.tableCuotasAyEcon = CType(MyBase.Tables("CuotasAyEcon"),CuotasAyEconDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCuotasAyEcon) Is Nothing) Then
                Me.tableCuotasAyEcon.InitVars
            End If
        End If
        Me.tableayu_econo = CType(MyBase.Tables("ayu_econo"),ayu_econoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableayu_econo) Is Nothing) Then
                Me.tableayu_econo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AyEcoDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AyEcoDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableentidad = New entidadDataTable()
        MyBase.Tables.Add(Me.tableentidad)
        Me.tablesocios = New sociosDataTable()
        MyBase.Tables.Add(Me.tablesocios)
        Me.tableAsociados = New AsociadosDataTable()
        MyBase.Tables.Add(Me.tableAsociados)
        Me.tablet_ayu_eco = New t_ayu_ecoDataTable()
        MyBase.Tables.Add(Me.tablet_ayu_eco)
        Me.tableAyEconAsiento = New AyEconAsientoDataTable()
        MyBase.Tables.Add(Me.tableAyEconAsiento)
        Me.tableVista_Ayu_econ = New Vista_Ayu_econDataTable()
        MyBase.Tables.Add(Me.tableVista_Ayu_econ)
        Me.tableCuotasAyEcon = New CuotasAyEconDataTable()
        MyBase.Tables.Add(Me.tableCuotasAyEcon)
        Me.tableayu_econo = New ayu_econoDataTable()
        MyBase.Tables.Add(Me.tableayu_econo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeentidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesocios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAsociados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializet_ayu_eco() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAyEconAsiento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVista_Ayu_econ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCuotasAyEcon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeayu_econo() As Boolean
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
        Dim ds As AyEcoDS = New AyEcoDS()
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
    Partial Public Class entidadDataTable
        Inherits Global.System.Data.TypedTableBase(Of entidadRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "entidad"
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
        Public ReadOnly Property id_entidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_entidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cuilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estcivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestcivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property domColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechnacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechnac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipo_docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grupsangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupsang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobserv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_localidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_localidad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As entidadRow
            Get
                Return CType(Me.Rows(index),entidadRow)
            End Get
        End Property
        
        Public Event entidadRowChanging As entidadRowChangeEventHandler
        
        Public Event entidadRowChanged As entidadRowChangeEventHandler
        
        Public Event entidadRowDeleting As entidadRowChangeEventHandler
        
        Public Event entidadRowDeleted As entidadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddentidadRow(ByVal row As entidadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddentidadRow( _
                    ByVal id_entidad As UInteger,  _
                    ByVal cuil As String,  _
                    ByVal nya As String,  _
                    ByVal estcivil As String,  _
                    ByVal sexo As String,  _
                    ByVal dom As String,  _
                    ByVal telefono As String,  _
                    ByVal fechnac As Date,  _
                    ByVal dni As UInteger,  _
                    ByVal tipo_doc As String,  _
                    ByVal mail As String,  _
                    ByVal grupsang As String,  _
                    ByVal observ As String,  _
                    ByVal iva As String,  _
                    ByVal foto() As Byte,  _
                    ByVal id_localidad As Short) As entidadRow
            Dim rowentidadRow As entidadRow = CType(Me.NewRow,entidadRow)
            Dim columnValuesArray() As Object = New Object() {id_entidad, cuil, nya, estcivil, sexo, dom, telefono, fechnac, dni, tipo_doc, mail, grupsang, observ, iva, foto, id_localidad}
            rowentidadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowentidadRow)
            Return rowentidadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_entidad(ByVal id_entidad As UInteger) As entidadRow
            Return CType(Me.Rows.Find(New Object() {id_entidad}),entidadRow)
        End Function
        
    End Class
    
End Class
