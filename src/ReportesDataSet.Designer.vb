Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ReportesDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ReportesDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableVentasDia As VentasDiaDataTable
    
    Private tableStockReponer As StockReponerDataTable
    
    Private tableAntiguedad As AntiguedadDataTable
    
    Private tableSumasySaldos As SumasySaldosDataTable
    
    Private tableMayorPorCuentaIndividual As MayorPorCuentaIndividualDataTable
    
    Private tableOperacionInterna As OperacionInternaDataTable
    
    Private tableMAyorPorCuentaIndivYAsoc As MAyorPorCuentaIndivYAsocDataTable
    
    Private tableDatosSocio As DatosSocioDataTable
    
    Private tableMedicamVendidos As MedicamVendidosDataTable
    
    Private tableRemito As RemitoDataTable
    
    Private tableFichaMedicamento As FichaMedicamentoDataTable
    
    Private tableEstadoSubsidios As EstadoSubsidiosDataTable
    
    Private tableAyEconPreview As AyEconPreviewDataTable
    
    Private tableArqueoDeCaja As ArqueoDeCajaDataTable
    
    Private tableFichaProducto As FichaProductoDataTable
    
    Private tableReservas As ReservasDataTable
    
    Private tableMayorPorAsociado As MayorPorAsociadoDataTable
    
    Private tableLiqOrDePago As LiqOrDePagoDataTable
    
    Private tableVistaPreviaLibroDiario As VistaPreviaLibroDiarioDataTable
    
    Private tableEstadoAyEconomica As EstadoAyEconomicaDataTable
    
    Private tableCarnet As CarnetDataTable
    
    Private tableAutorizacionDescuento As AutorizacionDescuentoDataTable
    
    Private tableEtiqueta As EtiquetaDataTable
    
    Private tablePlanillaDeCaja2 As PlanillaDeCaja2DataTable
    
    Private tableCompras As ComprasDataTable
    
    Private tableEstadoDeCuenta As EstadoDeCuentaDataTable
    
    Private tableFinanciero As FinancieroDataTable
    
    Private tableReciboCaja As ReciboCajaDataTable
    
    Private tablePagoCheque As PagoChequeDataTable
    
    Private tablePlanillaDeCaja As PlanillaDeCajaDataTable
    
    Private tableVentasFarmacia As VentasFarmaciaDataTable
    
    Private tableComprasFarmacia As ComprasFarmaciaDataTable
    
    Private tableMovProveedIndir As MovProveedIndirDataTable
    
    Private tableResumenEstadoSocio As ResumenEstadoSocioDataTable
    
    Private tabledescuento As descuentoDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableFac As FacDataTable
    
    Private tableFactura As FacturaDataTable
    
    Private tableEstadoCateg As EstadoCategDataTable
    
    Private tableCtrolOrdenesCompra As CtrolOrdenesCompraDataTable
    
    Private tableVentas As VentasDataTable
    
    Private tablemutuales As mutualesDataTable
    
    Private tableAyudaEconom As AyudaEconomDataTable
    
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
            If (Not (ds.Tables("VentasDia")) Is Nothing) Then
                MyBase.Tables.Add(New VentasDiaDataTable(ds.Tables("VentasDia")))
            End If
            If (Not (ds.Tables("StockReponer")) Is Nothing) Then
                MyBase.Tables.Add(New StockReponerDataTable(ds.Tables("StockReponer")))
            End If
            If (Not (ds.Tables("Antiguedad")) Is Nothing) Then
                MyBase.Tables.Add(New AntiguedadDataTable(ds.Tables("Antiguedad")))
            End If
            If (Not (ds.Tables("SumasySaldos")) Is Nothing) Then
                MyBase.Tables.Add(New SumasySaldosDataTable(ds.Tables("SumasySaldos")))
            End If
            If (Not (ds.Tables("MayorPorCuentaIndividual")) Is Nothing) Then
                MyBase.Tables.Add(New MayorPorCuentaIndividualDataTable(ds.Tables("MayorPorCuentaIndividual")))
            End If
            If (Not (ds.Tables("OperacionInterna")) Is Nothing) Then
                MyBase.Tables.Add(New OperacionInternaDataTable(ds.Tables("OperacionInterna")))
            End If
            If (Not (ds.Tables("MAyorPorCuentaIndivYAsoc")) Is Nothing) Then
                MyBase.Tables.Add(New MAyorPorCuentaIndivYAsocDataTable(ds.Tables("MAyorPorCuentaIndivYAsoc")))
            End If
            If (Not (ds.Tables("DatosSocio")) Is Nothing) Then
                MyBase.Tables.Add(New DatosSocioDataTable(ds.Tables("DatosSocio")))
            End If
            If (Not (ds.Tables("MedicamVendidos")) Is Nothing) Then
                MyBase.Tables.Add(New MedicamVendidosDataTable(ds.Tables("MedicamVendidos")))
            End If
            If (Not (ds.Tables("Remito")) Is Nothing) Then
                MyBase.Tables.Add(New RemitoDataTable(ds.Tables("Remito")))
            End If
            If (Not (ds.Tables("FichaMedicamento")) Is Nothing) Then
                MyBase.Tables.Add(New FichaMedicamentoDataTable(ds.Tables("FichaMedicamento")))
            End If
            If (Not (ds.Tables("EstadoSubsidios")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoSubsidiosDataTable(ds.Tables("EstadoSubsidios")))
            End If
            If (Not (ds.Tables("AyEconPreview")) Is Nothing) Then
                MyBase.Tables.Add(New AyEconPreviewDataTable(ds.Tables("AyEconPreview")))
            End If
            If (Not (ds.Tables("ArqueoDeCaja")) Is Nothing) Then
                MyBase.Tables.Add(New ArqueoDeCajaDataTable(ds.Tables("ArqueoDeCaja")))
            End If
            If (Not (ds.Tables("FichaProducto")) Is Nothing) Then
                MyBase.Tables.Add(New FichaProductoDataTable(ds.Tables("FichaProducto")))
            End If
            If (Not (ds.Tables("Reservas")) Is Nothing) Then
                MyBase.Tables.Add(New ReservasDataTable(ds.Tables("Reservas")))
            End If
            If (Not (ds.Tables("MayorPorAsociado")) Is Nothing) Then
                MyBase.Tables.Add(New MayorPorAsociadoDataTable(ds.Tables("MayorPorAsociado")))
            End If
            If (Not (ds.Tables("LiqOrDePago")) Is Nothing) Then
                MyBase.Tables.Add(New LiqOrDePagoDataTable(ds.Tables("LiqOrDePago")))
            End If
            If (Not (ds.Tables("VistaPreviaLibroDiario")) Is Nothing) Then
                MyBase.Tables.Add(New VistaPreviaLibroDiarioDataTable(ds.Tables("VistaPreviaLibroDiario")))
            End If
            If (Not (ds.Tables("EstadoAyEconomica")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoAyEconomicaDataTable(ds.Tables("EstadoAyEconomica")))
            End If
            If (Not (ds.Tables("Carnet")) Is Nothing) Then
                MyBase.Tables.Add(New CarnetDataTable(ds.Tables("Carnet")))
            End If
            If (Not (ds.Tables("AutorizacionDescuento")) Is Nothing) Then
                MyBase.Tables.Add(New AutorizacionDescuentoDataTable(ds.Tables("AutorizacionDescuento")))
            End If
            If (Not (ds.Tables("Etiqueta")) Is Nothing) Then
                MyBase.Tables.Add(New EtiquetaDataTable(ds.Tables("Etiqueta")))
            End If
            If (Not (ds.Tables("PlanillaDeCaja2")) Is Nothing) Then
                MyBase.Tables.Add(New PlanillaDeCaja2DataTable(ds.Tables("PlanillaDeCaja2")))
            End If
            If (Not (ds.Tables("Compras")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasDataTable(ds.Tables("Compras")))
            End If
            If (Not (ds.Tables("EstadoDeCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoDeCuentaDataTable(ds.Tables("EstadoDeCuenta")))
            End If
            If (Not (ds.Tables("Financiero")) Is Nothing) Then
                MyBase.Tables.Add(New FinancieroDataTable(ds.Tables("Financiero")))
            End If
            If (Not (ds.Tables("ReciboCaja")) Is Nothing) Then
                MyBase.Tables.Add(New ReciboCajaDataTable(ds.Tables("ReciboCaja")))
            End If
            If (Not (ds.Tables("PagoCheque")) Is Nothing) Then
                MyBase.Tables.Add(New PagoChequeDataTable(ds.Tables("PagoCheque")))
            End If
            If (Not (ds.Tables("PlanillaDeCaja")) Is Nothing) Then
                MyBase.Tables.Add(New PlanillaDeCajaDataTable(ds.Tables("PlanillaDeCaja")))
            End If
            If (Not (ds.Tables("VentasFarmacia")) Is Nothing) Then
                MyBase.Tables.Add(New VentasFarmaciaDataTable(ds.Tables("VentasFarmacia")))
            End If
            If (Not (ds.Tables("ComprasFarmacia")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasFarmaciaDataTable(ds.Tables("ComprasFarmacia")))
            End If
            If (Not (ds.Tables("MovProveedIndir")) Is Nothing) Then
                MyBase.Tables.Add(New MovProveedIndirDataTable(ds.Tables("MovProveedIndir")))
            End If
            If (Not (ds.Tables("ResumenEstadoSocio")) Is Nothing) Then
                MyBase.Tables.Add(New ResumenEstadoSocioDataTable(ds.Tables("ResumenEstadoSocio")))
            End If
            If (Not (ds.Tables("descuento")) Is Nothing) Then
                MyBase.Tables.Add(New descuentoDataTable(ds.Tables("descuento")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("Fac")) Is Nothing) Then
                MyBase.Tables.Add(New FacDataTable(ds.Tables("Fac")))
            End If
            If (Not (ds.Tables("Factura")) Is Nothing) Then
                MyBase.Tables.Add(New FacturaDataTable(ds.Tables("Factura")))
            End If
            If (Not (ds.Tables("EstadoCateg")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoCategDataTable(ds.Tables("EstadoCateg")))
            End If
            If (Not (ds.Tables("CtrolOrdenesCompra")) Is Nothing) Then
                MyBase.Tables.Add(New CtrolOrdenesCompraDataTable(ds.Tables("CtrolOrdenesCompra")))
            End If
            If (Not (ds.Tables("Ventas")) Is Nothing) Then
                MyBase.Tables.Add(New VentasDataTable(ds.Tables("Ventas")))
            End If
            If (Not (ds.Tables("mutuales")) Is Nothing) Then
                MyBase.Tables.Add(New mutualesDataTable(ds.Tables("mutuales")))
            End If
            If (Not (ds.Tables("AyudaEconom")) Is Nothing) Then
                MyBase.Tables.Add(New AyudaEconomDataTable(ds.Tables("AyudaEconom")))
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
    Public ReadOnly Property VentasDia() As VentasDiaDataTable
        Get
            Return Me.tableVentasDia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockReponer() As StockReponerDataTable
        Get
            Return Me.tableStockReponer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Antiguedad() As AntiguedadDataTable
        Get
            Return Me.tableAntiguedad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SumasySaldos() As SumasySaldosDataTable
        Get
            Return Me.tableSumasySaldos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MayorPorCuentaIndividual() As MayorPorCuentaIndividualDataTable
        Get
            Return Me.tableMayorPorCuentaIndividual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperacionInterna() As OperacionInternaDataTable
        Get
            Return Me.tableOperacionInterna
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAyorPorCuentaIndivYAsoc() As MAyorPorCuentaIndivYAsocDataTable
        Get
            Return Me.tableMAyorPorCuentaIndivYAsoc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatosSocio() As DatosSocioDataTable
        Get
            Return Me.tableDatosSocio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedicamVendidos() As MedicamVendidosDataTable
        Get
            Return Me.tableMedicamVendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remito() As RemitoDataTable
        Get
            Return Me.tableRemito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FichaMedicamento() As FichaMedicamentoDataTable
        Get
            Return Me.tableFichaMedicamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstadoSubsidios() As EstadoSubsidiosDataTable
        Get
            Return Me.tableEstadoSubsidios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AyEconPreview() As AyEconPreviewDataTable
        Get
            Return Me.tableAyEconPreview
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArqueoDeCaja() As ArqueoDeCajaDataTable
        Get
            Return Me.tableArqueoDeCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FichaProducto() As FichaProductoDataTable
        Get
            Return Me.tableFichaProducto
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
    Public ReadOnly Property MayorPorAsociado() As MayorPorAsociadoDataTable
        Get
            Return Me.tableMayorPorAsociado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LiqOrDePago() As LiqOrDePagoDataTable
        Get
            Return Me.tableLiqOrDePago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaPreviaLibroDiario() As VistaPreviaLibroDiarioDataTable
        Get
            Return Me.tableVistaPreviaLibroDiario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstadoAyEconomica() As EstadoAyEconomicaDataTable
        Get
            Return Me.tableEstadoAyEconomica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Carnet() As CarnetDataTable
        Get
            Return Me.tableCarnet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AutorizacionDescuento() As AutorizacionDescuentoDataTable
        Get
            Return Me.tableAutorizacionDescuento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Etiqueta() As EtiquetaDataTable
        Get
            Return Me.tableEtiqueta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlanillaDeCaja2() As PlanillaDeCaja2DataTable
        Get
            Return Me.tablePlanillaDeCaja2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Compras() As ComprasDataTable
        Get
            Return Me.tableCompras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstadoDeCuenta() As EstadoDeCuentaDataTable
        Get
            Return Me.tableEstadoDeCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Financiero() As FinancieroDataTable
        Get
            Return Me.tableFinanciero
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReciboCaja() As ReciboCajaDataTable
        Get
            Return Me.tableReciboCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PagoCheque() As PagoChequeDataTable
        Get
            Return Me.tablePagoCheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlanillaDeCaja() As PlanillaDeCajaDataTable
        Get
            Return Me.tablePlanillaDeCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VentasFarmacia() As VentasFarmaciaDataTable
        Get
            Return Me.tableVentasFarmacia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprasFarmacia() As ComprasFarmaciaDataTable
        Get
            Return Me.tableComprasFarmacia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MovProveedIndir() As MovProveedIndirDataTable
        Get
            Return Me.tableMovProveedIndir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenEstadoSocio() As ResumenEstadoSocioDataTable
        Get
            Return Me.tableResumenEstadoSocio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property descuento() As descuentoDataTable
        Get
            Return Me.tabledescuento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fac() As FacDataTable
        Get
            Return Me.tableFac
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Factura() As FacturaDataTable
        Get
            Return Me.tableFactura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EstadoCateg() As EstadoCategDataTable
        Get
            Return Me.tableEstadoCateg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CtrolOrdenesCompra() As CtrolOrdenesCompraDataTable
        Get
            Return Me.tableCtrolOrdenesCompra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ventas() As VentasDataTable
        Get
            Return Me.tableVentas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mutuales() As mutualesDataTable
        Get
            Return Me.tablemutuales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AyudaEconom() As AyudaEconomDataTable
        Get
            Return Me.tableAyudaEconom
        End Get
    End Property
    
End Class
