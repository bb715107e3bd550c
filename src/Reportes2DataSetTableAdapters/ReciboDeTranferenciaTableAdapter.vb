' Reads transfer receipt rows from MySQL into the typed ReciboDeTranferencia table of
' Reportes2DataSet, either for every transfer or for one transfer id. The data adapter, the
' connection and the two SELECT commands are each built lazily on first use through their
' properties. The Fill methods point the one shared adapter at the chosen command and fill the
' caller's table through the column mapping set up in InitAdapter. Setting Connection moves every
' command that already exists onto the new connection.
Imports MySql.Data.MySqlClient
Namespace Reportes2DataSetTableAdapters
    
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
    Public Class ReciboDeTranferenciaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on first read of Adapter. Only its SelectCommand is ever set, and
        ''' that happens in each Fill method.
        ''' </summary>
        Private WithEvents _adapter As MySql.Data.MySqlClient.MySqlDataAdapter
        
        ''' <summary>
        ''' Built from the application settings unless a caller assigns its own connection first.
        ''' </summary>
        Private _connection As MySql.Data.MySqlClient.MySqlConnection
        
        ''' <summary>
        ''' Holds two commands: index 0 selects all transfers, and index 1 selects one transfer by
        ''' id.
        ''' </summary>
        Private _commandCollection() As MySql.Data.MySqlClient.MySqlCommand
        
        ''' <summary>
        ''' When true, the Fill methods empty the target table before loading, so it holds only the
        ''' new query's rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing before a fill is the default, so repeated fills replace rows instead of
            ' adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                ' Lazy creation means the table mapping is added exactly once per instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Connection() As MySql.Data.MySqlClient.MySqlConnection
            Get
                ' The first read without an assigned connection builds one from the
                ' taltavelConnectionString setting.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored first. If reading CommandCollection below builds the
                ' commands for the first time, they already get this connection through the
                ' Connection getter.
                Me._connection = value
                ' InitAdapter never creates insert, delete or update commands, so these checks
                ' only matter if something else sets them.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds each stored SELECT command, so later Fill calls run on the new
                ' connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As MySql.Data.MySqlClient.MySqlCommand()
            Get
                ' Building the commands here reads Connection, which may in turn create the
                ' default connection.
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
            ' Adapter.Fill names the first result set "Table". The mapping below routes that set
            ' into the ReciboDeTranferencia table.
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ReciboDeTranferencia"
            ' Source and target column names are identical. The mapping only ties the query's
            ' column aliases to the typed table's columns, so renaming an alias in the SQL needs a
            ' matching change here.
            tableMapping.ColumnMappings.Add("fechahora", "fechahora")
            tableMapping.ColumnMappings.Add("importe", "importe")
            tableMapping.ColumnMappings.Add("sucorigen", "sucorigen")
            tableMapping.ColumnMappings.Add("destino", "destino")
            tableMapping.ColumnMappings.Add("origen", "origen")
            tableMapping.ColumnMappings.Add("localidad", "localidad")
            tableMapping.ColumnMappings.Add("nro_transferencia", "nro_transferencia")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New MySql.Data.MySqlClient.MySqlConnection()
            ' Only the connection string is set. The adapter opens and closes the connection
            ' itself during Fill when it is closed.
            Me._connection.ConnectionString = My.MySettings.Default.taltavelConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The array bound is 1, so it has two slots, indexed 0 and 1.
            Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(1) {}
            Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Joins sucursales twice: once for the origin branch name and once for the destination
            ' branch name. The locality comes from the destination branch. Because all the joins
            ' are INNER, a transfer missing any matching branch or locality row is left out.
            ' nro_transferencia is rebuilt as two CerosAIzq results joined by a hyphen, and this
            ' text replaces the raw number column.
            Me._commandCollection(0).CommandText = "SELECT t.fechahora, t.importe, t.sucorigen, sucursales.sucursal AS origen, sucur"& _ 
                "sales_1.sucursal AS destino,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"concat(CerosAIzq(sucorigen,4),'-',Ceros"& _ 
                "AIzq(nro_transferencia,8)) AS nro_transferencia, l.nombre AS localidad"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        "& _ 
                " transferencia t INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      sucursales ON t.sucorigen = sucursales"& _ 
                ".id_suc INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      sucursales sucursales_1 ON t.sucdestino = "& _ 
                "sucursales_1.id_suc INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      localidades l ON sucursales_1.id"& _ 
                "_localidad = l.id_localidad"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' This is the same query as command 0 with a filter on t.id_transferencia. The
            ' ?transfer placeholder is bound by name to the parameter added below.
            Me._commandCollection(1).CommandText = "SELECT t.fechahora, t.importe, t.sucorigen, sucursales.sucursal AS origen, sucur"& _ 
                "sales_1.sucursal AS destino,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"concat(CerosAIzq(sucorigen,4),'-',Ceros"& _ 
                "AIzq(nro_transferencia,8)) AS nro_transferencia, l.nombre AS localidad"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        "& _ 
                " transferencia t INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      sucursales ON t.sucorigen = sucursales"& _ 
                ".id_suc INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      sucursales sucursales_1 ON t.sucdestino = "& _ 
                "sucursales_1.id_suc INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      localidades l ON sucursales_1.id"& _ 
                "_localidad = l.id_localidad"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (t.id_transferencia =?transfer)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            ' The name must match the placeholder in the SQL text, including the ? prefix.
            param.ParameterName = "?transfer"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Int32]
            param.IsNullable = true
            ' This is used only for mapping. FillByTransferencia sets the value directly, so the
            ' SourceColumn is not read when filling.
            param.SourceColumn = "id_transferencia"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Reportes2DataSet.ReciboDeTranferenciaDataTable) As Integer
            ' The shared adapter's SelectCommand is reassigned on every call, so whichever Fill
            ' method ran last decides which command it holds.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False, new rows are added to the table's existing ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' This returns the row count reported by the adapter. For example, with
            ' ClearBeforeFill True and 5 transfers that pass every join, a table holding 3 old
            ' rows ends with 5, and the method returns 5.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Reportes2DataSet.ReciboDeTranferenciaDataTable
            ' Same query as Fill, but the result goes into a new table, so ClearBeforeFill has no
            ' effect here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Reportes2DataSet.ReciboDeTranferenciaDataTable = New Reportes2DataSet.ReciboDeTranferenciaDataTable()
            ' The row count is discarded, so callers get only the table.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTransferencia(ByVal dataTable As Reportes2DataSet.ReciboDeTranferenciaDataTable, ByVal transfer As Integer) As Integer
            ' Switches the shared adapter to the filtered command, so any later Fill call must
            ' reset it, which it does.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The value stays on command 1 until the next call replaces it.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(transfer,Integer)
            ' An id with no match leaves the table empty after this clear, and the method returns
            ' 0.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' For example, FillByTransferencia(table, 15) returns the number of rows whose
            ' id_transferencia is 15 and that pass the joins.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
