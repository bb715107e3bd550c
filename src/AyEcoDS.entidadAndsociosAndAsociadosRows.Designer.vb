Option Strict Off
Option Explicit On

Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class entidadRow
        Inherits Global.System.Data.DataRow
        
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
    Public Class sociosRow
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
        Public Property sueldo() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesocios.sueldoColumn),Double)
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
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tablesocios.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tablesocios.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat_afiliados() As Short
            Get
                Return CType(Me(Me.tablesocios.id_cat_afiliadosColumn),Short)
            End Get
            Set
                Me(Me.tablesocios.id_cat_afiliadosColumn) = value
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AsociadosRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsociados As AsociadosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsociados = CType(Me.Table,AsociadosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_socio() As UInteger
            Get
                Return CType(Me(Me.tableAsociados.id_socioColumn),UInteger)
            End Get
            Set
                Me(Me.tableAsociados.id_socioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legajo() As UInteger
            Get
                Return CType(Me(Me.tableAsociados.legajoColumn),UInteger)
            End Get
            Set
                Me(Me.tableAsociados.legajoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_ing() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.fecha_ingColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_ing' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.fecha_ingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issb() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.issbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'issb' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.issbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sueldo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.sueldoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sueldo' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.sueldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.cargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cargo' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.cargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imp_gcias() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.imp_gciasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_gcias' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.imp_gciasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caja_aho() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.caja_ahoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'caja_aho' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.caja_ahoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bloqueado() As String
            Get
                Return CType(Me(Me.tableAsociados.bloqueadoColumn),String)
            End Get
            Set
                Me(Me.tableAsociados.bloqueadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableAsociados.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableAsociados.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat_afiliados() As Short
            Get
                Return CType(Me(Me.tableAsociados.id_cat_afiliadosColumn),Short)
            End Get
            Set
                Me(Me.tableAsociados.id_cat_afiliadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuil() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.cuilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuil' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.cuilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableAsociados.nyaColumn),String)
            End Get
            Set
                Me(Me.tableAsociados.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estcivil() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.estcivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estcivil' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.estcivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sexo' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.domColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dom' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.domColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telefono' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechnac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.fechnacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechnac' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.fechnacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableAsociados.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableAsociados.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.tipo_docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_doc' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.tipo_docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mail' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grupsang() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.grupsangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'grupsang' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.grupsangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAsociados.fotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'foto' de la tabla 'Asociados' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsociados.fotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_localidad() As Short
            Get
                Return CType(Me(Me.tableAsociados.id_localidadColumn),Short)
            End Get
            Set
                Me(Me.tableAsociados.id_localidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Return CType(Me(Me.tableAsociados.nombreColumn),String)
            End Get
            Set
                Me(Me.tableAsociados.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cp() As Short
            Get
                Return CType(Me(Me.tableAsociados.cpColumn),Short)
            End Get
            Set
                Me(Me.tableAsociados.cpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_provincia() As Short
            Get
                Return CType(Me(Me.tableAsociados.id_provinciaColumn),Short)
            End Get
            Set
                Me(Me.tableAsociados.id_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom_provincia() As String
            Get
                Return CType(Me(Me.tableAsociados.nom_provinciaColumn),String)
            End Get
            Set
                Me(Me.tableAsociados.nom_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_pais() As Short
            Get
                Return CType(Me(Me.tableAsociados.id_paisColumn),Short)
            End Get
            Set
                Me(Me.tableAsociados.id_paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_ingNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.fecha_ingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_ingNull()
            Me(Me.tableAsociados.fecha_ingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsissbNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.issbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetissbNull()
            Me(Me.tableAsociados.issbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssueldoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.sueldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsueldoNull()
            Me(Me.tableAsociados.sueldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscargoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.cargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcargoNull()
            Me(Me.tableAsociados.cargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimp_gciasNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.imp_gciasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimp_gciasNull()
            Me(Me.tableAsociados.imp_gciasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscaja_ahoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.caja_ahoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcaja_ahoNull()
            Me(Me.tableAsociados.caja_ahoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuilNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.cuilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuilNull()
            Me(Me.tableAsociados.cuilColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
