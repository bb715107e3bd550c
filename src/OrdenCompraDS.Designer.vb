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
 Global.System.Xml.Serialization.XmlRootAttribute("OrdenCompraDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OrdenCompraDS
    Inherits Global.System.Data.DataSet
    
    Private tableentidad As entidadDataTable
    
    Private tableproveedores As proveedoresDataTable
    
    Private tableopciones As opcionesDataTable
    
    Private tableVista_ordencompra As Vista_ordencompraDataTable
    
    Private tableordenpago_ordencompra As ordenpago_ordencompraDataTable
    
    Private tableordenpago As ordenpagoDataTable
    
    Private tableordencompra As ordencompraDataTable
    
    Private tablecheque As chequeDataTable
    
    Private tablecheque_tipo As cheque_tipoDataTable
    
    Private tableiva As ivaDataTable
    
    Private tableordencompra1 As ordencompra1DataTable
    
    Private tableordenpagolinea As ordenpagolineaDataTable
    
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
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("opciones")) Is Nothing) Then
                MyBase.Tables.Add(New opcionesDataTable(ds.Tables("opciones")))
            End If
            If (Not (ds.Tables("Vista_ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New Vista_ordencompraDataTable(ds.Tables("Vista_ordencompra")))
            End If
            If (Not (ds.Tables("ordenpago_ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpago_ordencompraDataTable(ds.Tables("ordenpago_ordencompra")))
            End If
            If (Not (ds.Tables("ordenpago")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpagoDataTable(ds.Tables("ordenpago")))
            End If
            If (Not (ds.Tables("ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New ordencompraDataTable(ds.Tables("ordencompra")))
            End If
            If (Not (ds.Tables("cheque")) Is Nothing) Then
                MyBase.Tables.Add(New chequeDataTable(ds.Tables("cheque")))
            End If
            If (Not (ds.Tables("cheque_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_tipoDataTable(ds.Tables("cheque_tipo")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("ordencompra1")) Is Nothing) Then
                MyBase.Tables.Add(New ordencompra1DataTable(ds.Tables("ordencompra1")))
            End If
            If (Not (ds.Tables("ordenpagolinea")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpagolineaDataTable(ds.Tables("ordenpagolinea")))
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
    Public ReadOnly Property proveedores() As proveedoresDataTable
        Get
            Return Me.tableproveedores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opciones() As opcionesDataTable
        Get
            Return Me.tableopciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vista_ordencompra() As Vista_ordencompraDataTable
        Get
            Return Me.tableVista_ordencompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordenpago_ordencompra() As ordenpago_ordencompraDataTable
        Get
            Return Me.tableordenpago_ordencompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordenpago() As ordenpagoDataTable
        Get
            Return Me.tableordenpago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordencompra() As ordencompraDataTable
        Get
            Return Me.tableordencompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheque() As chequeDataTable
        Get
            Return Me.tablecheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cheque_tipo() As cheque_tipoDataTable
        Get
            Return Me.tablecheque_tipo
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
    Public ReadOnly Property ordencompra1() As ordencompra1DataTable
        Get
            Return Me.tableordencompra1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordenpagolinea() As ordenpagolineaDataTable
        Get
            Return Me.tableordenpagolinea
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
        Dim cln As OrdenCompraDS = CType(MyBase.Clone,OrdenCompraDS)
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
            If (Not (ds.Tables("proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New proveedoresDataTable(ds.Tables("proveedores")))
            End If
            If (Not (ds.Tables("opciones")) Is Nothing) Then
                MyBase.Tables.Add(New opcionesDataTable(ds.Tables("opciones")))
            End If
            If (Not (ds.Tables("Vista_ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New Vista_ordencompraDataTable(ds.Tables("Vista_ordencompra")))
            End If
            If (Not (ds.Tables("ordenpago_ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpago_ordencompraDataTable(ds.Tables("ordenpago_ordencompra")))
            End If
            If (Not (ds.Tables("ordenpago")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpagoDataTable(ds.Tables("ordenpago")))
            End If
            If (Not (ds.Tables("ordencompra")) Is Nothing) Then
                MyBase.Tables.Add(New ordencompraDataTable(ds.Tables("ordencompra")))
            End If
            If (Not (ds.Tables("cheque")) Is Nothing) Then
                MyBase.Tables.Add(New chequeDataTable(ds.Tables("cheque")))
            End If
            If (Not (ds.Tables("cheque_tipo")) Is Nothing) Then
                MyBase.Tables.Add(New cheque_tipoDataTable(ds.Tables("cheque_tipo")))
            End If
            If (Not (ds.Tables("iva")) Is Nothing) Then
                MyBase.Tables.Add(New ivaDataTable(ds.Tables("iva")))
            End If
            If (Not (ds.Tables("ordencompra1")) Is Nothing) Then
                MyBase.Tables.Add(New ordencompra1DataTable(ds.Tables("ordencompra1")))
            End If
            If (Not (ds.Tables("ordenpagolinea")) Is Nothing) Then
                MyBase.Tables.Add(New ordenpagolineaDataTable(ds.Tables("ordenpagolinea")))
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
        Me.tableproveedores = CType(MyBase.Tables("proveedores"),proveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproveedores) Is Nothing) Then
                Me.tableproveedores.InitVars
            End If
        End If
        Me.tableopciones = CType(MyBase.Tables("opciones"),opcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopciones) Is Nothing) Then
                Me.tableopciones.InitVars
            End If
        End If
        Me.tableVista_ordencompra = CType(MyBase.Tables("Vista_ordencompra"),Vista_ordencompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVista_ordencompra) Is Nothing) Then
                Me.tableVista_ordencompra.InitVars
            End If
        End If
        Me.tableordenpago_ordencompra = CType(MyBase.Tables("ordenpago_ordencompra"),ordenpago_ordencompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordenpago_ordencompra) Is Nothing) Then
                Me.tableordenpago_ordencompra.InitVars
            End If
        End If
        Me.tableordenpago = CType(MyBase.Tables("ordenpago"),ordenpagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordenpago) Is Nothing) Then
                Me.tableordenpago.InitVars
            End If
        End If
        Me.tableordencompra = CType(MyBase.Tables("ordencompra"),ordencompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordencompra) Is Nothing) Then
                Me.tableordencompra.InitVars
            End If
        End If
        Me.tablecheque = CType(MyBase.Tables("cheque"),chequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheque) Is Nothing) Then
                Me.tablecheque.InitVars
            End If
        End If
        Me.tablecheque_tipo = CType(MyBase.Tables("cheque_tipo"),cheque_tipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecheque_tipo) Is Nothing) Then
                Me.tablecheque_tipo.InitVars
            End If
        End If
        Me.tableiva = CType(MyBase.Tables("iva"),ivaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableiva) Is Nothing) Then
                Me.tableiva.InitVars
            End If
        End If
        Me.tableordencompra1 = CType(MyBase.Tables("ordencompra1"),ordencompra1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableordencompra1) Is Nothing) Then
                Me.tableordencompra1.InitVars
            End If
        End If
        Me.tableordenpagolinea = CType(MyBase.Tables("ordenpagolinea"),ordenpagolineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordenpagolinea) Is Nothing) Then
                Me.tableordenpagolinea.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OrdenCompraDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OrdenCompraDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableentidad = New entidadDataTable()
        MyBase.Tables.Add(Me.tableentidad)
        Me.tableproveedores = New proveedoresDataTable()
        MyBase.Tables.Add(Me.tableproveedores)
        Me.tableopciones = New opcionesDataTable()
        MyBase.Tables.Add(Me.tableopciones)
        Me.tableVista_ordencompra = New Vista_ordencompraDataTable()
        MyBase.Tables.Add(Me.tableVista_ordencompra)
        Me.tableordenpago_ordencompra = New ordenpago_ordencompraDataTable()
        MyBase.Tables.Add(Me.tableordenpago_ordencompra)
        Me.tableordenpago = New ordenpagoDataTable()
        MyBase.Tables.Add(Me.tableordenpago)
        Me.tableordencompra = New ordencompraDataTable()
        MyBase.Tables.Add(Me.tableordencompra)
        Me.tablecheque = New chequeDataTable()
        MyBase.Tables.Add(Me.tablecheque)
        Me.tablecheque_tipo = New cheque_tipoDataTable()
        MyBase.Tables.Add(Me.tablecheque_tipo)
        Me.tableiva = New ivaDataTable()
        MyBase.Tables.Add(Me.tableiva)
        Me.tableordencompra1 = New ordencompra1DataTable()
        MyBase.Tables.Add(Me.tableordencompra1)
        Me.tableordenpagolinea = New ordenpagolineaDataTable()
        MyBase.Tables.Add(Me.tableordenpagolinea)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeentidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeopciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVista_ordencompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordenpago_ordencompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordenpago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordencompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecheque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecheque_tipo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeiva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordencompra1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordenpagolinea() As Boolean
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
        Dim ds As OrdenCompraDS = New OrdenCompraDS()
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
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columncuil As Global.System.Data.DataColumn
        
        Private columnnya As Global.System.Data.DataColumn
        
        Private columnestcivil As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columndom As Global.System.Data.DataColumn
        
        Private columntelefono As Global.System.Data.DataColumn
        
        Private columnfechnac As Global.System.Data.DataColumn
        
        Private columndni As Global.System.Data.DataColumn
        
        Private columntipo_doc As Global.System.Data.DataColumn
        
        Private columnmail As Global.System.Data.DataColumn
        
        Private columngrupsang As Global.System.Data.DataColumn
        
        Private columnobserv As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columnfoto As Global.System.Data.DataColumn
        
        Private columnid_localidad As Global.System.Data.DataColumn
        
        Private columnlegajo As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property legajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlegajo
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
        
    End Class
    
End Class
