Option Strict Off
Option Explicit On

Partial Public Class Reportes2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AyudaRefinanciacionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableAyudaRefinanciacion.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_int_saldoNull() As Boolean
            Return Me.IsNull(Me.tableAyudaRefinanciacion.porc_int_saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_int_saldoNull()
            Me(Me.tableAyudaRefinanciacion.porc_int_saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_ayudaNull() As Boolean
            Return Me.IsNull(Me.tableAyudaRefinanciacion.nro_ayudaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_ayudaNull()
            Me(Me.tableAyudaRefinanciacion.nro_ayudaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteCuoNull() As Boolean
            Return Me.IsNull(Me.tableAyudaRefinanciacion.importeCuoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteCuoNull()
            Me(Me.tableAyudaRefinanciacion.importeCuoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReservasRow
        Inherits Global.System.Data.DataRow
        
        Private tableReservas As ReservasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas = CType(Me.Table,ReservasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_turnos() As UInteger
            Get
                Return CType(Me(Me.tableReservas.id_turnosColumn),UInteger)
            End Get
            Set
                Me(Me.tableReservas.id_turnosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'Reservas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_entrada() As Date
            Get
                Return CType(Me(Me.tableReservas.fecha_entradaColumn),Date)
            End Get
            Set
                Me(Me.tableReservas.fecha_entradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservas.fecha_salidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_salida' de la tabla 'Reservas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas.fecha_salidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant_personas() As UShort
            Get
                Return CType(Me(Me.tableReservas.cant_personasColumn),UShort)
            End Get
            Set
                Me(Me.tableReservas.cant_personasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableReservas.nyaColumn),String)
            End Get
            Set
                Me(Me.tableReservas.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableReservas.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableReservas.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comentario() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas.comentarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comentario' de la tabla 'Reservas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas.comentarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_hab() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas.nro_habColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_hab' de la tabla 'Reservas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas.nro_habColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property finalizada() As ULong
            Get
                Return CType(Me(Me.tableReservas.finalizadaColumn),ULong)
            End Get
            Set
                Me(Me.tableReservas.finalizadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property activa() As ULong
            Get
                Return CType(Me(Me.tableReservas.activaColumn),ULong)
            End Get
            Set
                Me(Me.tableReservas.activaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tableReservas.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tableReservas.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_salidaNull() As Boolean
            Return Me.IsNull(Me.tableReservas.fecha_salidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_salidaNull()
            Me(Me.tableReservas.fecha_salidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomentarioNull() As Boolean
            Return Me.IsNull(Me.tableReservas.comentarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomentarioNull()
            Me(Me.tableReservas.comentarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_habNull() As Boolean
            Return Me.IsNull(Me.tableReservas.nro_habColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_habNull()
            Me(Me.tableReservas.nro_habColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComprobServisRow
        Inherits Global.System.Data.DataRow
        
        Private tableComprobServis As ComprobServisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComprobServis = CType(Me.Table,ComprobServisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_servis() As String
            Get
                Return CType(Me(Me.tableComprobServis.nro_servisColumn),String)
            End Get
            Set
                Me(Me.tableComprobServis.nro_servisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableComprobServis.nyaColumn),String)
            End Get
            Set
                Me(Me.tableComprobServis.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableComprobServis.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprobServis.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableComprobServis.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableComprobServis.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property problema() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobServis.problemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'problema' de la tabla 'ComprobServis' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobServis.problemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobServis.nro_serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_serie' de la tabla 'ComprobServis' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobServis.nro_serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_factura() As String
            Get
                Return CType(Me(Me.tableComprobServis.nro_facturaColumn),String)
            End Get
            Set
                Me(Me.tableComprobServis.nro_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableComprobServis.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableComprobServis.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproblemaNull() As Boolean
            Return Me.IsNull(Me.tableComprobServis.problemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproblemaNull()
            Me(Me.tableComprobServis.problemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_serieNull() As Boolean
            Return Me.IsNull(Me.tableComprobServis.nro_serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_serieNull()
            Me(Me.tableComprobServis.nro_serieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NewEstadoCuentaRow
        Inherits Global.System.Data.DataRow
        
        Private tableNewEstadoCuenta As NewEstadoCuentaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNewEstadoCuenta = CType(Me.Table,NewEstadoCuentaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.estadoColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.comprobanteColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuotas() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.cuotasColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.totalColumn),Decimal)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.sucursalColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proveedor() As String
            Get
                Return CType(Me(Me.tableNewEstadoCuenta.proveedorColumn),String)
            End Get
            Set
                Me(Me.tableNewEstadoCuenta.proveedorColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AyudasEconomicasRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyudasEconomicas As AyudasEconomicasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyudasEconomicas = CType(Me.Table,AyudasEconomicasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ayu_eco() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableAyudasEconomicas.id_ayu_ecoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_ayu_eco' de la tabla 'AyudasEconomicas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudasEconomicas.id_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableAyudasEconomicas.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableAyudasEconomicas.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableAyudasEconomicas.nyaColumn),String)
            End Get
            Set
                Me(Me.tableAyudasEconomicas.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableAyudasEconomicas.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableAyudasEconomicas.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuota() As SByte
            Get
                Return CType(Me(Me.tableAyudasEconomicas.nro_cuotaColumn),SByte)
            End Get
            Set
                Me(Me.tableAyudasEconomicas.nro_cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prestado() As Decimal
            Get
                Return CType(Me(Me.tableAyudasEconomicas.prestadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAyudasEconomicas.prestadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAyudasEconomicas.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'total' de la tabla 'AyudasEconomicas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudasEconomicas.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAyudasEconomicas.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'AyudasEconomicas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudasEconomicas.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ayu_ecoNull() As Boolean
            Return Me.IsNull(Me.tableAyudasEconomicas.id_ayu_ecoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ayu_ecoNull()
            Me(Me.tableAyudasEconomicas.id_ayu_ecoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableAyudasEconomicas.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableAyudasEconomicas.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableAyudasEconomicas.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tableAyudasEconomicas.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReintegrosRow
        Inherits Global.System.Data.DataRow
        
        Private tableReintegros As ReintegrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReintegros = CType(Me.Table,ReintegrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_recibo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableReintegros.id_reciboColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_recibo' de la tabla 'Reintegros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReintegros.id_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableReintegros.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableReintegros.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableReintegros.nyaColumn),String)
            End Get
            Set
                Me(Me.tableReintegros.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableReintegros.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableReintegros.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_recibo() As String
            Get
                Return CType(Me(Me.tableReintegros.num_reciboColumn),String)
            End Get
            Set
                Me(Me.tableReintegros.num_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReintegros.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'total' de la tabla 'Reintegros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReintegros.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableReintegros.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'Reintegros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReintegros.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_reciboNull() As Boolean
            Return Me.IsNull(Me.tableReintegros.id_reciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_reciboNull()
            Me(Me.tableReintegros.id_reciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableReintegros.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableReintegros.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableReintegros.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tableReintegros.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tasaOcupacionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletasaOcupacion As tasaOcupacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletasaOcupacion = CType(Me.Table,tasaOcupacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_reserva() As String
            Get
                Return CType(Me(Me.tabletasaOcupacion.nro_reservaColumn),String)
            End Get
            Set
                Me(Me.tabletasaOcupacion.nro_reservaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fentrada() As Date
            Get
                Return CType(Me(Me.tabletasaOcupacion.fentradaColumn),Date)
            End Get
            Set
                Me(Me.tabletasaOcupacion.fentradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fsalida() As Date
            Get
                Return CType(Me(Me.tabletasaOcupacion.fsalidaColumn),Date)
            End Get
            Set
                Me(Me.tabletasaOcupacion.fsalidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hentrada() As Date
            Get
                Return CType(Me(Me.tabletasaOcupacion.hentradaColumn),Date)
            End Get
            Set
                Me(Me.tabletasaOcupacion.hentradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hsalida() As Date
            Get
                Return CType(Me(Me.tabletasaOcupacion.hsalidaColumn),Date)
            End Get
            Set
                Me(Me.tabletasaOcupacion.hsalidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ocupacion() As Long
            Get
                Return CType(Me(Me.tabletasaOcupacion.ocupacionColumn),Long)
            End Get
            Set
                Me(Me.tabletasaOcupacion.ocupacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As Long
            Get
                Return CType(Me(Me.tabletasaOcupacion.dniColumn),Long)
            End Get
            Set
                Me(Me.tabletasaOcupacion.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tabletasaOcupacion.nyaColumn),String)
            End Get
            Set
                Me(Me.tabletasaOcupacion.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Return CType(Me(Me.tabletasaOcupacion.tipoColumn),String)
            End Get
            Set
                Me(Me.tabletasaOcupacion.tipoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
