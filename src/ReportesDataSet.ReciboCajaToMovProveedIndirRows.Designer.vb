Option Strict Off
Option Explicit On

Partial Public Class ReportesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReciboCajaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReciboCaja.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'ReciboCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReciboCaja.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableReciboCaja.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableReciboCaja.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableReciboCaja.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableReciboCaja.importeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PagoChequeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagoCheque As PagoChequeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagoCheque = CType(Me.Table,PagoChequeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_orden_pago() As UInteger
            Get
                Return CType(Me(Me.tablePagoCheque.id_orden_pagoColumn),UInteger)
            End Get
            Set
                Me(Me.tablePagoCheque.id_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePagoCheque.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'PagoCheque' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagoCheque.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tablePagoCheque.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tablePagoCheque.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablePagoCheque.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablePagoCheque.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return CType(Me(Me.tablePagoCheque.importeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePagoCheque.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cheque() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagoCheque.nro_chequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_cheque' de la tabla 'PagoCheque' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagoCheque.nro_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tablePagoCheque.nyaColumn),String)
            End Get
            Set
                Me(Me.tablePagoCheque.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tablePagoCheque.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaNull()
            Me(Me.tablePagoCheque.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_chequeNull() As Boolean
            Return Me.IsNull(Me.tablePagoCheque.nro_chequeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_chequeNull()
            Me(Me.tablePagoCheque.nro_chequeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PlanillaDeCajaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlanillaDeCaja As PlanillaDeCajaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanillaDeCaja = CType(Me.Table,PlanillaDeCajaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.haberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuenta' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.nya2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya2' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.nya2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'PlanillaDeCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaNull()
            Me(Me.tablePlanillaDeCaja.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tablePlanillaDeCaja.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tablePlanillaDeCaja.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnyaNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.nyaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnyaNull()
            Me(Me.tablePlanillaDeCaja.nyaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebeNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.debeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tablePlanillaDeCaja.debeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshaberNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.haberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethaberNull()
            Me(Me.tablePlanillaDeCaja.haberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuentaNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.cuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuentaNull()
            Me(Me.tablePlanillaDeCaja.cuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tablePlanillaDeCaja.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnya2Null() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.nya2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnya2Null()
            Me(Me.tablePlanillaDeCaja.nya2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablePlanillaDeCaja.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablePlanillaDeCaja.tipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VentasFarmaciaRow
        Inherits Global.System.Data.DataRow
        
        Private tableVentasFarmacia As VentasFarmaciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVentasFarmacia = CType(Me.Table,VentasFarmaciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_factura() As UInteger
            Get
                Return CType(Me(Me.tableVentasFarmacia.id_facturaColumn),UInteger)
            End Get
            Set
                Me(Me.tableVentasFarmacia.id_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_linea() As UInteger
            Get
                Return CType(Me(Me.tableVentasFarmacia.id_lineaColumn),UInteger)
            End Get
            Set
                Me(Me.tableVentasFarmacia.id_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableVentasFarmacia.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableVentasFarmacia.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_factura() As String
            Get
                Return CType(Me(Me.tableVentasFarmacia.nro_facturaColumn),String)
            End Get
            Set
                Me(Me.tableVentasFarmacia.nro_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableVentasFarmacia.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableVentasFarmacia.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableVentasFarmacia.nyaColumn),String)
            End Get
            Set
                Me(Me.tableVentasFarmacia.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableVentasFarmacia.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableVentasFarmacia.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio_u() As Decimal
            Get
                Return CType(Me(Me.tableVentasFarmacia.precio_uColumn),Decimal)
            End Get
            Set
                Me(Me.tableVentasFarmacia.precio_uColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant() As UInteger
            Get
                Return CType(Me(Me.tableVentasFarmacia.cantColumn),UInteger)
            End Get
            Set
                Me(Me.tableVentasFarmacia.cantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contado() As String
            Get
                Return CType(Me(Me.tableVentasFarmacia.contadoColumn),String)
            End Get
            Set
                Me(Me.tableVentasFarmacia.contadoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComprasFarmaciaRow
        Inherits Global.System.Data.DataRow
        
        Private tableComprasFarmacia As ComprasFarmaciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComprasFarmacia = CType(Me.Table,ComprasFarmaciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_factura() As UInteger
            Get
                Return CType(Me(Me.tableComprasFarmacia.id_facturaColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprasFarmacia.id_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_linea() As UInteger
            Get
                Return CType(Me(Me.tableComprasFarmacia.id_lineaColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprasFarmacia.id_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableComprasFarmacia.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableComprasFarmacia.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_factura() As String
            Get
                Return CType(Me(Me.tableComprasFarmacia.nro_facturaColumn),String)
            End Get
            Set
                Me(Me.tableComprasFarmacia.nro_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableComprasFarmacia.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprasFarmacia.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableComprasFarmacia.nyaColumn),String)
            End Get
            Set
                Me(Me.tableComprasFarmacia.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableComprasFarmacia.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableComprasFarmacia.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio_u() As Decimal
            Get
                Return CType(Me(Me.tableComprasFarmacia.precio_uColumn),Decimal)
            End Get
            Set
                Me(Me.tableComprasFarmacia.precio_uColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant() As UInteger
            Get
                Return CType(Me(Me.tableComprasFarmacia.cantColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprasFarmacia.cantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contado() As String
            Get
                Return CType(Me(Me.tableComprasFarmacia.contadoColumn),String)
            End Get
            Set
                Me(Me.tableComprasFarmacia.contadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As UInteger
            Get
                Return CType(Me(Me.tableComprasFarmacia.id_cuentasColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprasFarmacia.id_cuentasColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MovProveedIndirRow
        Inherits Global.System.Data.DataRow
        
        Private tableMovProveedIndir As MovProveedIndirDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMovProveedIndir = CType(Me.Table,MovProveedIndirDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fnombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.fnombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fnombre' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.fnombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.dniColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dni' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDeu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.ImporteDeuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteDeu' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.ImporteDeuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteProv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.ImporteProvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteProv' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.ImporteProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuota() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableMovProveedIndir.cuotaColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuota' de la tabla 'MovProveedIndir' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovProveedIndir.cuotaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
