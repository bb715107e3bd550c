Partial Public Class ReportesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstadoAyEconomicaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tableEstadoAyEconomica.debeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshaberNull() As Boolean
            Return Me.IsNull(Me.tableEstadoAyEconomica.haberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethaberNull()
            Me(Me.tableEstadoAyEconomica.haberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CarnetRow
        Inherits Global.System.Data.DataRow
        
        Private tableCarnet As CarnetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCarnet = CType(Me.Table,CarnetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuil() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.cuilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuil' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.cuilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableCarnet.nyaColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estcivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.estcivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estcivil' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.estcivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Return CType(Me(Me.tableCarnet.sexoColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechnac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.fechnacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechnac' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.fechnacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableCarnet.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableCarnet.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.tipo_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_doc' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.tipo_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.fotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'foto' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.fotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Return CType(Me(Me.tableCarnet.nombreColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom_provincia() As String
            Get
                Return CType(Me(Me.tableCarnet.nom_provinciaColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.nom_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_nya() As String
            Get
                Return CType(Me(Me.tableCarnet.soc_nyaColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.soc_nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_dni() As UInteger
            Get
                Return CType(Me(Me.tableCarnet.soc_dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableCarnet.soc_dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_sexo() As String
            Get
                Return CType(Me(Me.tableCarnet.soc_sexoColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.soc_sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_fnac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.soc_fnacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'soc_fnac' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.soc_fnacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_tipodoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.soc_tipodocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'soc_tipodoc' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.soc_tipodocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCarnet.soc_fotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'soc_foto' de la tabla 'Carnet' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnet.soc_fotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_prov() As String
            Get
                Return CType(Me(Me.tableCarnet.soc_provColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.soc_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_localidad() As String
            Get
                Return CType(Me(Me.tableCarnet.soc_localidadColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.soc_localidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property soc_legajo() As UInteger
            Get
                Return CType(Me(Me.tableCarnet.soc_legajoColumn),UInteger)
            End Get
            Set
                Me(Me.tableCarnet.soc_legajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableCarnet.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableCarnet.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property presi() As String
            Get
                Return CType(Me(Me.tableCarnet.presiColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.presiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tip_parentesco() As String
            Get
                Return CType(Me(Me.tableCarnet.tip_parentescoColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.tip_parentescoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property barras() As String
            Get
                Return CType(Me(Me.tableCarnet.barrasColumn),String)
            End Get
            Set
                Me(Me.tableCarnet.barrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tableCarnet.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tableCarnet.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechnacNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.fechnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechnacNull()
            Me(Me.tableCarnet.fechnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tableCarnet.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfotoNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfotoNull()
            Me(Me.tableCarnet.fotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issoc_fnacNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.soc_fnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsoc_fnacNull()
            Me(Me.tableCarnet.soc_fnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issoc_tipodocNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.soc_tipodocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsoc_tipodocNull()
            Me(Me.tableCarnet.soc_tipodocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issoc_fotoNull() As Boolean
            Return Me.IsNull(Me.tableCarnet.soc_fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsoc_fotoNull()
            Me(Me.tableCarnet.soc_fotoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AutorizacionDescuentoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAutorizacionDescuento As AutorizacionDescuentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAutorizacionDescuento = CType(Me.Table,AutorizacionDescuentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutorizacionDescuento.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'AutorizacionDescuento' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableAutorizacionDescuento.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autorizado() As String
            Get
                Return CType(Me(Me.tableAutorizacionDescuento.autorizadoColumn),String)
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.autorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monto() As Decimal
            Get
                Return CType(Me(Me.tableAutorizacionDescuento.montoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutorizacionDescuento.detalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'detalle' de la tabla 'AutorizacionDescuento' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.detalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_op_int() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableAutorizacionDescuento.id_op_intColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_op_int' de la tabla 'AutorizacionDescuento' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.id_op_intColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ent_autorizante() As String
            Get
                Return CType(Me(Me.tableAutorizacionDescuento.ent_autorizanteColumn),String)
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.ent_autorizanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuotas() As String
            Get
                Return CType(Me(Me.tableAutorizacionDescuento.cuotasColumn),String)
            End Get
            Set
                Me(Me.tableAutorizacionDescuento.cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableAutorizacionDescuento.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tableAutorizacionDescuento.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetalleNull() As Boolean
            Return Me.IsNull(Me.tableAutorizacionDescuento.detalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetalleNull()
            Me(Me.tableAutorizacionDescuento.detalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_op_intNull() As Boolean
            Return Me.IsNull(Me.tableAutorizacionDescuento.id_op_intColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_op_intNull()
            Me(Me.tableAutorizacionDescuento.id_op_intColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EtiquetaRow
        Inherits Global.System.Data.DataRow
        
        Private tableEtiqueta As EtiquetaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiqueta = CType(Me.Table,EtiquetaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrip() As String
            Get
                Return CType(Me(Me.tableEtiqueta.descripColumn),String)
            End Get
            Set
                Me(Me.tableEtiqueta.descripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca() As String
            Get
                Return CType(Me(Me.tableEtiqueta.marcaColumn),String)
            End Get
            Set
                Me(Me.tableEtiqueta.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiqueta.cod_barColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_bar' de la tabla 'Etiqueta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiqueta.cod_barColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrip2() As String
            Get
                Return CType(Me(Me.tableEtiqueta.descrip2Column),String)
            End Get
            Set
                Me(Me.tableEtiqueta.descrip2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca2() As String
            Get
                Return CType(Me(Me.tableEtiqueta.marca2Column),String)
            End Get
            Set
                Me(Me.tableEtiqueta.marca2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_bar2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiqueta.cod_bar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_bar2' de la tabla 'Etiqueta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiqueta.cod_bar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property barras() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiqueta.barrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'barras' de la tabla 'Etiqueta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiqueta.barrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property barras2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiqueta.barras2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'barras2' de la tabla 'Etiqueta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiqueta.barras2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio() As Decimal
            Get
                Return CType(Me(Me.tableEtiqueta.precioColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiqueta.precioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio2() As Decimal
            Get
                Return CType(Me(Me.tableEtiqueta.precio2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiqueta.precio2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_barNull() As Boolean
            Return Me.IsNull(Me.tableEtiqueta.cod_barColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_barNull()
            Me(Me.tableEtiqueta.cod_barColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_bar2Null() As Boolean
            Return Me.IsNull(Me.tableEtiqueta.cod_bar2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_bar2Null()
            Me(Me.tableEtiqueta.cod_bar2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbarrasNull() As Boolean
            Return Me.IsNull(Me.tableEtiqueta.barrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbarrasNull()
            Me(Me.tableEtiqueta.barrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbarras2Null() As Boolean
            Return Me.IsNull(Me.tableEtiqueta.barras2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbarras2Null()
            Me(Me.tableEtiqueta.barras2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PlanillaDeCaja2Row
        Inherits Global.System.Data.DataRow
        
        Private tablePlanillaDeCaja2 As PlanillaDeCaja2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanillaDeCaja2 = CType(Me.Table,PlanillaDeCaja2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablePlanillaDeCaja2.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tablePlanillaDeCaja2.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja2.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'PlanillaDeCaja2' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja2.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'PlanillaDeCaja2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja2.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'PlanillaDeCaja2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanillaDeCaja2.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'PlanillaDeCaja2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanillaDeCaja2.haberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
