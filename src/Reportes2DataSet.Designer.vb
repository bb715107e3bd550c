'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Reportes2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Reportes2DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableReciboDeTranferencia As ReciboDeTranferenciaDataTable
    
    Private tableecomalta As ecomaltaDataTable
    
    Private tableOrdenesPago As OrdenesPagoDataTable
    
    Private tableMovimientoPersonasHoteleria As MovimientoPersonasHoteleriaDataTable
    
    Private tableRecibos As RecibosDataTable
    
    Private tableComprobResSinHabit As ComprobResSinHabitDataTable
    
    Private tableGestion As GestionDataTable
    
    Private tableDelegaciones As DelegacionesDataTable
    
    Private tablegastos As gastosDataTable
    
    Private tablegastosbi As gastosbiDataTable
    
    Private tableDesc_x_CAhorro As Desc_x_CAhorroDataTable
    
    Private tableOpRefinanciadas As OpRefinanciadasDataTable
    
    Private tableAyudaRefinanciacion As AyudaRefinanciacionDataTable
    
    Private tableReservas As ReservasDataTable
    
    Private tableComprobServis As ComprobServisDataTable
    
    Private tableNewEstadoCuenta As NewEstadoCuentaDataTable
    
    Private tableAyudasEconomicas As AyudasEconomicasDataTable
    
    Private tableReintegros As ReintegrosDataTable
    
    Private tabletasaOcupacion As tasaOcupacionDataTable
    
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
            If (Not (ds.Tables("ReciboDeTranferencia")) Is Nothing) Then
                MyBase.Tables.Add(New ReciboDeTranferenciaDataTable(ds.Tables("ReciboDeTranferencia")))
            End If
            If (Not (ds.Tables("ecomalta")) Is Nothing) Then
                MyBase.Tables.Add(New ecomaltaDataTable(ds.Tables("ecomalta")))
            End If
            If (Not (ds.Tables("OrdenesPago")) Is Nothing) Then
                MyBase.Tables.Add(New OrdenesPagoDataTable(ds.Tables("OrdenesPago")))
            End If
            If (Not (ds.Tables("MovimientoPersonasHoteleria")) Is Nothing) Then
                MyBase.Tables.Add(New MovimientoPersonasHoteleriaDataTable(ds.Tables("MovimientoPersonasHoteleria")))
            End If
            If (Not (ds.Tables("Recibos")) Is Nothing) Then
                MyBase.Tables.Add(New RecibosDataTable(ds.Tables("Recibos")))
            End If
            If (Not (ds.Tables("ComprobResSinHabit")) Is Nothing) Then
                MyBase.Tables.Add(New ComprobResSinHabitDataTable(ds.Tables("ComprobResSinHabit")))
            End If
            If (Not (ds.Tables("Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New GestionDataTable(ds.Tables("Gestion")))
            End If
            If (Not (ds.Tables("Delegaciones")) Is Nothing) Then
                MyBase.Tables.Add(New DelegacionesDataTable(ds.Tables("Delegaciones")))
            End If
            If (Not (ds.Tables("gastos")) Is Nothing) Then
                MyBase.Tables.Add(New gastosDataTable(ds.Tables("gastos")))
            End If
            If (Not (ds.Tables("gastosbi")) Is Nothing) Then
                MyBase.Tables.Add(New gastosbiDataTable(ds.Tables("gastosbi")))
            End If
            If (Not (ds.Tables("Desc x CAhorro")) Is Nothing) Then
                MyBase.Tables.Add(New Desc_x_CAhorroDataTable(ds.Tables("Desc x CAhorro")))
            End If
            If (Not (ds.Tables("OpRefinanciadas")) Is Nothing) Then
                MyBase.Tables.Add(New OpRefinanciadasDataTable(ds.Tables("OpRefinanciadas")))
            End If
            If (Not (ds.Tables("AyudaRefinanciacion")) Is Nothing) Then
                MyBase.Tables.Add(New AyudaRefinanciacionDataTable(ds.Tables("AyudaRefinanciacion")))
            End If
            If (Not (ds.Tables("Reservas")) Is Nothing) Then
                MyBase.Tables.Add(New ReservasDataTable(ds.Tables("Reservas")))
            End If
            If (Not (ds.Tables("ComprobServis")) Is Nothing) Then
                MyBase.Tables.Add(New ComprobServisDataTable(ds.Tables("ComprobServis")))
            End If
            If (Not (ds.Tables("NewEstadoCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New NewEstadoCuentaDataTable(ds.Tables("NewEstadoCuenta")))
            End If
            If (Not (ds.Tables("AyudasEconomicas")) Is Nothing) Then
                MyBase.Tables.Add(New AyudasEconomicasDataTable(ds.Tables("AyudasEconomicas")))
            End If
            If (Not (ds.Tables("Reintegros")) Is Nothing) Then
                MyBase.Tables.Add(New ReintegrosDataTable(ds.Tables("Reintegros")))
            End If
            If (Not (ds.Tables("tasaOcupacion")) Is Nothing) Then
                MyBase.Tables.Add(New tasaOcupacionDataTable(ds.Tables("tasaOcupacion")))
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
    Public ReadOnly Property ReciboDeTranferencia() As ReciboDeTranferenciaDataTable
        Get
            Return Me.tableReciboDeTranferencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ecomalta() As ecomaltaDataTable
        Get
            Return Me.tableecomalta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdenesPago() As OrdenesPagoDataTable
        Get
            Return Me.tableOrdenesPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MovimientoPersonasHoteleria() As MovimientoPersonasHoteleriaDataTable
        Get
            Return Me.tableMovimientoPersonasHoteleria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recibos() As RecibosDataTable
        Get
            Return Me.tableRecibos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprobResSinHabit() As ComprobResSinHabitDataTable
        Get
            Return Me.tableComprobResSinHabit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gestion() As GestionDataTable
        Get
            Return Me.tableGestion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Delegaciones() As DelegacionesDataTable
        Get
            Return Me.tableDelegaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gastos() As gastosDataTable
        Get
            Return Me.tablegastos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gastosbi() As gastosbiDataTable
        Get
            Return Me.tablegastosbi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Desc_x_CAhorro() As Desc_x_CAhorroDataTable
        Get
            Return Me.tableDesc_x_CAhorro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OpRefinanciadas() As OpRefinanciadasDataTable
        Get
            Return Me.tableOpRefinanciadas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AyudaRefinanciacion() As AyudaRefinanciacionDataTable
        Get
            Return Me.tableAyudaRefinanciacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reservas() As ReservasDataTable
        Get
            Return Me.tableReservas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprobServis() As ComprobServisDataTable
        Get
            Return Me.tableComprobServis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewEstadoCuenta() As NewEstadoCuentaDataTable
        Get
            Return Me.tableNewEstadoCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AyudasEconomicas() As AyudasEconomicasDataTable
        Get
            Return Me.tableAyudasEconomicas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reintegros() As ReintegrosDataTable
        Get
            Return Me.tableReintegros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tasaOcupacion() As tasaOcupacionDataTable
        Get
            Return Me.tabletasaOcupacion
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
        Dim cln As Reportes2DataSet = CType(MyBase.Clone,Reportes2DataSet)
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
            If (Not (ds.Tables("ReciboDeTranferencia")) Is Nothing) Then
                MyBase.Tables.Add(New ReciboDeTranferenciaDataTable(ds.Tables("ReciboDeTranferencia")))
            End If
            If (Not (ds.Tables("ecomalta")) Is Nothing) Then
                MyBase.Tables.Add(New ecomaltaDataTable(ds.Tables("ecomalta")))
            End If
            If (Not (ds.Tables("OrdenesPago")) Is Nothing) Then
                MyBase.Tables.Add(New OrdenesPagoDataTable(ds.Tables("OrdenesPago")))
            End If
            If (Not (ds.Tables("MovimientoPersonasHoteleria")) Is Nothing) Then
                MyBase.Tables.Add(New MovimientoPersonasHoteleriaDataTable(ds.Tables("MovimientoPersonasHoteleria")))
            End If
            If (Not (ds.Tables("Recibos")) Is Nothing) Then
                MyBase.Tables.Add(New RecibosDataTable(ds.Tables("Recibos")))
            End If
            If (Not (ds.Tables("ComprobResSinHabit")) Is Nothing) Then
                MyBase.Tables.Add(New ComprobResSinHabitDataTable(ds.Tables("ComprobResSinHabit")))
            End If
            If (Not (ds.Tables("Gestion")) Is Nothing) Then
                MyBase.Tables.Add(New GestionDataTable(ds.Tables("Gestion")))
            End If
            If (Not (ds.Tables("Delegaciones")) Is Nothing) Then
                MyBase.Tables.Add(New DelegacionesDataTable(ds.Tables("Delegaciones")))
            End If
            If (Not (ds.Tables("gastos")) Is Nothing) Then
                MyBase.Tables.Add(New gastosDataTable(ds.Tables("gastos")))
            End If
            If (Not (ds.Tables("gastosbi")) Is Nothing) Then
                MyBase.Tables.Add(New gastosbiDataTable(ds.Tables("gastosbi")))
            End If
            If (Not (ds.Tables("Desc x CAhorro")) Is Nothing) Then
                MyBase.Tables.Add(New Desc_x_CAhorroDataTable(ds.Tables("Desc x CAhorro")))
            End If
            If (Not (ds.Tables("OpRefinanciadas")) Is Nothing) Then
                MyBase.Tables.Add(New OpRefinanciadasDataTable(ds.Tables("OpRefinanciadas")))
            End If
            If (Not (ds.Tables("AyudaRefinanciacion")) Is Nothing) Then
                MyBase.Tables.Add(New AyudaRefinanciacionDataTable(ds.Tables("AyudaRefinanciacion")))
            End If
            If (Not (ds.Tables("Reservas")) Is Nothing) Then
                MyBase.Tables.Add(New ReservasDataTable(ds.Tables("Reservas")))
            End If
            If (Not (ds.Tables("ComprobServis")) Is Nothing) Then
                MyBase.Tables.Add(New ComprobServisDataTable(ds.Tables("ComprobServis")))
            End If
            If (Not (ds.Tables("NewEstadoCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New NewEstadoCuentaDataTable(ds.Tables("NewEstadoCuenta")))
            End If
            If (Not (ds.Tables("AyudasEconomicas")) Is Nothing) Then
                MyBase.Tables.Add(New AyudasEconomicasDataTable(ds.Tables("AyudasEconomicas")))
            End If
            If (Not (ds.Tables("Reintegros")) Is Nothing) Then
                MyBase.Tables.Add(New ReintegrosDataTable(ds.Tables("Reintegros")))
            End If
            If (Not (ds.Tables("tasaOcupacion")) Is Nothing) Then
                MyBase.Tables.Add(New tasaOcupacionDataTable(ds.Tables("tasaOcupacion")))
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
        Me.tableReciboDeTranferencia = CType(MyBase.Tables("ReciboDeTranferencia"),ReciboDeTranferenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReciboDeTranferencia) Is Nothing) Then
                Me.tableReciboDeTranferencia.InitVars
            End If
        End If
        Me.tableecomalta = CType(MyBase.Tables("ecomalta"),ecomaltaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableecomalta) Is Nothing) Then
                Me.tableecomalta.InitVars
            End If
        End If
        Me.tableOrdenesPago = CType(MyBase.Tables("OrdenesPago"),OrdenesPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdenesPago) Is Nothing) Then
                Me.tableOrdenesPago.InitVars
            End If
        End If
        Me.tableMovimientoPersonasHoteleria = CType(MyBase.Tables("MovimientoPersonasHoteleria"),MovimientoPersonasHoteleriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimientoPersonasHoteleria) Is Nothing) Then
                Me.tableMovimientoPersonasHoteleria.InitVars
            End If
        End If
        Me.tableRecibos = CType(MyBase.Tables("Recibos"),RecibosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecibos) Is Nothing) Then
                Me.tableRecibos.InitVars
            End If
        End If
        Me.tableComprobResSinHabit = CType(MyBase.Tables("ComprobResSinHabit"),ComprobResSinHabitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprobResSinHabit) Is Nothing) Then
                Me.tableComprobResSinHabit.InitVars
            End If
        End If
        Me.tableGestion = CType(MyBase.Tables("Gestion"),GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGestion) Is Nothing) Then
                Me.tableGestion.InitVars
            End If
        End If
        Me.tableDelegaciones = CType(MyBase.Tables("Delegaciones"),DelegacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelegaciones) Is Nothing) Then
                Me.tableDelegaciones.InitVars
            End If
        End If
        Me.tablegastos = CType(MyBase.Tables("gastos"),gastosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegastos) Is Nothing) Then
                Me.tablegastos.InitVars
            End If
        End If
        Me.tablegastosbi = CType(MyBase.Tables("gastosbi"),gastosbiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegastosbi) Is Nothing) Then
                Me.tablegastosbi.InitVars
            End If
        End If
        Me.tableDesc_x_CAhorro = CType(MyBase.Tables("Desc x CAhorro"),Desc_x_CAhorroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesc_x_CAhorro) Is Nothing) Then
                Me.tableDesc_x_CAhorro.InitVars
            End If
        End If
        Me.tableOpRefinanciadas = CType(MyBase.Tables("OpRefinanciadas"),OpRefinanciadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpRefinanciadas) Is Nothing) Then
                Me.tableOpRefinanciadas.InitVars
            End If
        End If
        Me.tableAyudaRefinanciacion = CType(MyBase.Tables("AyudaRefinanciacion"),AyudaRefinanciacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyudaRefinanciacion) Is Nothing) Then
                Me.tableAyudaRefinanciacion.InitVars
            End If
        End If
        Me.tableReservas = CType(MyBase.Tables("Reservas"),ReservasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas) Is Nothing) Then
                Me.tableReservas.InitVars
            End If
        End If
        Me.tableComprobServis = CType(MyBase.Tables("ComprobServis"),ComprobServisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprobServis) Is Nothing) Then
                Me.tableComprobServis.InitVars
            End If
        End If
        Me.tableNewEstadoCuenta = CType(MyBase.Tables("NewEstadoCuenta"),NewEstadoCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewEstadoCuenta) Is Nothing) Then
                Me.tableNewEstadoCuenta.InitVars
            End If
        End If
        Me.tableAyudasEconomicas = CType(MyBase.Tables("AyudasEconomicas"),AyudasEconomicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyudasEconomicas) Is Nothing) Then
                Me.tableAyudasEconomicas.InitVars
            End If
        End If
        Me.tableReintegros = CType(MyBase.Tables("Reintegros"),ReintegrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReintegros) Is Nothing) Then
                Me.tableReintegros.InitVars
            End If
        End If
        Me.tabletasaOcupacion = CType(MyBase.Tables("tasaOcupacion"),tasaOcupacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletasaOcupacion) Is Nothing) Then
                Me.tabletasaOcupacion.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Reportes2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Reportes2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReciboDeTranferencia = New ReciboDeTranferenciaDataTable()
        MyBase.Tables.Add(Me.tableReciboDeTranferencia)
        Me.tableecomalta = New ecomaltaDataTable()
        MyBase.Tables.Add(Me.tableecomalta)
        Me.tableOrdenesPago = New OrdenesPagoDataTable()
        MyBase.Tables.Add(Me.tableOrdenesPago)
        Me.tableMovimientoPersonasHoteleria = New MovimientoPersonasHoteleriaDataTable()
        MyBase.Tables.Add(Me.tableMovimientoPersonasHoteleria)
        Me.tableRecibos = New RecibosDataTable()
        MyBase.Tables.Add(Me.tableRecibos)
        Me.tableComprobResSinHabit = New ComprobResSinHabitDataTable()
        MyBase.Tables.Add(Me.tableComprobResSinHabit)
        Me.tableGestion = New GestionDataTable()
        MyBase.Tables.Add(Me.tableGestion)
        Me.tableDelegaciones = New DelegacionesDataTable()
        MyBase.Tables.Add(Me.tableDelegaciones)
        Me.tablegastos = New gastosDataTable()
        MyBase.Tables.Add(Me.tablegastos)
        Me.tablegastosbi = New gastosbiDataTable()
        MyBase.Tables.Add(Me.tablegastosbi)
        Me.tableDesc_x_CAhorro = New Desc_x_CAhorroDataTable()
        MyBase.Tables.Add(Me.tableDesc_x_CAhorro)
        Me.tableOpRefinanciadas = New OpRefinanciadasDataTable()
        MyBase.Tables.Add(Me.tableOpRefinanciadas)
        Me.tableAyudaRefinanciacion = New AyudaRefinanciacionDataTable()
        MyBase.Tables.Add(Me.tableAyudaRefinanciacion)
        Me.tableReservas = New ReservasDataTable()
        MyBase.Tables.Add(Me.tableReservas)
        Me.tableComprobServis = New ComprobServisDataTable()
        MyBase.Tables.Add(Me.tableComprobServis)
        Me.tableNewEstadoCuenta = New NewEstadoCuentaDataTable()
        MyBase.Tables.Add(Me.tableNewEstadoCuenta)
        Me.tableAyudasEconomicas = New AyudasEconomicasDataTable()
        MyBase.Tables.Add(Me.tableAyudasEconomicas)
        Me.tableReintegros = New ReintegrosDataTable()
        MyBase.Tables.Add(Me.tableReintegros)
        Me.tabletasaOcupacion = New tasaOcupacionDataTable()
        MyBase.Tables.Add(Me.tabletasaOcupacion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReciboDeTranferencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeecomalta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdenesPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMovimientoPersonasHoteleria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecibos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComprobResSinHabit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGestion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDelegaciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegastos() As Boolean
        Return false
    End Function
    
End Class
