Partial Public Class ReportesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatosSocioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom_pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.nom_paisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom_pais' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.nom_paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableDatosSocio.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableDatosSocio.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porcentaje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.porcentajeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porcentaje' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.porcentajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo() As UInteger
            Get
                Return CType(Me(Me.tableDatosSocio.legajoColumn),UInteger)
            End Get
            Set
                Me(Me.tableDatosSocio.legajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cargo' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caja_aho() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.caja_ahoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'caja_aho' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.caja_ahoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloqueado() As String
            Get
                Return CType(Me(Me.tableDatosSocio.bloqueadoColumn),String)
            End Get
            Set
                Me(Me.tableDatosSocio.bloqueadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosSocio.descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion1' de la tabla 'DatosSocio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosSocio.descripcion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tableDatosSocio.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tableDatosSocio.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomNull()
            Me(Me.tableDatosSocio.domColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tableDatosSocio.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechnacNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.fechnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechnacNull()
            Me(Me.tableDatosSocio.fechnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tableDatosSocio.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tableDatosSocio.mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfotoNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfotoNull()
            Me(Me.tableDatosSocio.fotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableDatosSocio.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.cpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpNull()
            Me(Me.tableDatosSocio.cpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnom_paisNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.nom_paisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnom_paisNull()
            Me(Me.tableDatosSocio.nom_paisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableDatosSocio.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsporcentajeNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.porcentajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetporcentajeNull()
            Me(Me.tableDatosSocio.porcentajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscargoNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.cargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcargoNull()
            Me(Me.tableDatosSocio.cargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscaja_ahoNull() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.caja_ahoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcaja_ahoNull()
            Me(Me.tableDatosSocio.caja_ahoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion1Null() As Boolean
            Return Me.IsNull(Me.tableDatosSocio.descripcion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion1Null()
            Me(Me.tableDatosSocio.descripcion1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedicamVendidosRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicamVendidos As MedicamVendidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicamVendidos = CType(Me.Table,MedicamVendidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableMedicamVendidos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableMedicamVendidos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property laboratorio() As String
            Get
                Return CType(Me(Me.tableMedicamVendidos.laboratorioColumn),String)
            End Get
            Set
                Me(Me.tableMedicamVendidos.laboratorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableMedicamVendidos.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableMedicamVendidos.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tamano() As String
            Get
                Return CType(Me(Me.tableMedicamVendidos.tamanoColumn),String)
            End Get
            Set
                Me(Me.tableMedicamVendidos.tamanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant_vendido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedicamVendidos.cant_vendidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cant_vendido' de la tabla 'MedicamVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicamVendidos.cant_vendidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant_stock() As Long
            Get
                Return CType(Me(Me.tableMedicamVendidos.cant_stockColumn),Long)
            End Get
            Set
                Me(Me.tableMedicamVendidos.cant_stockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscant_vendidoNull() As Boolean
            Return Me.IsNull(Me.tableMedicamVendidos.cant_vendidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcant_vendidoNull()
            Me(Me.tableMedicamVendidos.cant_vendidoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RemitoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRemito As RemitoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemito = CType(Me.Table,RemitoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_remito() As UInteger
            Get
                Return CType(Me(Me.tableRemito.id_remitoColumn),UInteger)
            End Get
            Set
                Me(Me.tableRemito.id_remitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_remito() As String
            Get
                Return CType(Me(Me.tableRemito.num_remitoColumn),String)
            End Get
            Set
                Me(Me.tableRemito.num_remitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableRemito.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableRemito.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_linea() As UInteger
            Get
                Return CType(Me(Me.tableRemito.id_lineaColumn),UInteger)
            End Get
            Set
                Me(Me.tableRemito.id_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemito.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'Remito' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemito.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant() As Long
            Get
                Return CType(Me(Me.tableRemito.cantColumn),Long)
            End Get
            Set
                Me(Me.tableRemito.cantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio() As Decimal
            Get
                Return CType(Me(Me.tableRemito.precioColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemito.precioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property costo() As Decimal
            Get
                Return CType(Me(Me.tableRemito.costoColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemito.costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemito.cod_barColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_bar' de la tabla 'Remito' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemito.cod_barColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property destino() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemito.destinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'destino' de la tabla 'Remito' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemito.destinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prod() As UInteger
            Get
                Return CType(Me(Me.tableRemito.id_prodColumn),UInteger)
            End Get
            Set
                Me(Me.tableRemito.id_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property identif_dep() As UShort
            Get
                Return CType(Me(Me.tableRemito.identif_depColumn),UShort)
            End Get
            Set
                Me(Me.tableRemito.identif_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemito.descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion1' de la tabla 'Remito' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemito.descripcion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableRemito.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableRemito.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_barNull() As Boolean
            Return Me.IsNull(Me.tableRemito.cod_barColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_barNull()
            Me(Me.tableRemito.cod_barColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdestinoNull() As Boolean
            Return Me.IsNull(Me.tableRemito.destinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdestinoNull()
            Me(Me.tableRemito.destinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion1Null() As Boolean
            Return Me.IsNull(Me.tableRemito.descripcion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion1Null()
            Me(Me.tableRemito.descripcion1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FichaMedicamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFichaMedicamento As FichaMedicamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFichaMedicamento = CType(Me.Table,FichaMedicamentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Return CType(Me(Me.tableFichaMedicamento.estadoColumn),String)
            End Get
            Set
                Me(Me.tableFichaMedicamento.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant() As Long
            Get
                Return CType(Me(Me.tableFichaMedicamento.cantColumn),Long)
            End Get
            Set
                Me(Me.tableFichaMedicamento.cantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFichaMedicamento.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'FichaMedicamento' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaMedicamento.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableFichaMedicamento.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableFichaMedicamento.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaMedicamento.precioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'precio' de la tabla 'FichaMedicamento' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaMedicamento.precioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_factura() As String
            Get
                Return CType(Me(Me.tableFichaMedicamento.nro_facturaColumn),String)
            End Get
            Set
                Me(Me.tableFichaMedicamento.nro_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableFichaMedicamento.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaNull()
            Me(Me.tableFichaMedicamento.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprecioNull() As Boolean
            Return Me.IsNull(Me.tableFichaMedicamento.precioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprecioNull()
            Me(Me.tableFichaMedicamento.precioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EstadoSubsidiosRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstadoSubsidios As EstadoSubsidiosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstadoSubsidios = CType(Me.Table,EstadoSubsidiosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property asociado() As String
            Get
                Return CType(Me(Me.tableEstadoSubsidios.asociadoColumn),String)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.asociadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableEstadoSubsidios.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tip_parentesco() As String
            Get
                Return CType(Me(Me.tableEstadoSubsidios.tip_parentescoColumn),String)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.tip_parentescoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beneficiario() As String
            Get
                Return CType(Me(Me.tableEstadoSubsidios.beneficiarioColumn),String)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.beneficiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_presentacion() As Date
            Get
                Return CType(Me(Me.tableEstadoSubsidios.fecha_presentacionColumn),Date)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.fecha_presentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableEstadoSubsidios.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableEstadoSubsidios.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoSubsidios.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'EstadoSubsidios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoSubsidios.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstadoSubsidios.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'EstadoSubsidios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstadoSubsidios.haberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
