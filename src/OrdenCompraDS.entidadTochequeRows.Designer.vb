Option Strict Off
Option Explicit On

Partial Public Class OrdenCompraDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class entidadRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grupsang() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.grupsangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupsang' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.grupsangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableentidad.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableentidad.fotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'foto' de la tabla 'entidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableentidad.fotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_localidad() As UShort
            Get
                Return CType(Me(Me.tableentidad.id_localidadColumn),UShort)
            End Get
            Set
                Me(Me.tableentidad.id_localidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo() As UInteger
            Get
                Return CType(Me(Me.tableentidad.legajoColumn),UInteger)
            End Get
            Set
                Me(Me.tableentidad.legajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tableentidad.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tableentidad.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tableentidad.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tableentidad.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tableentidad.domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomNull()
            Me(Me.tableentidad.domColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tableentidad.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tableentidad.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechnacNull() As Boolean
            Return Me.IsNull(Me.tableentidad.fechnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechnacNull()
            Me(Me.tableentidad.fechnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tableentidad.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tableentidad.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tableentidad.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tableentidad.mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrupsangNull() As Boolean
            Return Me.IsNull(Me.tableentidad.grupsangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrupsangNull()
            Me(Me.tableentidad.grupsangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservNull() As Boolean
            Return Me.IsNull(Me.tableentidad.observColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservNull()
            Me(Me.tableentidad.observColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tableentidad.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tableentidad.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfotoNull() As Boolean
            Return Me.IsNull(Me.tableentidad.fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfotoNull()
            Me(Me.tableentidad.fotoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class proveedoresRow
        Inherits Global.System.Data.DataRow
        
        Private tableproveedores As proveedoresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproveedores = CType(Me.Table,proveedoresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Return CType(Me(Me.tableproveedores.id_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableproveedores.id_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property condimpgan() As String
            Get
                Try 
                    Return CType(Me(Me.tableproveedores.condimpganColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'condimpgan' de la tabla 'proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproveedores.condimpganColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo_prov() As UInteger
            Get
                Return CType(Me(Me.tableproveedores.legajo_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableproveedores.legajo_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property financiacion() As String
            Get
                Return CType(Me(Me.tableproveedores.financiacionColumn),String)
            End Get
            Set
                Me(Me.tableproveedores.financiacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dgr() As String
            Get
                Try 
                    Return CType(Me(Me.tableproveedores.dgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dgr' de la tabla 'proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproveedores.dgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableproveedores.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableproveedores.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_iva() As UInteger
            Get
                Return CType(Me(Me.tableproveedores.id_ivaColumn),UInteger)
            End Get
            Set
                Me(Me.tableproveedores.id_ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fnombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableproveedores.fnombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fnombre' de la tabla 'proveedores' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproveedores.fnombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentaje() As Decimal
            Get
                Return CType(Me(Me.tableproveedores.porcentajeColumn),Decimal)
            End Get
            Set
                Me(Me.tableproveedores.porcentajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscondimpganNull() As Boolean
            Return Me.IsNull(Me.tableproveedores.condimpganColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcondimpganNull()
            Me(Me.tableproveedores.condimpganColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdgrNull() As Boolean
            Return Me.IsNull(Me.tableproveedores.dgrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdgrNull()
            Me(Me.tableproveedores.dgrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnombreNull() As Boolean
            Return Me.IsNull(Me.tableproveedores.fnombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnombreNull()
            Me(Me.tableproveedores.fnombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class opcionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableopciones As opcionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableopciones = CType(Me.Table,opcionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_opciones() As UShort
            Get
                Return CType(Me(Me.tableopciones.id_opcionesColumn),UShort)
            End Get
            Set
                Me(Me.tableopciones.id_opcionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableopciones.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableopciones.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciones.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor' de la tabla 'opciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciones.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableopciones.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableopciones.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Vista_ordencompraRow
        Inherits Global.System.Data.DataRow
        
        Private tableVista_ordencompra As Vista_ordencompraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVista_ordencompra = CType(Me.Table,Vista_ordencompraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_op() As UInteger
            Get
                Return CType(Me(Me.tableVista_ordencompra.id_opColumn),UInteger)
            End Get
            Set
                Me(Me.tableVista_ordencompra.id_opColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_orden() As UInteger
            Get
                Return CType(Me(Me.tableVista_ordencompra.nro_ordenColumn),UInteger)
            End Get
            Set
                Me(Me.tableVista_ordencompra.nro_ordenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableVista_ordencompra.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableVista_ordencompra.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableVista_ordencompra.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableVista_ordencompra.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuotas() As Byte
            Get
                Return CType(Me(Me.tableVista_ordencompra.cuotasColumn),Byte)
            End Get
            Set
                Me(Me.tableVista_ordencompra.cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Return CType(Me(Me.tableVista_ordencompra.totalColumn),Decimal)
            End Get
            Set
                Me(Me.tableVista_ordencompra.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Return CType(Me(Me.tableVista_ordencompra.id_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableVista_ordencompra.id_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_orden_pago() As UInteger
            Get
                Return CType(Me(Me.tableVista_ordencompra.id_orden_pagoColumn),UInteger)
            End Get
            Set
                Me(Me.tableVista_ordencompra.id_orden_pagoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ordenpago_ordencompraRow
        Inherits Global.System.Data.DataRow
        
        Private tableordenpago_ordencompra As ordenpago_ordencompraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordenpago_ordencompra = CType(Me.Table,ordenpago_ordencompraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_orden_pago() As UInteger
            Get
                Return CType(Me(Me.tableordenpago_ordencompra.id_orden_pagoColumn),UInteger)
            End Get
            Set
                Me(Me.tableordenpago_ordencompra.id_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_op() As UInteger
            Get
                Return CType(Me(Me.tableordenpago_ordencompra.id_opColumn),UInteger)
            End Get
            Set
                Me(Me.tableordenpago_ordencompra.id_opColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ordenpagoRow
        Inherits Global.System.Data.DataRow
        
        Private tableordenpago As ordenpagoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordenpago = CType(Me.Table,ordenpagoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_orden_pago() As UInteger
            Get
                Return CType(Me(Me.tableordenpago.id_orden_pagoColumn),UInteger)
            End Get
            Set
                Me(Me.tableordenpago.id_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_orden_pago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordenpago.nro_orden_pagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_orden_pago' de la tabla 'ordenpago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordenpago.nro_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableordenpago.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableordenpago.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monto() As Decimal
            Get
                Return CType(Me(Me.tableordenpago.montoColumn),Decimal)
            End Get
            Set
                Me(Me.tableordenpago.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retencion() As Decimal
            Get
                Return CType(Me(Me.tableordenpago.retencionColumn),Decimal)
            End Get
            Set
                Me(Me.tableordenpago.retencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adicional() As Decimal
            Get
                Return CType(Me(Me.tableordenpago.adicionalColumn),Decimal)
            End Get
            Set
                Me(Me.tableordenpago.adicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableordenpago.id_provColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_prov' de la tabla 'ordenpago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordenpago.id_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_orden_pagoNull() As Boolean
            Return Me.IsNull(Me.tableordenpago.nro_orden_pagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_orden_pagoNull()
            Me(Me.tableordenpago.nro_orden_pagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_provNull() As Boolean
            Return Me.IsNull(Me.tableordenpago.id_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_provNull()
            Me(Me.tableordenpago.id_provColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ordencompraRow
        Inherits Global.System.Data.DataRow
        
        Private tableordencompra As ordencompraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordencompra = CType(Me.Table,ordencompraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_op() As UInteger
            Get
                Return CType(Me(Me.tableordencompra.id_opColumn),UInteger)
            End Get
            Set
                Me(Me.tableordencompra.id_opColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_orden() As UInteger
            Get
                Return CType(Me(Me.tableordencompra.nro_ordenColumn),UInteger)
            End Get
            Set
                Me(Me.tableordencompra.nro_ordenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableordencompra.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableordencompra.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableordencompra.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableordencompra.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuota() As Byte
            Get
                Return CType(Me(Me.tableordencompra.cuotaColumn),Byte)
            End Get
            Set
                Me(Me.tableordencompra.cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuotas() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableordencompra.nro_cuotasColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_cuotas' de la tabla 'ordencompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordencompra.nro_cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Return CType(Me(Me.tableordencompra.totalColumn),Decimal)
            End Get
            Set
                Me(Me.tableordencompra.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property altaecom() As Boolean
            Get
                Return CType(Me(Me.tableordencompra.altaecomColumn),Boolean)
            End Get
            Set
                Me(Me.tableordencompra.altaecomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tableordencompra.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tableordencompra.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Return CType(Me(Me.tableordencompra.id_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableordencompra.id_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableordencompra.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableordencompra.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_cuotasNull() As Boolean
            Return Me.IsNull(Me.tableordencompra.nro_cuotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_cuotasNull()
            Me(Me.tableordencompra.nro_cuotasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class chequeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecheque As chequeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecheque = CType(Me.Table,chequeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_orden_pago() As UInteger
            Get
                Return CType(Me(Me.tablecheque.id_orden_pagoColumn),UInteger)
            End Get
            Set
                Me(Me.tablecheque.id_orden_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cheque_tipo() As UShort
            Get
                Return CType(Me(Me.tablecheque.id_cheque_tipoColumn),UShort)
            End Get
            Set
                Me(Me.tablecheque.id_cheque_tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecheque.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'cheque' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecheque.fechaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
