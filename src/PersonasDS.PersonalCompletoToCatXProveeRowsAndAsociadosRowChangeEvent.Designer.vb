Option Strict Off
Option Explicit On

Partial Public Class PersonasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalCompletoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_ing() As Date
            Get
                Return CType(Me(Me.tablePersonalCompleto.fecha_ingColumn),Date)
            End Get
            Set
                Me(Me.tablePersonalCompleto.fecha_ingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_egre() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePersonalCompleto.fecha_egreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_egre' de la tabla 'PersonalCompleto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalCompleto.fecha_egreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalCompleto.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'PersonalCompleto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalCompleto.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalCompleto.tipo_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_doc' de la tabla 'PersonalCompleto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalCompleto.tipo_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tablePersonalCompleto.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tablePersonalCompleto.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomNull()
            Me(Me.tablePersonalCompleto.domColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tablePersonalCompleto.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechnacNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.fechnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechnacNull()
            Me(Me.tablePersonalCompleto.fechnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tablePersonalCompleto.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfotoNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfotoNull()
            Me(Me.tablePersonalCompleto.fotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_egreNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.fecha_egreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_egreNull()
            Me(Me.tablePersonalCompleto.fecha_egreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablePersonalCompleto.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tablePersonalCompleto.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tablePersonalCompleto.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class obrasocialRow
        Inherits Global.System.Data.DataRow
        
        Private tableobrasocial As obrasocialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableobrasocial = CType(Me.Table,obrasocialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_obrasocial() As UInteger
            Get
                Return CType(Me(Me.tableobrasocial.id_obrasocialColumn),UInteger)
            End Get
            Set
                Me(Me.tableobrasocial.id_obrasocialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableobrasocial.id_entidadColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_entidad' de la tabla 'obrasocial' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableobrasocial.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_entidadNull() As Boolean
            Return Me.IsNull(Me.tableobrasocial.id_entidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_entidadNull()
            Me(Me.tableobrasocial.id_entidadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sociosRow
        Inherits Global.System.Data.DataRow
        
        Private tablesocios As sociosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesocios = CType(Me.Table,sociosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_socio() As UInteger
            Get
                Return CType(Me(Me.tablesocios.id_socioColumn),UInteger)
            End Get
            Set
                Me(Me.tablesocios.id_socioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo() As UInteger
            Get
                Return CType(Me(Me.tablesocios.legajoColumn),UInteger)
            End Get
            Set
                Me(Me.tablesocios.legajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_ing() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesocios.fecha_ingColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_ing' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.fecha_ingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issb() As String
            Get
                Try 
                    Return CType(Me(Me.tablesocios.issbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'issb' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.issbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sueldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesocios.sueldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sueldo' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.sueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesocios.cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cargo' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imp_gcias() As String
            Get
                Try 
                    Return CType(Me(Me.tablesocios.imp_gciasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_gcias' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.imp_gciasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caja_aho() As String
            Get
                Try 
                    Return CType(Me(Me.tablesocios.caja_ahoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'caja_aho' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.caja_ahoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloqueado() As String
            Get
                Return CType(Me(Me.tablesocios.bloqueadoColumn),String)
            End Get
            Set
                Me(Me.tablesocios.bloqueadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesocios.cupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cupo' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.cupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jurisdiccion() As Short
            Get
                Try 
                    Return CType(Me(Me.tablesocios.jurisdiccionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'jurisdiccion' de la tabla 'socios' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesocios.jurisdiccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tablesocios.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tablesocios.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat_afiliados() As UShort
            Get
                Return CType(Me(Me.tablesocios.id_cat_afiliadosColumn),UShort)
            End Get
            Set
                Me(Me.tablesocios.id_cat_afiliadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cesesupl() As Date
            Get
                Return CType(Me(Me.tablesocios.cesesuplColumn),Date)
            End Get
            Set
                Me(Me.tablesocios.cesesuplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_ingNull() As Boolean
            Return Me.IsNull(Me.tablesocios.fecha_ingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_ingNull()
            Me(Me.tablesocios.fecha_ingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsissbNull() As Boolean
            Return Me.IsNull(Me.tablesocios.issbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetissbNull()
            Me(Me.tablesocios.issbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssueldoNull() As Boolean
            Return Me.IsNull(Me.tablesocios.sueldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsueldoNull()
            Me(Me.tablesocios.sueldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscargoNull() As Boolean
            Return Me.IsNull(Me.tablesocios.cargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcargoNull()
            Me(Me.tablesocios.cargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimp_gciasNull() As Boolean
            Return Me.IsNull(Me.tablesocios.imp_gciasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimp_gciasNull()
            Me(Me.tablesocios.imp_gciasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscaja_ahoNull() As Boolean
            Return Me.IsNull(Me.tablesocios.caja_ahoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcaja_ahoNull()
            Me(Me.tablesocios.caja_ahoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscupoNull() As Boolean
            Return Me.IsNull(Me.tablesocios.cupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcupoNull()
            Me(Me.tablesocios.cupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjurisdiccionNull() As Boolean
            Return Me.IsNull(Me.tablesocios.jurisdiccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjurisdiccionNull()
            Me(Me.tablesocios.jurisdiccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class particularesRow
        Inherits Global.System.Data.DataRow
        
        Private tableparticulares As particularesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparticulares = CType(Me.Table,particularesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_particular() As UInteger
            Get
                Return CType(Me(Me.tableparticulares.id_particularColumn),UInteger)
            End Get
            Set
                Me(Me.tableparticulares.id_particularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableparticulares.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableparticulares.id_entidadColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class provee_categoriasRow
        Inherits Global.System.Data.DataRow
        
        Private tableprovee_categorias As provee_categoriasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprovee_categorias = CType(Me.Table,provee_categoriasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_categoria() As UInteger
            Get
                Return CType(Me(Me.tableprovee_categorias.id_categoriaColumn),UInteger)
            End Get
            Set
                Me(Me.tableprovee_categorias.id_categoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableprovee_categorias.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableprovee_categorias.descripcionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class provee_categorias_proveeRow
        Inherits Global.System.Data.DataRow
        
        Private tableprovee_categorias_provee As provee_categorias_proveeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprovee_categorias_provee = CType(Me.Table,provee_categorias_proveeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_categoria() As UInteger
            Get
                Return CType(Me(Me.tableprovee_categorias_provee.id_categoriaColumn),UInteger)
            End Get
            Set
                Me(Me.tableprovee_categorias_provee.id_categoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Return CType(Me(Me.tableprovee_categorias_provee.id_provColumn),UInteger)
            End Get
            Set
                Me(Me.tableprovee_categorias_provee.id_provColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class proveedoresRow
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
        Public Property porcentaje() As Decimal
            Get
                Return CType(Me(Me.tableproveedores.porcentajeColumn),Decimal)
            End Get
            Set
                Me(Me.tableproveedores.porcentajeColumn) = value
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
        Public Property bloqueado() As Boolean
            Get
                Return CType(Me(Me.tableproveedores.bloqueadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableproveedores.bloqueadoColumn) = value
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
        Public Function IsfnombreNull() As Boolean
            Return Me.IsNull(Me.tableproveedores.fnombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnombreNull()
            Me(Me.tableproveedores.fnombreColumn) = Global.System.Convert.DBNull
        End Sub
        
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CatXProveeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCatXProvee As CatXProveeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCatXProvee = CType(Me.Table,CatXProveeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_categoria() As UInteger
            Get
                Return CType(Me(Me.tableCatXProvee.id_categoriaColumn),UInteger)
            End Get
            Set
                Me(Me.tableCatXProvee.id_categoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableCatXProvee.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableCatXProvee.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As Long
            Get
                Return CType(Me(Me.tableCatXProvee.id_provColumn),Long)
            End Get
            Set
                Me(Me.tableCatXProvee.id_provColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AsociadosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AsociadosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AsociadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AsociadosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
    End Class
    
End Class
