Option Strict Off
Option Explicit On

Partial Public Class Reportes2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GestionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableGestion.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tableGestion.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tableGestion.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGestion.vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vencimiento' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.cargadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cargado' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.cargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ecom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.ecomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ecom' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.ecomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.chColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ch' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.chColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property caja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.cajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'caja' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuotaSoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.cuotaSocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuotaSoc' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.cuotaSocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saldoante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGestion.saldoanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saldoante' de la tabla 'Gestion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGestion.saldoanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableGestion.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tableGestion.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvencimientoNull() As Boolean
            Return Me.IsNull(Me.tableGestion.vencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvencimientoNull()
            Me(Me.tableGestion.vencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscargadoNull() As Boolean
            Return Me.IsNull(Me.tableGestion.cargadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcargadoNull()
            Me(Me.tableGestion.cargadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsecomNull() As Boolean
            Return Me.IsNull(Me.tableGestion.ecomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetecomNull()
            Me(Me.tableGestion.ecomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschNull() As Boolean
            Return Me.IsNull(Me.tableGestion.chColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchNull()
            Me(Me.tableGestion.chColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscajaNull() As Boolean
            Return Me.IsNull(Me.tableGestion.cajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcajaNull()
            Me(Me.tableGestion.cajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuotaSocNull() As Boolean
            Return Me.IsNull(Me.tableGestion.cuotaSocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuotaSocNull()
            Me(Me.tableGestion.cuotaSocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssaldoanteNull() As Boolean
            Return Me.IsNull(Me.tableGestion.saldoanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsaldoanteNull()
            Me(Me.tableGestion.saldoanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DelegacionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableDelegaciones As DelegacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDelegaciones = CType(Me.Table,DelegacionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property saldo() As Decimal
            Get
                Return CType(Me(Me.tableDelegaciones.saldoColumn),Decimal)
            End Get
            Set
                Me(Me.tableDelegaciones.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDelegaciones.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'Delegaciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelegaciones.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableDelegaciones.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableDelegaciones.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableDelegaciones.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tableDelegaciones.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gastosRow
        Inherits Global.System.Data.DataRow
        
        Private tablegastos As gastosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegastos = CType(Me.Table,gastosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablegastos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablegastos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fnombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablegastos.fnombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fnombre' de la tabla 'gastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegastos.fnombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablegastos.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'gastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegastos.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_comprobante() As String
            Get
                Return CType(Me(Me.tablegastos.nro_comprobanteColumn),String)
            End Get
            Set
                Me(Me.tablegastos.nro_comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegastos.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'gastos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegastos.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usuario() As String
            Get
                Return CType(Me(Me.tablegastos.usuarioColumn),String)
            End Get
            Set
                Me(Me.tablegastos.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta() As String
            Get
                Return CType(Me(Me.tablegastos.cuentaColumn),String)
            End Get
            Set
                Me(Me.tablegastos.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnombreNull() As Boolean
            Return Me.IsNull(Me.tablegastos.fnombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnombreNull()
            Me(Me.tablegastos.fnombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tablegastos.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tablegastos.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebeNull() As Boolean
            Return Me.IsNull(Me.tablegastos.debeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tablegastos.debeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class gastosbiRow
        Inherits Global.System.Data.DataRow
        
        Private tablegastosbi As gastosbiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablegastosbi = CType(Me.Table,gastosbiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta() As UInteger
            Get
                Return CType(Me(Me.tablegastosbi.cuentaColumn),UInteger)
            End Get
            Set
                Me(Me.tablegastosbi.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablegastosbi.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablegastosbi.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablegastosbi.montoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'monto' de la tabla 'gastosbi' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegastosbi.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablegastosbi.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablegastosbi.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tablegastosbi.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tablegastosbi.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tablegastosbi.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'gastosbi' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablegastosbi.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmontoNull() As Boolean
            Return Me.IsNull(Me.tablegastosbi.montoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmontoNull()
            Me(Me.tablegastosbi.montoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tablegastosbi.sucursalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsucursalNull()
            Me(Me.tablegastosbi.sucursalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Desc_x_CAhorroRow
        Inherits Global.System.Data.DataRow
        
        Private tableDesc_x_CAhorro As Desc_x_CAhorroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDesc_x_CAhorro = CType(Me.Table,Desc_x_CAhorroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableDesc_x_CAhorro.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableDesc_x_CAhorro.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableDesc_x_CAhorro.nyaColumn),String)
            End Get
            Set
                Me(Me.tableDesc_x_CAhorro.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableDesc_x_CAhorro.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableDesc_x_CAhorro.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDesc_x_CAhorro.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'total' de la tabla 'Desc x CAhorro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesc_x_CAhorro.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableDesc_x_CAhorro.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableDesc_x_CAhorro.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableDesc_x_CAhorro.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tableDesc_x_CAhorro.totalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OpRefinanciadasRow
        Inherits Global.System.Data.DataRow
        
        Private tableOpRefinanciadas As OpRefinanciadasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpRefinanciadas = CType(Me.Table,OpRefinanciadasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_recibo() As String
            Get
                Return CType(Me(Me.tableOpRefinanciadas.num_reciboColumn),String)
            End Get
            Set
                Me(Me.tableOpRefinanciadas.num_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableOpRefinanciadas.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableOpRefinanciadas.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableOpRefinanciadas.nyaColumn),String)
            End Get
            Set
                Me(Me.tableOpRefinanciadas.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableOpRefinanciadas.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableOpRefinanciadas.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOpRefinanciadas.importeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'OpRefinanciadas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpRefinanciadas.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_recibo() As UInteger
            Get
                Return CType(Me(Me.tableOpRefinanciadas.id_reciboColumn),UInteger)
            End Get
            Set
                Me(Me.tableOpRefinanciadas.id_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpRefinanciadas.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'OpRefinanciadas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpRefinanciadas.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableOpRefinanciadas.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableOpRefinanciadas.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableOpRefinanciadas.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableOpRefinanciadas.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AyudaRefinanciacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyudaRefinanciacion As AyudaRefinanciacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyudaRefinanciacion = CType(Me.Table,AyudaRefinanciacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_int_saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAyudaRefinanciacion.porc_int_saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_int_saldo' de la tabla 'AyudaRefinanciacion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.porc_int_saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return CType(Me(Me.tableAyudaRefinanciacion.importeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_ayuda() As String
            Get
                Try 
                    Return CType(Me(Me.tableAyudaRefinanciacion.nro_ayudaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_ayuda' de la tabla 'AyudaRefinanciacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.nro_ayudaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuota() As UInteger
            Get
                Return CType(Me(Me.tableAyudaRefinanciacion.nro_cuotaColumn),UInteger)
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.nro_cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importeCuo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAyudaRefinanciacion.importeCuoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importeCuo' de la tabla 'AyudaRefinanciacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyudaRefinanciacion.importeCuoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
