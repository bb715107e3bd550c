Option Strict Off
Option Explicit On

Partial Public Class ArchivoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablas.descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion2' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.descripcion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableTablas.vencimientoColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'Tablas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablas.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_vencimientoNull() As Boolean
            Return Me.IsNull(Me.tableTablas.fecha_vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_vencimientoNull()
            Me(Me.tableTablas.fecha_vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lugarNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_lugarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lugarNull()
            Me(Me.tableTablas.id_lugarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_areaNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_areaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_areaNull()
            Me(Me.tableTablas.id_areaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_seccionNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_seccionNull()
            Me(Me.tableTablas.id_seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_temaNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_temaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_temaNull()
            Me(Me.tableTablas.id_temaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_subtemaNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_subtemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_subtemaNull()
            Me(Me.tableTablas.id_subtemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_sstemaNull() As Boolean
            Return Me.IsNull(Me.tableTablas.id_sstemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_sstemaNull()
            Me(Me.tableTablas.id_sstemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservNull() As Boolean
            Return Me.IsNull(Me.tableTablas.observColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservNull()
            Me(Me.tableTablas.observColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_tema1Null() As Boolean
            Return Me.IsNull(Me.tableTablas.id_tema1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_tema1Null()
            Me(Me.tableTablas.id_tema1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTablas.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableTablas.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_subtema1Null() As Boolean
            Return Me.IsNull(Me.tableTablas.id_subtema1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_subtema1Null()
            Me(Me.tableTablas.id_subtema1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion1Null() As Boolean
            Return Me.IsNull(Me.tableTablas.descripcion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion1Null()
            Me(Me.tableTablas.descripcion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_sstema1Null() As Boolean
            Return Me.IsNull(Me.tableTablas.id_sstema1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_sstema1Null()
            Me(Me.tableTablas.id_sstema1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion2Null() As Boolean
            Return Me.IsNull(Me.tableTablas.descripcion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion2Null()
            Me(Me.tableTablas.descripcion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tableTablas.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tableTablas.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lugarRow
        Inherits Global.System.Data.DataRow
        
        Private tablelugar As lugarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelugar = CType(Me.Table,lugarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lugar() As Short
            Get
                Return CType(Me(Me.tablelugar.id_lugarColumn),Short)
            End Get
            Set
                Me(Me.tablelugar.id_lugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estanteria() As Integer
            Get
                Return CType(Me(Me.tablelugar.estanteriaColumn),Integer)
            End Get
            Set
                Me(Me.tablelugar.estanteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property columna() As Integer
            Get
                Return CType(Me(Me.tablelugar.columnaColumn),Integer)
            End Get
            Set
                Me(Me.tablelugar.columnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fila() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelugar.filaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fila' de la tabla 'lugar' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelugar.filaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfilaNull() As Boolean
            Return Me.IsNull(Me.tablelugar.filaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfilaNull()
            Me(Me.tablelugar.filaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class usuarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableusuario As usuarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusuario = CType(Me.Table,usuarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_usuario() As Short
            Get
                Return CType(Me(Me.tableusuario.id_usuarioColumn),Short)
            End Get
            Set
                Me(Me.tableusuario.id_usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usuario() As String
            Get
                Return CType(Me(Me.tableusuario.usuarioColumn),String)
            End Get
            Set
                Me(Me.tableusuario.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableusuario.ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ip' de la tabla 'usuario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusuario.ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As Integer
            Get
                Return CType(Me(Me.tableusuario.id_entidadColumn),Integer)
            End Get
            Set
                Me(Me.tableusuario.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsipNull() As Boolean
            Return Me.IsNull(Me.tableusuario.ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetipNull()
            Me(Me.tableusuario.ipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TodoArchivoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTodoArchivo As TodoArchivoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTodoArchivo = CType(Me.Table,TodoArchivoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_desde() As Date
            Get
                Return CType(Me(Me.tableTodoArchivo.fecha_desdeColumn),Date)
            End Get
            Set
                Me(Me.tableTodoArchivo.fecha_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_hasta() As Date
            Get
                Return CType(Me(Me.tableTodoArchivo.fecha_hastaColumn),Date)
            End Get
            Set
                Me(Me.tableTodoArchivo.fecha_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_desde() As UInteger
            Get
                Return CType(Me(Me.tableTodoArchivo.nro_desdeColumn),UInteger)
            End Get
            Set
                Me(Me.tableTodoArchivo.nro_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_hasta() As UInteger
            Get
                Return CType(Me(Me.tableTodoArchivo.nro_hastaColumn),UInteger)
            End Get
            Set
                Me(Me.tableTodoArchivo.nro_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.fecha_vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha_vencimiento' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estanteria() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.estanteriaColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estanteria' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.estanteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property columna() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.columnaColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'columna' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.columnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fila() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.filaColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fila' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.filaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property posicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.posicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'posicion' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.posicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion1' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.descripcion1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion2' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.descripcion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion3' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.descripcion3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.descripcion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion4' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.descripcion4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property observ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.observColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'observ' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.observColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lugar() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.id_lugarColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_lugar' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.id_lugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_area() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.id_areaColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_area' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.id_areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_seccion() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableTodoArchivo.id_seccionColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_seccion' de la tabla 'TodoArchivo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTodoArchivo.id_seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_caja() As UInteger
            Get
                Return CType(Me(Me.tableTodoArchivo.nro_cajaColumn),UInteger)
            End Get
            Set
                Me(Me.tableTodoArchivo.nro_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_caja() As UInteger
            Get
                Return CType(Me(Me.tableTodoArchivo.id_cajaColumn),UInteger)
            End Get
            Set
                Me(Me.tableTodoArchivo.id_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfecha_vencimientoNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.fecha_vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfecha_vencimientoNull()
            Me(Me.tableTodoArchivo.fecha_vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableTodoArchivo.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestanteriaNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.estanteriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestanteriaNull()
            Me(Me.tableTodoArchivo.estanteriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolumnaNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.columnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolumnaNull()
            Me(Me.tableTodoArchivo.columnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfilaNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.filaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfilaNull()
            Me(Me.tableTodoArchivo.filaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposicionNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.posicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposicionNull()
            Me(Me.tableTodoArchivo.posicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion1Null() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.descripcion1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion1Null()
            Me(Me.tableTodoArchivo.descripcion1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion2Null() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.descripcion2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion2Null()
            Me(Me.tableTodoArchivo.descripcion2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion3Null() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.descripcion3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion3Null()
            Me(Me.tableTodoArchivo.descripcion3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdescripcion4Null() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.descripcion4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdescripcion4Null()
            Me(Me.tableTodoArchivo.descripcion4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.observColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservNull()
            Me(Me.tableTodoArchivo.observColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lugarNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.id_lugarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lugarNull()
            Me(Me.tableTodoArchivo.id_lugarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_areaNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.id_areaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_areaNull()
            Me(Me.tableTodoArchivo.id_areaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_seccionNull() As Boolean
            Return Me.IsNull(Me.tableTodoArchivo.id_seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_seccionNull()
            Me(Me.tableTodoArchivo.id_seccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class temaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As temaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As temaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
