Option Strict Off
Option Explicit On

Partial Public Class Reportes2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdenesPagoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fnombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenesPago.fnombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fnombre' de la tabla 'OrdenesPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenesPago.fnombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo_prov() As UInteger
            Get
                Return CType(Me(Me.tableOrdenesPago.legajo_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableOrdenesPago.legajo_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property financiacion() As String
            Get
                Return CType(Me(Me.tableOrdenesPago.financiacionColumn),String)
            End Get
            Set
                Me(Me.tableOrdenesPago.financiacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdenesPago.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descript' de la tabla 'OrdenesPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenesPago.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_orden_pago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdenesPago.nro_orden_pagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_orden_pago' de la tabla 'OrdenesPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdenesPago.nro_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableOrdenesPago.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableOrdenesPago.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monto() As Decimal
            Get
                Return CType(Me(Me.tableOrdenesPago.montoColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrdenesPago.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retencion() As Decimal
            Get
                Return CType(Me(Me.tableOrdenesPago.retencionColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrdenesPago.retencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adicional() As Decimal
            Get
                Return CType(Me(Me.tableOrdenesPago.adicionalColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrdenesPago.adicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableOrdenesPago.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableOrdenesPago.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return CType(Me(Me.tableOrdenesPago.importeColumn),Decimal)
            End Get
            Set
                Me(Me.tableOrdenesPago.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnombreNull() As Boolean
            Return Me.IsNull(Me.tableOrdenesPago.fnombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnombreNull()
            Me(Me.tableOrdenesPago.fnombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tableOrdenesPago.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tableOrdenesPago.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_orden_pagoNull() As Boolean
            Return Me.IsNull(Me.tableOrdenesPago.nro_orden_pagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_orden_pagoNull()
            Me(Me.tableOrdenesPago.nro_orden_pagoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MovimientoPersonasHoteleriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableMovimientoPersonasHoteleria As MovimientoPersonasHoteleriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMovimientoPersonasHoteleria = CType(Me.Table,MovimientoPersonasHoteleriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableMovimientoPersonasHoteleria.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableMovimientoPersonasHoteleria.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property salen() As Long
            Get
                Return CType(Me(Me.tableMovimientoPersonasHoteleria.salenColumn),Long)
            End Get
            Set
                Me(Me.tableMovimientoPersonasHoteleria.salenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entran() As Long
            Get
                Return CType(Me(Me.tableMovimientoPersonasHoteleria.entranColumn),Long)
            End Get
            Set
                Me(Me.tableMovimientoPersonasHoteleria.entranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property disponibilidad() As Long
            Get
                Return CType(Me(Me.tableMovimientoPersonasHoteleria.disponibilidadColumn),Long)
            End Get
            Set
                Me(Me.tableMovimientoPersonasHoteleria.disponibilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ocupadas() As Long
            Get
                Return CType(Me(Me.tableMovimientoPersonasHoteleria.ocupadasColumn),Long)
            End Get
            Set
                Me(Me.tableMovimientoPersonasHoteleria.ocupadasColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RecibosRow
        Inherits Global.System.Data.DataRow
        
        Private tableRecibos As RecibosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecibos = CType(Me.Table,RecibosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_recibo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.num_reciboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'num_recibo' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.num_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.dniColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dni' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proveedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.proveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'proveedor' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.proveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.pagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'pagado' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.pagadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuota() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.cuotaColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuota' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuotas() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.nro_cuotasColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_cuotas' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.nro_cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecibos.vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'Recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecibos.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnum_reciboNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.num_reciboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnum_reciboNull()
            Me(Me.tableRecibos.num_reciboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaNull()
            Me(Me.tableRecibos.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnyaNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.nyaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnyaNull()
            Me(Me.tableRecibos.nyaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdniNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.dniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdniNull()
            Me(Me.tableRecibos.dniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tableRecibos.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproveedorNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.proveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproveedorNull()
            Me(Me.tableRecibos.proveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspagadoNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.pagadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpagadoNull()
            Me(Me.tableRecibos.pagadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableRecibos.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuotaNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.cuotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuotaNull()
            Me(Me.tableRecibos.cuotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_cuotasNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.nro_cuotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_cuotasNull()
            Me(Me.tableRecibos.nro_cuotasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tableRecibos.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tableRecibos.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ComprobResSinHabitRow
        Inherits Global.System.Data.DataRow
        
        Private tableComprobResSinHabit As ComprobResSinHabitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComprobResSinHabit = CType(Me.Table,ComprobResSinHabitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hora_entrada() As Date
            Get
                Return CType(Me(Me.tableComprobResSinHabit.hora_entradaColumn),Date)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.hora_entradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hora_salida() As Date
            Get
                Return CType(Me(Me.tableComprobResSinHabit.hora_salidaColumn),Date)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.hora_salidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant_personas() As UShort
            Get
                Return CType(Me(Me.tableComprobResSinHabit.cant_personasColumn),UShort)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.cant_personasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableComprobResSinHabit.nyaColumn),String)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableComprobResSinHabit.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobResSinHabit.tipo_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_doc' de la tabla 'ComprobResSinHabit' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobResSinHabit.tipo_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobResSinHabit.telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telefono' de la tabla 'ComprobResSinHabit' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobResSinHabit.telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_turnos() As UInteger
            Get
                Return CType(Me(Me.tableComprobResSinHabit.id_turnosColumn),UInteger)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.id_turnosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_entrada() As Date
            Get
                Return CType(Me(Me.tableComprobResSinHabit.fecha_entradaColumn),Date)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.fecha_entradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComprobResSinHabit.fecha_salidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_salida' de la tabla 'ComprobResSinHabit' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobResSinHabit.fecha_salidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobResSinHabit.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'ComprobResSinHabit' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobResSinHabit.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property casa_docente() As String
            Get
                Return CType(Me(Me.tableComprobResSinHabit.casa_docenteColumn),String)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.casa_docenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tel_casa() As String
            Get
                Try 
                    Return CType(Me(Me.tableComprobResSinHabit.tel_casaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tel_casa' de la tabla 'ComprobResSinHabit' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComprobResSinHabit.tel_casaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dom_casa() As String
            Get
                Return CType(Me(Me.tableComprobResSinHabit.dom_casaColumn),String)
            End Get
            Set
                Me(Me.tableComprobResSinHabit.dom_casaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tableComprobResSinHabit.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tableComprobResSinHabit.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tableComprobResSinHabit.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tableComprobResSinHabit.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_salidaNull() As Boolean
            Return Me.IsNull(Me.tableComprobResSinHabit.fecha_salidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_salidaNull()
            Me(Me.tableComprobResSinHabit.fecha_salidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tableComprobResSinHabit.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tableComprobResSinHabit.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istel_casaNull() As Boolean
            Return Me.IsNull(Me.tableComprobResSinHabit.tel_casaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settel_casaNull()
            Me(Me.tableComprobResSinHabit.tel_casaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GestionRow
        Inherits Global.System.Data.DataRow
        
        Private tableGestion As GestionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGestion = CType(Me.Table,GestionDataTable)
        End Sub
        
    End Class
    
End Class
