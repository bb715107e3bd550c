Option Strict Off
Option Explicit On

Partial Public Class ContableDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IGGDDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjurisdicciNull()
            Me(Me.tableIGGDD.jurisdicciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclave_presNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.clave_presColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclave_presNull()
            Me(Me.tableIGGDD.clave_presColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableIGGDD.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docuNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.tipo_docuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docuNull()
            Me(Me.tableIGGDD.tipo_docuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdocumentoNull()
            Me(Me.tableIGGDD.documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimp_cuotaNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.imp_cuotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimp_cuotaNull()
            Me(Me.tableIGGDD.imp_cuotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssignoNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.signoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsignoNull()
            Me(Me.tableIGGDD.signoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableIGGDD.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsasociacionNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.asociacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetasociacionNull()
            Me(Me.tableIGGDD.asociacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrellenoNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.rellenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrellenoNull()
            Me(Me.tableIGGDD.rellenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issitu_revisNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.situ_revisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsitu_revisNull()
            Me(Me.tableIGGDD.situ_revisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrelleno1Null() As Boolean
            Return Me.IsNull(Me.tableIGGDD.relleno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrelleno1Null()
            Me(Me.tableIGGDD.relleno1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MayorAsociadoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMayorAsociado As MayorAsociadoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMayorAsociado = CType(Me.Table,MayorAsociadoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.haberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dom() As String
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.domColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dom' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.domColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableMayorAsociado.dniColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dni' de la tabla 'MayorAsociado' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMayorAsociado.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableMayorAsociado.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableMayorAsociado.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_op_int() As UInteger
            Get
                Return CType(Me(Me.tableMayorAsociado.id_op_intColumn),UInteger)
            End Get
            Set
                Me(Me.tableMayorAsociado.id_op_intColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnyaNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.nyaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnyaNull()
            Me(Me.tableMayorAsociado.nyaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableMayorAsociado.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebeNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.debeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tableMayorAsociado.debeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshaberNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.haberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethaberNull()
            Me(Me.tableMayorAsociado.haberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tableMayorAsociado.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomNull()
            Me(Me.tableMayorAsociado.domColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdniNull() As Boolean
            Return Me.IsNull(Me.tableMayorAsociado.dniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdniNull()
            Me(Me.tableMayorAsociado.dniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class recibosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerecibos As recibosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecibos = CType(Me.Table,recibosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_recibo() As UInteger
            Get
                Return CType(Me(Me.tablerecibos.id_reciboColumn),UInteger)
            End Get
            Set
                Me(Me.tablerecibos.id_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_recibo() As String
            Get
                Return CType(Me(Me.tablerecibos.num_reciboColumn),String)
            End Get
            Set
                Me(Me.tablerecibos.num_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablerecibos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablerecibos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerecibos.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibos.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'recibos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tablerecibos.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tablerecibos.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tablerecibos.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tablerecibos.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tablerecibos.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class recibos_lineasRow
        Inherits Global.System.Data.DataRow
        
        Private tablerecibos_lineas As recibos_lineasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerecibos_lineas = CType(Me.Table,recibos_lineasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lnrecibos() As UInteger
            Get
                Return CType(Me(Me.tablerecibos_lineas.id_lnrecibosColumn),UInteger)
            End Get
            Set
                Me(Me.tablerecibos_lineas.id_lnrecibosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibos_lineas.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'recibos_lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos_lineas.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerecibos_lineas.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'recibos_lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos_lineas.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_recibo() As UInteger
            Get
                Return CType(Me(Me.tablerecibos_lineas.id_reciboColumn),UInteger)
            End Get
            Set
                Me(Me.tablerecibos_lineas.id_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tablerecibos_lineas.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'recibos_lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos_lineas.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerecibos_lineas.vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'recibos_lineas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerecibos_lineas.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tablerecibos_lineas.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tablerecibos_lineas.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tablerecibos_lineas.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tablerecibos_lineas.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tablerecibos_lineas.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tablerecibos_lineas.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tablerecibos_lineas.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tablerecibos_lineas.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sucursalesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesucursales As sucursalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesucursales = CType(Me.Table,sucursalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tablesucursales.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tablesucursales.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tablesucursales.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'sucursales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesucursales.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tablesucursales.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tablesucursales.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettransferenciaRows() As transferenciaRow()
            If (Me.Table.ChildRelations("sucursales_transferencia") Is Nothing) Then
                Return New transferenciaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("sucursales_transferencia")),transferenciaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ReciboReinteCertiRow
        Inherits Global.System.Data.DataRow
        
        Private tableReciboReinteCerti As ReciboReinteCertiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReciboReinteCerti = CType(Me.Table,ReciboReinteCertiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableReciboReinteCerti.nyaColumn),String)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableReciboReinteCerti.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_recibo() As UInteger
            Get
                Return CType(Me(Me.tableReciboReinteCerti.id_reciboColumn),UInteger)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.id_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableReciboReinteCerti.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_recibo() As String
            Get
                Return CType(Me(Me.tableReciboReinteCerti.num_reciboColumn),String)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.num_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableReciboReinteCerti.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'ReciboReinteCerti' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReciboReinteCerti.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReciboReinteCerti.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'ReciboReinteCerti' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReciboReinteCerti.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableReciboReinteCerti.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anulado() As ULong
            Get
                Return CType(Me(Me.tableReciboReinteCerti.anuladoColumn),ULong)
            End Get
            Set
                Me(Me.tableReciboReinteCerti.anuladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableReciboReinteCerti.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableReciboReinteCerti.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableReciboReinteCerti.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableReciboReinteCerti.importeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class transferenciaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletransferencia As transferenciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletransferencia = CType(Me.Table,transferenciaDataTable)
        End Sub
        
    End Class
    
End Class
