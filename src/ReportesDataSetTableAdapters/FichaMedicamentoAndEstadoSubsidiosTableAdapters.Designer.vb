Option Strict Off
Option Explicit On

Namespace ReportesDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FichaMedicamentoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FichaMedicamento"
            tableMapping.ColumnMappings.Add("estado", "estado")
            tableMapping.ColumnMappings.Add("cant", "cant")
            tableMapping.ColumnMappings.Add("fecha", "fecha")
            tableMapping.ColumnMappings.Add("descripcion", "descripcion")
            tableMapping.ColumnMappings.Add("precio", "precio")
            tableMapping.ColumnMappings.Add("nro_factura", "nro_factura")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.modDataSet.My.MySettings.Default.taltavelConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(1) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select estado,cant,fecha,descripcion,precio,nro_factura  from (
(SELECT    'Ingreso al Stock' as estado,fecha_ingr as fecha,COUNT(t1.nro_registro) AS cant,concat(t1.nombre,' ', t1.presentacion) as descripcion, round(t1.precio * (1 - pm.bonificacion / 100),2) AS precio,t1.nro_registro,'' as nro_factura
FROM         (SELECT     v.nro_registro, troquel, nombre, presentacion, monto_ioma, marca_normatizado, c_Internacion, laboratorio, precio, fecha,
                                              producto_controlado, importado, tipo_de_venta, iva, descuento_de_pami, codigo_de_lab, baja, cod_barra, unidades, id_tamano, heladera,
                                              sifar
                       FROM          vademecum v
                                           INNER JOIN precio_med pm ON pm.nro_registro = v.nro_registro
                                           INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
                       UNION
                       SELECT     vf.nro_registro_frac, v.troquel, vf.nombre, vf.presentacion, v.monto_ioma, v.marca_normatizado, v.c_Internacion, v.laboratorio,
                                             v.precio / (v.unidades / vf.unidades) AS Expr1, v.fecha, v.producto_controlado, v.importado, v.tipo_de_venta, v.iva, v.descuento_de_pami,
                                             v.codigo_de_lab, v.baja, NULL AS Expr2, vf.unidades, v.id_tamano, v.heladera, v.sifar
                       FROM         vademecum v INNER JOIN
                                            vadem_fraccionados vf ON vf.nro_registro = v.nro_registro
                                                                                        INNER JOIN precio_med pm ON pm.nro_registro =vf.nro_registro_frac
                                                                                        INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
                                                                                         ) t1 
INNER JOIN precio_med pm ON pm.nro_registro = t1.nro_registro 
INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
WHERE sm.id_suc = ?idSuc and t1.nro_registro=?NroRegistro
GROUP BY fecha_ingr)
union
(SELECT      'Venta',fecha,COUNT(*) AS cant,ln.descripcion, (ln.precio_u * ln.cant),pm.nro_registro, nro_factura
FROM            facturas f
INNER JOIN ln_factura ln ON f.id_factura = ln.id_factura 
INNER JOIN medicamentos_vendidos mv ON ln.id_factura = mv.id_factura AND ln.id_linea = mv.id_linea 
INNER JOIN stockmedicamentos sm ON mv.id_stock_med = sm.id_stock_med 
INNER JOIN precio_med pm on pm.id_precio=sm.id_precio
WHERE        sm.id_suc = ?idSuc and pm.nro_registro=?NroRegistro
GROUP BY f.fecha, f.id_factura)) as todo
order by fecha"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?idSuc"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = String.Empty
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?NroRegistro"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "nro_registro"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "select estado,cant,fecha,descripcion,precio,nro_factura from (
(SELECT    'Ingreso al Stock' as estado,fecha_ingr as fecha,COUNT(t1.nro_registro) AS cant,concat(t1.nombre,' ', t1.presentacion) as descripcion, round(t1.precio * (1 - pm.bonificacion / 100),2) AS precio,t1.nro_registro,'' as nro_factura
FROM         (SELECT     v.nro_registro, troquel, nombre, presentacion, monto_ioma, marca_normatizado, c_Internacion, laboratorio, precio, fecha,
                                              producto_controlado, importado, tipo_de_venta, iva, descuento_de_pami, codigo_de_lab, baja, cod_barra, unidades, id_tamano, heladera,
                                              sifar
                       FROM          vademecum v
                                           INNER JOIN precio_med pm ON pm.nro_registro = v.nro_registro
                                           INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
                       UNION
                       SELECT     vf.nro_registro_frac, v.troquel, vf.nombre, vf.presentacion, v.monto_ioma, v.marca_normatizado, v.c_Internacion, v.laboratorio,
                                             v.precio / (v.unidades / vf.unidades) AS Expr1, v.fecha, v.producto_controlado, v.importado, v.tipo_de_venta, v.iva, v.descuento_de_pami,
                                             v.codigo_de_lab, v.baja, NULL AS Expr2, vf.unidades, v.id_tamano, v.heladera, v.sifar
                       FROM         vademecum v INNER JOIN
                                            vadem_fraccionados vf ON vf.nro_registro = v.nro_registro
                                                                                        INNER JOIN precio_med pm ON pm.nro_registro =vf.nro_registro_frac
                                                                                        INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
                                                                                         ) t1 
INNER JOIN precio_med pm ON pm.nro_registro = t1.nro_registro 
INNER JOIN stockmedicamentos sm ON sm.id_precio = pm.id_precio
WHERE sm.id_suc = ?suc and pm.nro_registro=?registro and sm.fecha_ingr between ?fdesde and ?fhasta
GROUP BY fecha_ingr)
union
(SELECT      'Venta',fecha,COUNT(*) AS cant,ln.descripcion, (ln.precio_u * ln.cant),pm.nro_registro,nro_factura
FROM            facturas f
INNER JOIN ln_factura ln ON f.id_factura = ln.id_factura 
INNER JOIN medicamentos_vendidos mv ON ln.id_factura = mv.id_factura AND ln.id_linea = mv.id_linea 
INNER JOIN stockmedicamentos sm ON mv.id_stock_med = sm.id_stock_med 
INNER JOIN precio_med pm on pm.id_precio=sm.id_precio
WHERE sm.id_suc = ?suc and pm.nro_registro=?registro and fecha between ?fdesde and ?fhasta
GROUP BY f.fecha, f.id_factura)) as todo
order by fecha"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?suc"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = String.Empty
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?registro"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "nro_registro"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fdesde"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fhasta"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ReportesDataSet.FichaMedicamentoDataTable, ByVal idSuc As Integer, ByVal NroRegistro As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idSuc,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(NroRegistro,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal idSuc As Integer, ByVal NroRegistro As Integer) As ReportesDataSet.FichaMedicamentoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idSuc,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(NroRegistro,Integer)
            Dim dataTable As ReportesDataSet.FichaMedicamentoDataTable = New ReportesDataSet.FichaMedicamentoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRegistroFechas(ByVal dataTable As ReportesDataSet.FichaMedicamentoDataTable, ByVal suc As Integer, ByVal registro As Global.System.Nullable(Of Integer), ByVal fdesde As Date, ByVal fhasta As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(suc,Integer)
            If (registro.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(registro.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(fdesde,Date)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(fhasta,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EstadoSubsidiosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "EstadoSubsidios"
            tableMapping.ColumnMappings.Add("asociado", "asociado")
            tableMapping.ColumnMappings.Add("dni", "dni")
            tableMapping.ColumnMappings.Add("tip_parentesco", "tip_parentesco")
            tableMapping.ColumnMappings.Add("beneficiario", "beneficiario")
            tableMapping.ColumnMappings.Add("fecha_presentacion", "fecha_presentacion")
            tableMapping.ColumnMappings.Add("descripcion", "descripcion")
            tableMapping.ColumnMappings.Add("debe", "debe")
            tableMapping.ColumnMappings.Add("haber", "haber")
            tableMapping.ColumnMappings.Add("observaciones", "observaciones")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.modDataSet.My.MySettings.Default.taltavelConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(3) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "select asociado,dni,tip_parentesco,beneficiario,fecha_presentacion,descripcion,debe,haber,observaciones from(
select e.id_entidad,s.id_subsidios,t.id_cuentas,e.nya asociado,e.dni,tip_parentesco,e2.nya as beneficiario,s.fecha_presentacion, t.descripcion,sum(debe) as debe,sum(haber) as haber,observaciones from subsidios s
join tipos_subsidios t on t.id_tipo_sub=s.id_tipo_sub
join libro_diario l on s.id_subsidios=l.id_subsidios
join cuentas c on c.id_cuentas=l.id_cuentas
join entidad e on e.id_entidad=l.id_entidad
join entidad e2 on e2.id_entidad=s.id_entidad
join familiar f on f.parentesco=e.id_entidad and f.id_entidad =e2.id_entidad
where l.id_cuentas in (select acobrar from tipos_subsidios t join cuentas c on c.id_cuentas=t.id_cuentas)
group by e.id_entidad,l.id_cuentas,s.id_subsidios) as t1
"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "select asociado,dni,tip_parentesco,beneficiario,fecha_presentacion,descripcion,debe,haber,observaciones from(
select e.id_entidad,s.id_subsidios,t.id_cuentas,e.nya asociado,e.dni,tip_parentesco,e2.nya as beneficiario,s.fecha_presentacion, t.descripcion,sum(debe) as debe,sum(haber) as haber,observaciones from subsidios s
join tipos_subsidios t on t.id_tipo_sub=s.id_tipo_sub
join libro_diario l on s.id_subsidios=l.id_subsidios
join cuentas c on c.id_cuentas=l.id_cuentas
join entidad e on e.id_entidad=l.id_entidad
join entidad e2 on e2.id_entidad=s.id_entidad
join familiar f on f.parentesco=e.id_entidad and f.id_entidad =e2.id_entidad
where l.id_cuentas in (select acobrar from tipos_subsidios t join cuentas c on c.id_cuentas=t.id_cuentas)
group by e.id_entidad,l.id_cuentas,s.id_subsidios) as t1
where fecha_presentacion between ?fdesde and ?fhasta"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fdesde"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fhasta"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "select asociado,dni,tip_parentesco,beneficiario,fecha_presentacion,descripcion,debe,haber,observaciones from(
select e.id_entidad,s.id_subsidios,t.id_cuentas,e.nya asociado,e.dni,tip_parentesco,e2.nya as beneficiario,s.fecha_presentacion, t.descripcion,sum(debe) as debe,sum(haber) as haber,observaciones from subsidios s
join tipos_subsidios t on t.id_tipo_sub=s.id_tipo_sub
join libro_diario l on s.id_subsidios=l.id_subsidios
join cuentas c on c.id_cuentas=l.id_cuentas
join entidad e on e.id_entidad=l.id_entidad
join entidad e2 on e2.id_entidad=s.id_entidad
join familiar f on f.parentesco=e.id_entidad and f.id_entidad =e2.id_entidad
where l.id_cuentas in (select acobrar from tipos_subsidios t join cuentas c on c.id_cuentas=t.id_cuentas)
group by e.id_entidad,l.id_cuentas,s.id_subsidios) as t1
where fecha_presentacion between ?fdesde and ?fhasata and (debe-haber) <> 0"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fdesde"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fhasata"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "select asociado,dni,tip_parentesco,beneficiario,fecha_presentacion,descripcion,debe,haber,observaciones from(
select e.id_entidad,s.id_subsidios,t.id_cuentas,e.nya asociado,e.dni,tip_parentesco,e2.nya as beneficiario,s.fecha_presentacion, t.descripcion,sum(debe) as debe,sum(haber) as haber,observaciones from subsidios s
join tipos_subsidios t on t.id_tipo_sub=s.id_tipo_sub
join libro_diario l on s.id_subsidios=l.id_subsidios
join cuentas c on c.id_cuentas=l.id_cuentas
join entidad e on e.id_entidad=l.id_entidad
join entidad e2 on e2.id_entidad=s.id_entidad
join familiar f on f.parentesco=e.id_entidad and f.id_entidad =e2.id_entidad
where l.id_cuentas in (select acobrar from tipos_subsidios t join cuentas c on c.id_cuentas=t.id_cuentas) AND  fecha_presentacion between ?fdesde AND ?fhasta
group by e.id_entidad,l.id_cuentas,s.id_subsidios) as t1
where (debe-haber) = 0"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fdesde"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "?fhasta"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "fecha_presentacion"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ReportesDataSet.EstadoSubsidiosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFechas(ByVal dataTable As ReportesDataSet.EstadoSubsidiosDataTable, ByVal fdesde As Date, ByVal fhasta As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fdesde,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fhasta,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFechas_Pendientes(ByVal dataTable As ReportesDataSet.EstadoSubsidiosDataTable, ByVal fdesde As Date, ByVal fhasata As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fdesde,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fhasata,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFechasPagado(ByVal dataTable As ReportesDataSet.EstadoSubsidiosDataTable, ByVal fdesde As Date, ByVal fhasta As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fdesde,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fhasta,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
