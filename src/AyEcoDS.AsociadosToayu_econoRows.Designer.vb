Option Strict Off
Option Explicit On

Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsociadosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestcivilNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.estcivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestcivilNull()
            Me(Me.tableAsociados.estcivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tableAsociados.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdomNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.domColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdomNull()
            Me(Me.tableAsociados.domColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelefonoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelefonoNull()
            Me(Me.tableAsociados.telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechnacNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.fechnacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechnacNull()
            Me(Me.tableAsociados.fechnacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_docNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.tipo_docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_docNull()
            Me(Me.tableAsociados.tipo_docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tableAsociados.mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrupsangNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.grupsangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrupsangNull()
            Me(Me.tableAsociados.grupsangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobservNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.observColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobservNull()
            Me(Me.tableAsociados.observColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsivaNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetivaNull()
            Me(Me.tableAsociados.ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfotoNull() As Boolean
            Return Me.IsNull(Me.tableAsociados.fotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfotoNull()
            Me(Me.tableAsociados.fotoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class t_ayu_ecoRow
        Inherits Global.System.Data.DataRow
        
        Private tablet_ayu_eco As t_ayu_ecoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablet_ayu_eco = CType(Me.Table,t_ayu_ecoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_t_ayu_eco() As Short
            Get
                Return CType(Me(Me.tablet_ayu_eco.id_t_ayu_ecoColumn),Short)
            End Get
            Set
                Me(Me.tablet_ayu_eco.id_t_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Return CType(Me(Me.tablet_ayu_eco.descrColumn),String)
            End Get
            Set
                Me(Me.tablet_ayu_eco.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tip_interes() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ayu_eco.tip_interesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tip_interes' de la tabla 't_ayu_eco' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ayu_eco.tip_interesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_seg_vida() As Single
            Get
                Try 
                    Return CType(Me(Me.tablet_ayu_eco.porc_seg_vidaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_seg_vida' de la tabla 't_ayu_eco' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ayu_eco.porc_seg_vidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_int_saldo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablet_ayu_eco.porc_int_saldoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_int_saldo' de la tabla 't_ayu_eco' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ayu_eco.porc_int_saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_ayu_eco.descuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descuenta' de la tabla 't_ayu_eco' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_ayu_eco.descuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta_c() As UInteger
            Get
                Return CType(Me(Me.tablet_ayu_eco.cuenta_cColumn),UInteger)
            End Get
            Set
                Me(Me.tablet_ayu_eco.cuenta_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta_i() As UInteger
            Get
                Return CType(Me(Me.tablet_ayu_eco.cuenta_iColumn),UInteger)
            End Get
            Set
                Me(Me.tablet_ayu_eco.cuenta_iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istip_interesNull() As Boolean
            Return Me.IsNull(Me.tablet_ayu_eco.tip_interesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settip_interesNull()
            Me(Me.tablet_ayu_eco.tip_interesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_seg_vidaNull() As Boolean
            Return Me.IsNull(Me.tablet_ayu_eco.porc_seg_vidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_seg_vidaNull()
            Me(Me.tablet_ayu_eco.porc_seg_vidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_int_saldoNull() As Boolean
            Return Me.IsNull(Me.tablet_ayu_eco.porc_int_saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_int_saldoNull()
            Me(Me.tablet_ayu_eco.porc_int_saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescuentaNull() As Boolean
            Return Me.IsNull(Me.tablet_ayu_eco.descuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescuentaNull()
            Me(Me.tablet_ayu_eco.descuentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AyEconAsientoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyEconAsiento As AyEconAsientoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyEconAsiento = CType(Me.Table,AyEconAsientoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta_c() As UInteger
            Get
                Return CType(Me(Me.tableAyEconAsiento.cuenta_cColumn),UInteger)
            End Get
            Set
                Me(Me.tableAyEconAsiento.cuenta_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuenta_i() As UInteger
            Get
                Return CType(Me(Me.tableAyEconAsiento.cuenta_iColumn),UInteger)
            End Get
            Set
                Me(Me.tableAyEconAsiento.cuenta_iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuota() As SByte
            Get
                Return CType(Me(Me.tableAyEconAsiento.nro_cuotaColumn),SByte)
            End Get
            Set
                Me(Me.tableAyEconAsiento.nro_cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return CType(Me(Me.tableAyEconAsiento.importeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAyEconAsiento.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_int_saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAyEconAsiento.porc_int_saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_int_saldo' de la tabla 'AyEconAsiento' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyEconAsiento.porc_int_saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_seg_vida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAyEconAsiento.porc_seg_vidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_seg_vida' de la tabla 'AyEconAsiento' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyEconAsiento.porc_seg_vidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAyEconAsiento.descuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descuenta' de la tabla 'AyEconAsiento' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyEconAsiento.descuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_p() As Date
            Get
                Return CType(Me(Me.tableAyEconAsiento.fecha_pColumn),Date)
            End Get
            Set
                Me(Me.tableAyEconAsiento.fecha_pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_int_saldoNull() As Boolean
            Return Me.IsNull(Me.tableAyEconAsiento.porc_int_saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_int_saldoNull()
            Me(Me.tableAyEconAsiento.porc_int_saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_seg_vidaNull() As Boolean
            Return Me.IsNull(Me.tableAyEconAsiento.porc_seg_vidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_seg_vidaNull()
            Me(Me.tableAyEconAsiento.porc_seg_vidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescuentaNull() As Boolean
            Return Me.IsNull(Me.tableAyEconAsiento.descuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescuentaNull()
            Me(Me.tableAyEconAsiento.descuentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Vista_Ayu_econRow
        Inherits Global.System.Data.DataRow
        
        Private tableVista_Ayu_econ As Vista_Ayu_econDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVista_Ayu_econ = CType(Me.Table,Vista_Ayu_econDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ayu_eco() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableVista_Ayu_econ.id_ayu_ecoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_ayu_eco' de la tabla 'Vista_Ayu_econ' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.id_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_p() As Date
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.fecha_pColumn),Date)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.fecha_pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.nyaColumn),String)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dni() As UInteger
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.dniColumn),UInteger)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.dniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuota() As SByte
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.nro_cuotaColumn),SByte)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.nro_cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.importeColumn),Decimal)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descr() As String
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.descrColumn),String)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.descrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property porc_int_saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVista_Ayu_econ.porc_int_saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'porc_int_saldo' de la tabla 'Vista_Ayu_econ' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.porc_int_saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_t_ayu_eco() As UShort
            Get
                Return CType(Me(Me.tableVista_Ayu_econ.id_t_ayu_ecoColumn),UShort)
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.id_t_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_ayuda() As String
            Get
                Try 
                    Return CType(Me(Me.tableVista_Ayu_econ.nro_ayudaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_ayuda' de la tabla 'Vista_Ayu_econ' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVista_Ayu_econ.nro_ayudaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ayu_ecoNull() As Boolean
            Return Me.IsNull(Me.tableVista_Ayu_econ.id_ayu_ecoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ayu_ecoNull()
            Me(Me.tableVista_Ayu_econ.id_ayu_ecoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isporc_int_saldoNull() As Boolean
            Return Me.IsNull(Me.tableVista_Ayu_econ.porc_int_saldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setporc_int_saldoNull()
            Me(Me.tableVista_Ayu_econ.porc_int_saldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_ayudaNull() As Boolean
            Return Me.IsNull(Me.tableVista_Ayu_econ.nro_ayudaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_ayudaNull()
            Me(Me.tableVista_Ayu_econ.nro_ayudaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CuotasAyEconRow
        Inherits Global.System.Data.DataRow
        
        Private tableCuotasAyEcon As CuotasAyEconDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCuotasAyEcon = CType(Me.Table,CuotasAyEconDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As UInteger
            Get
                Return CType(Me(Me.tableCuotasAyEcon.id_cuentasColumn),UInteger)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.id_cuentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableCuotasAyEcon.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCuotasAyEcon.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'CuotasAyEcon' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCuotasAyEcon.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCuotasAyEcon.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'CuotasAyEcon' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCuotasAyEcon.haberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vencimiento() As Date
            Get
                Return CType(Me(Me.tableCuotasAyEcon.vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_diario() As UInteger
            Get
                Return CType(Me(Me.tableCuotasAyEcon.id_diarioColumn),UInteger)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.id_diarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tableCuotasAyEcon.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ayu_eco() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableCuotasAyEcon.id_ayu_ecoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_ayu_eco' de la tabla 'CuotasAyEcon' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCuotasAyEcon.id_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tableCuotasAyEcon.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tableCuotasAyEcon.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebeNull() As Boolean
            Return Me.IsNull(Me.tableCuotasAyEcon.debeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tableCuotasAyEcon.debeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshaberNull() As Boolean
            Return Me.IsNull(Me.tableCuotasAyEcon.haberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethaberNull()
            Me(Me.tableCuotasAyEcon.haberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ayu_ecoNull() As Boolean
            Return Me.IsNull(Me.tableCuotasAyEcon.id_ayu_ecoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ayu_ecoNull()
            Me(Me.tableCuotasAyEcon.id_ayu_ecoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ayu_econoRow
        Inherits Global.System.Data.DataRow
        
        Private tableayu_econo As ayu_econoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableayu_econo = CType(Me.Table,ayu_econoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ayu_eco() As UInteger
            Get
                Return CType(Me(Me.tableayu_econo.id_ayu_ecoColumn),UInteger)
            End Get
            Set
                Me(Me.tableayu_econo.id_ayu_ecoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As Short
            Get
                Return CType(Me(Me.tableayu_econo.id_sucColumn),Short)
            End Get
            Set
                Me(Me.tableayu_econo.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha_p() As Date
            Get
                Return CType(Me(Me.tableayu_econo.fecha_pColumn),Date)
            End Get
            Set
                Me(Me.tableayu_econo.fecha_pColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
