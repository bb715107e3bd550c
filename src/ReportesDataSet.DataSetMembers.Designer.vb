Option Strict Off
Option Explicit On

Partial Public Class ReportesDataSet
    Inherits Global.System.Data.DataSet
    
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
        Dim cln As ReportesDataSet = CType(MyBase.Clone,ReportesDataSet)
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
        Me.tableVentasDia = CType(MyBase.Tables("VentasDia"),VentasDiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentasDia) Is Nothing) Then
                Me.tableVentasDia.InitVars
            End If
        End If
        Me.tableStockReponer = CType(MyBase.Tables("StockReponer"),StockReponerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockReponer) Is Nothing) Then
                Me.tableStockReponer.InitVars
            End If
        End If
        Me.tableAntiguedad = CType(MyBase.Tables("Antiguedad"),AntiguedadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAntiguedad) Is Nothing) Then
                Me.tableAntiguedad.InitVars
            End If
        End If
        Me.tableSumasySaldos = CType(MyBase.Tables("SumasySaldos"),SumasySaldosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSumasySaldos) Is Nothing) Then
                Me.tableSumasySaldos.InitVars
            End If
        End If
        Me.tableMayorPorCuentaIndividual = CType(MyBase.Tables("MayorPorCuentaIndividual"),MayorPorCuentaIndividualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMayorPorCuentaIndividual) Is Nothing) Then
                Me.tableMayorPorCuentaIndividual.InitVars
            End If
        End If
        Me.tableOperacionInterna = CType(MyBase.Tables("OperacionInterna"),OperacionInternaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperacionInterna) Is Nothing) Then
                Me.tableOperacionInterna.InitVars
            End If
        End If
        Me.tableMAyorPorCuentaIndivYAsoc = CType(MyBase.Tables("MAyorPorCuentaIndivYAsoc"),MAyorPorCuentaIndivYAsocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAyorPorCuentaIndivYAsoc) Is Nothing) Then
                Me.tableMAyorPorCuentaIndivYAsoc.InitVars
            End If
        End If
        Me.tableDatosSocio = CType(MyBase.Tables("DatosSocio"),DatosSocioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatosSocio) Is Nothing) Then
                Me.tableDatosSocio.InitVars
            End If
        End If
        Me.tableMedicamVendidos = CType(MyBase.Tables("MedicamVendidos"),MedicamVendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicamVendidos) Is Nothing) Then
                Me.tableMedicamVendidos.InitVars
            End If
        End If
        Me.tableRemito = CType(MyBase.Tables("Remito"),RemitoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemito) Is Nothing) Then
                Me.tableRemito.InitVars
            End If
        End If
        Me.tableFichaMedicamento = CType(MyBase.Tables("FichaMedicamento"),FichaMedicamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichaMedicamento) Is Nothing) Then
                Me.tableFichaMedicamento.InitVars
            End If
        End If
        Me.tableEstadoSubsidios = CType(MyBase.Tables("EstadoSubsidios"),EstadoSubsidiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoSubsidios) Is Nothing) Then
                Me.tableEstadoSubsidios.InitVars
            End If
        End If
        Me.tableAyEconPreview = CType(MyBase.Tables("AyEconPreview"),AyEconPreviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyEconPreview) Is Nothing) Then
                Me.tableAyEconPreview.InitVars
            End If
        End If
        Me.tableArqueoDeCaja = CType(MyBase.Tables("ArqueoDeCaja"),ArqueoDeCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArqueoDeCaja) Is Nothing) Then
                Me.tableArqueoDeCaja.InitVars
            End If
        End If
        Me.tableFichaProducto = CType(MyBase.Tables("FichaProducto"),FichaProductoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichaProducto) Is Nothing) Then
                Me.tableFichaProducto.InitVars
            End If
        End If
        Me.tableReservas = CType(MyBase.Tables("Reservas"),ReservasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas) Is Nothing) Then
                Me.tableReservas.InitVars
            End If
        End If
        Me.tableMayorPorAsociado = CType(MyBase.Tables("MayorPorAsociado"),MayorPorAsociadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMayorPorAsociado) Is Nothing) Then
                Me.tableMayorPorAsociado.InitVars
            End If
        End If
        Me.tableLiqOrDePago = CType(MyBase.Tables("LiqOrDePago"),LiqOrDePagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLiqOrDePago) Is Nothing) Then
                Me.tableLiqOrDePago.InitVars
            End If
        End If
        Me.tableVistaPreviaLibroDiario = CType(MyBase.Tables("VistaPreviaLibroDiario"),VistaPreviaLibroDiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaPreviaLibroDiario) Is Nothing) Then
                Me.tableVistaPreviaLibroDiario.InitVars
            End If
        End If
        Me.tableEstadoAyEconomica = CType(MyBase.Tables("EstadoAyEconomica"),EstadoAyEconomicaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoAyEconomica) Is Nothing) Then
                Me.tableEstadoAyEconomica.InitVars
            End If
        End If
        Me.tableCarnet = CType(MyBase.Tables("Carnet"),CarnetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarnet) Is Nothing) Then
                Me.tableCarnet.InitVars
            End If
        End If
        Me.tableAutorizacionDescuento = CType(MyBase.Tables("AutorizacionDescuento"),AutorizacionDescuentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutorizacionDescuento) Is Nothing) Then
                Me.tableAutorizacionDescuento.InitVars
            End If
        End If
        Me.tableEtiqueta = CType(MyBase.Tables("Etiqueta"),EtiquetaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtiqueta) Is Nothing) Then
                Me.tableEtiqueta.InitVars
            End If
        End If
        Me.tablePlanillaDeCaja2 = CType(MyBase.Tables("PlanillaDeCaja2"),PlanillaDeCaja2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanillaDeCaja2) Is Nothing) Then
                Me.tablePlanillaDeCaja2.InitVars
            End If
        End If
        Me.tableCompras = CType(MyBase.Tables("Compras"),ComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompras) Is Nothing) Then
                Me.tableCompras.InitVars
            End If
        End If
        Me.tableEstadoDeCuenta = CType(MyBase.Tables("EstadoDeCuenta"),EstadoDeCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoDeCuenta) Is Nothing) Then
                Me.tableEstadoDeCuenta.InitVars
            End If
        End If
        Me.tableFinanciero = CType(MyBase.Tables("Financiero"),FinancieroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFinanciero) Is Nothing) Then
                Me.tableFinanciero.InitVars
            End If
        End If
        Me.tableReciboCaja = CType(MyBase.Tables("ReciboCaja"),ReciboCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReciboCaja) Is Nothing) Then
                Me.tableReciboCaja.InitVars
            End If
        End If
        Me.tablePagoCheque = CType(MyBase.Tables("PagoCheque"),PagoChequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagoCheque) Is Nothing) Then
                Me.tablePagoCheque.InitVars
            End If
        End If
        Me.tablePlanillaDeCaja = CType(MyBase.Tables("PlanillaDeCaja"),PlanillaDeCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanillaDeCaja) Is Nothing) Then
                Me.tablePlanillaDeCaja.InitVars
            End If
        End If
        Me.tableVentasFarmacia = CType(MyBase.Tables("VentasFarmacia"),VentasFarmaciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentasFarmacia) Is Nothing) Then
                Me.tableVentasFarmacia.InitVars
            End If
        End If
        Me.tableComprasFarmacia = CType(MyBase.Tables("ComprasFarmacia"),ComprasFarmaciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprasFarmacia) Is Nothing) Then
                Me.tableComprasFarmacia.InitVars
            End If
        End If
        Me.tableMovProveedIndir = CType(MyBase.Tables("MovProveedIndir"),MovProveedIndirDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovProveedIndir) Is Nothing) Then
                Me.tableMovProveedIndir.InitVars
            End If
        End If
        Me.tableResumenEstadoSocio = CType(MyBase.Tables("ResumenEstadoSocio"),ResumenEstadoSocioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenEstadoSocio) Is Nothing) Then
                Me.tableResumenEstadoSocio.InitVars
            End If
        End If
        Me.tabledescuento = CType(MyBase.Tables("descuento"),descuentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledescuento) Is Nothing) Then
                Me.tabledescuento.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableFac = CType(MyBase.Tables("Fac"),FacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFac) Is Nothing) Then
                Me.tableFac.InitVars
            End If
        End If
        Me.tableFactura = CType(MyBase.Tables("Factura"),FacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactura) Is Nothing) Then
                Me.tableFactura.InitVars
            End If
        End If
        Me.tableEstadoCateg = CType(MyBase.Tables("EstadoCateg"),EstadoCategDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoCateg) Is Nothing) Then
                Me.tableEstadoCateg.InitVars
            End If
        End If
        Me.tableCtrolOrdenesCompra = CType(MyBase.Tables("CtrolOrdenesCompra"),CtrolOrdenesCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCtrolOrdenesCompra) Is Nothing) Then
                Me.tableCtrolOrdenesCompra.InitVars
            End If
        End If
        Me.tableVentas = CType(MyBase.Tables("Ventas"),VentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentas) Is Nothing) Then
                Me.tableVentas.InitVars
            End If
        End If
        Me.tablemutuales = CType(MyBase.Tables("mutuales"),mutualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemutuales) Is Nothing) Then
                Me.tablemutuales.InitVars
            End If
        End If
        Me.tableAyudaEconom = CType(MyBase.Tables("AyudaEconom"),AyudaEconomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyudaEconom) Is Nothing) Then
                Me.tableAyudaEconom.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ReportesDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ReportesDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVentasDia = New VentasDiaDataTable()
        MyBase.Tables.Add(Me.tableVentasDia)
        Me.tableStockReponer = New StockReponerDataTable()
        MyBase.Tables.Add(Me.tableStockReponer)
        Me.tableAntiguedad = New AntiguedadDataTable()
        MyBase.Tables.Add(Me.tableAntiguedad)
        Me.tableSumasySaldos = New SumasySaldosDataTable()
        MyBase.Tables.Add(Me.tableSumasySaldos)
        Me.tableMayorPorCuentaIndividual = New MayorPorCuentaIndividualDataTable()
        MyBase.Tables.Add(Me.tableMayorPorCuentaIndividual)
        Me.tableOperacionInterna = New OperacionInternaDataTable()
        MyBase.Tables.Add(Me.tableOperacionInterna)
        Me.tableMAyorPorCuentaIndivYAsoc = New MAyorPorCuentaIndivYAsocDataTable()
        MyBase.Tables.Add(Me.tableMAyorPorCuentaIndivYAsoc)
        Me.tableDatosSocio = New DatosSocioDataTable()
        MyBase.Tables.Add(Me.tableDatosSocio)
        Me.tableMedicamVendidos = New MedicamVendidosDataTable()
        MyBase.Tables.Add(Me.tableMedicamVendidos)
        Me.tableRemito = New RemitoDataTable()
        MyBase.Tables.Add(Me.tableRemito)
        Me.tableFichaMedicamento = New FichaMedicamentoDataTable()
        MyBase.Tables.Add(Me.tableFichaMedicamento)
        Me.tableEstadoSubsidios = New EstadoSubsidiosDataTable()
        MyBase.Tables.Add(Me.tableEstadoSubsidios)
        Me.tableAyEconPreview = New AyEconPreviewDataTable()
        MyBase.Tables.Add(Me.tableAyEconPreview)
        Me.tableArqueoDeCaja = New ArqueoDeCajaDataTable()
        MyBase.Tables.Add(Me.tableArqueoDeCaja)
        Me.tableFichaProducto = New FichaProductoDataTable()
        MyBase.Tables.Add(Me.tableFichaProducto)
        Me.tableReservas = New ReservasDataTable()
        MyBase.Tables.Add(Me.tableReservas)
        Me.tableMayorPorAsociado = New MayorPorAsociadoDataTable()
        MyBase.Tables.Add(Me.tableMayorPorAsociado)
        Me.tableLiqOrDePago = New LiqOrDePagoDataTable()
        MyBase.Tables.Add(Me.tableLiqOrDePago)
        Me.tableVistaPreviaLibroDiario = New VistaPreviaLibroDiarioDataTable()
        MyBase.Tables.Add(Me.tableVistaPreviaLibroDiario)
        Me.tableEstadoAyEconomica = New EstadoAyEconomicaDataTable()
        MyBase.Tables.Add(Me.tableEstadoAyEconomica)
        Me.tableCarnet = New CarnetDataTable()
        MyBase.Tables.Add(Me.tableCarnet)
        Me.tableAutorizacionDescuento = New AutorizacionDescuentoDataTable()
        MyBase.Tables.Add(Me.tableAutorizacionDescuento)
        Me.tableEtiqueta = New EtiquetaDataTable()
        MyBase.Tables.Add(Me.tableEtiqueta)
        Me.tablePlanillaDeCaja2 = New PlanillaDeCaja2DataTable()
        MyBase.Tables.Add(Me.tablePlanillaDeCaja2)
        Me.tableCompras = New ComprasDataTable()
        MyBase.Tables.Add(Me.tableCompras)
        Me.tableEstadoDeCuenta = New EstadoDeCuentaDataTable()
        MyBase.Tables.Add(Me.tableEstadoDeCuenta)
        Me.tableFinanciero = New FinancieroDataTable()
        MyBase.Tables.Add(Me.tableFinanciero)
        Me.tableReciboCaja = New ReciboCajaDataTable()
        MyBase.Tables.Add(Me.tableReciboCaja)
        Me.tablePagoCheque = New PagoChequeDataTable()
        MyBase.Tables.Add(Me.tablePagoCheque)
        Me.tablePlanillaDeCaja = New PlanillaDeCajaDataTable()
        MyBase.Tables.Add(Me.tablePlanillaDeCaja)
        Me.tableVentasFarmacia = New VentasFarmaciaDataTable()
        MyBase.Tables.Add(Me.tableVentasFarmacia)
        Me.tableComprasFarmacia = New ComprasFarmaciaDataTable()
        MyBase.Tables.Add(Me.tableComprasFarmacia)
        Me.tableMovProveedIndir = New MovProveedIndirDataTable()
        MyBase.Tables.Add(Me.tableMovProveedIndir)
        Me.tableResumenEstadoSocio = New ResumenEstadoSocioDataTable()
        MyBase.Tables.Add(Me.tableResumenEstadoSocio)
        Me.tabledescuento = New descuentoDataTable()
        MyBase.Tables.Add(Me.tabledescuento)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableFac = New FacDataTable()
        MyBase.Tables.Add(Me.tableFac)
        Me.tableFactura = New FacturaDataTable()
        MyBase.Tables.Add(Me.tableFactura)
        Me.tableEstadoCateg = New EstadoCategDataTable()
        MyBase.Tables.Add(Me.tableEstadoCateg)
        Me.tableCtrolOrdenesCompra = New CtrolOrdenesCompraDataTable()
        MyBase.Tables.Add(Me.tableCtrolOrdenesCompra)
        Me.tableVentas = New VentasDataTable()
        MyBase.Tables.Add(Me.tableVentas)
        Me.tablemutuales = New mutualesDataTable()
        MyBase.Tables.Add(Me.tablemutuales)
        Me.tableAyudaEconom = New AyudaEconomDataTable()
        MyBase.Tables.Add(Me.tableAyudaEconom)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVentasDia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStockReponer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAntiguedad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSumasySaldos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMayorPorCuentaIndividual() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperacionInterna() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMAyorPorCuentaIndivYAsoc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDatosSocio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMedicamVendidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRemito() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFichaMedicamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstadoSubsidios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAyEconPreview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArqueoDeCaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFichaProducto() As Boolean
        Return false
    End Function
    
End Class
