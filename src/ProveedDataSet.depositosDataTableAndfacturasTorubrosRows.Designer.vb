Option Strict Off
Option Explicit On
Partial Public Class ProveedDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depositosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ProveedDataSet = New ProveedDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "depositosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class facturasRow
        Inherits Global.System.Data.DataRow
        
        Private tablefacturas As facturasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefacturas = CType(Me.Table,facturasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_factura() As Short
            Get
                Return CType(Me(Me.tablefacturas.id_facturaColumn),Short)
            End Get
            Set
                Me(Me.tablefacturas.id_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_factura() As String
            Get
                Return CType(Me(Me.tablefacturas.nro_facturaColumn),String)
            End Get
            Set
                Me(Me.tablefacturas.nro_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Return CType(Me(Me.tablefacturas.tipoColumn),String)
            End Get
            Set
                Me(Me.tablefacturas.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablefacturas.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablefacturas.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iva() As String
            Get
                Return CType(Me(Me.tablefacturas.ivaColumn),String)
            End Get
            Set
                Me(Me.tablefacturas.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contado() As String
            Get
                Return CType(Me(Me.tablefacturas.contadoColumn),String)
            End Get
            Set
                Me(Me.tablefacturas.contadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_factura1() As UInteger
            Get
                Return CType(Me(Me.tablefacturas.id_factura1Column),UInteger)
            End Get
            Set
                Me(Me.tablefacturas.id_factura1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As UInteger
            Get
                Return CType(Me(Me.tablefacturas.id_entidadColumn),UInteger)
            End Get
            Set
                Me(Me.tablefacturas.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuotas() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablefacturas.cuotasColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuotas' de la tabla 'facturas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefacturas.cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuotasNull() As Boolean
            Return Me.IsNull(Me.tablefacturas.cuotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuotasNull()
            Me(Me.tablefacturas.cuotasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getln_facturaRows() As ln_facturaRow()
            If (Me.Table.ChildRelations("facturas_ln_factura") Is Nothing) Then
                Return New ln_facturaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("facturas_ln_factura")),ln_facturaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ivaRow
        Inherits Global.System.Data.DataRow
        
        Private tableiva As ivaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableiva = CType(Me.Table,ivaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_iva() As String
            Get
                Return CType(Me(Me.tableiva.id_ivaColumn),String)
            End Get
            Set
                Me(Me.tableiva.id_ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tableiva.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descript' de la tabla 'iva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableiva.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableiva.importeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'iva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableiva.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tableiva.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tableiva.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableiva.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tableiva.importeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ln_facturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableln_factura As ln_facturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableln_factura = CType(Me.Table,ln_facturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_factura() As Short
            Get
                Return CType(Me(Me.tableln_factura.id_facturaColumn),Short)
            End Get
            Set
                Me(Me.tableln_factura.id_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_linea() As Short
            Get
                Return CType(Me(Me.tableln_factura.id_lineaColumn),Short)
            End Get
            Set
                Me(Me.tableln_factura.id_lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tableln_factura.descripcionColumn),String)
            End Get
            Set
                Me(Me.tableln_factura.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio_u() As Single
            Get
                Return CType(Me(Me.tableln_factura.precio_uColumn),Single)
            End Get
            Set
                Me(Me.tableln_factura.precio_uColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cant() As SByte
            Get
                Return CType(Me(Me.tableln_factura.cantColumn),SByte)
            End Get
            Set
                Me(Me.tableln_factura.cantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property facturasRow() As facturasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("facturas_ln_factura")),facturasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("facturas_ln_factura"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class localidadesRow
        Inherits Global.System.Data.DataRow
        
        Private tablelocalidades As localidadesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelocalidades = CType(Me.Table,localidadesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_localidad() As Short
            Get
                Return CType(Me(Me.tablelocalidades.id_localidadColumn),Short)
            End Get
            Set
                Me(Me.tablelocalidades.id_localidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Return CType(Me(Me.tablelocalidades.nombreColumn),String)
            End Get
            Set
                Me(Me.tablelocalidades.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cp() As Short
            Get
                Return CType(Me(Me.tablelocalidades.cpColumn),Short)
            End Get
            Set
                Me(Me.tablelocalidades.cpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_provincia() As Short
            Get
                Return CType(Me(Me.tablelocalidades.id_provinciaColumn),Short)
            End Get
            Set
                Me(Me.tablelocalidades.id_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provinciasRow() As provinciasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("provincias_localidades")),provinciasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("provincias_localidades"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class movimientosRow
        Inherits Global.System.Data.DataRow
        
        Private tablemovimientos As movimientosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemovimientos = CType(Me.Table,movimientosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_movimiento() As UInteger
            Get
                Return CType(Me(Me.tablemovimientos.id_movimientoColumn),UInteger)
            End Get
            Set
                Me(Me.tablemovimientos.id_movimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tablemovimientos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tablemovimientos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hora() As String
            Get
                Return CType(Me(Me.tablemovimientos.horaColumn),String)
            End Get
            Set
                Me(Me.tablemovimientos.horaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tablemovimientos.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'movimientos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemovimientos.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As UInteger
            Get
                Return CType(Me(Me.tablemovimientos.idColumn),UInteger)
            End Get
            Set
                Me(Me.tablemovimientos.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_suc() As UShort
            Get
                Return CType(Me(Me.tablemovimientos.id_sucColumn),UShort)
            End Get
            Set
                Me(Me.tablemovimientos.id_sucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property identif_dep() As Short
            Get
                Return CType(Me(Me.tablemovimientos.identif_depColumn),Short)
            End Get
            Set
                Me(Me.tablemovimientos.identif_depColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property productos_stkRow() As productos_stkRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("productos_stk_movimientos")),productos_stkRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("productos_stk_movimientos"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sucursalesRow() As sucursalesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("sucursales_movimientos")),sucursalesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("sucursales_movimientos"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_prod_stkRow() As view_prod_stkRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_prod_stk_movimientos")),view_prod_stkRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_prod_stk_movimientos"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoNull() As Boolean
            Return Me.IsNull(Me.tablemovimientos.estadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoNull()
            Me(Me.tablemovimientos.estadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosRow
        Inherits Global.System.Data.DataRow
        
        Private tableproductos As productosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductos = CType(Me.Table,productosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrip() As String
            Get
                Return CType(Me(Me.tableproductos.descripColumn),String)
            End Get
            Set
                Me(Me.tableproductos.descripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property marca() As String
            Get
                Return CType(Me(Me.tableproductos.marcaColumn),String)
            End Get
            Set
                Me(Me.tableproductos.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_bar() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.cod_barColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_bar' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.cod_barColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tableproductos.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tableproductos.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prod() As UInteger
            Get
                Return CType(Me(Me.tableproductos.id_prodColumn),UInteger)
            End Get
            Set
                Me(Me.tableproductos.id_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rubrosRow() As rubrosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("rubros_productos")),rubrosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("rubros_productos"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_barNull() As Boolean
            Return Me.IsNull(Me.tableproductos.cod_barColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_barNull()
            Me(Me.tableproductos.cod_barColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getproductos_stkRows() As productos_stkRow()
            If (Me.Table.ChildRelations("productos_productos_stk") Is Nothing) Then
                Return New productos_stkRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("productos_productos_stk")),productos_stkRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productos_stkRow
        Inherits Global.System.Data.DataRow
        
        Private tableproductos_stk As productos_stkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductos_stk = CType(Me.Table,productos_stkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As UInteger
            Get
                Return CType(Me(Me.tableproductos_stk.idColumn),UInteger)
            End Get
            Set
                Me(Me.tableproductos_stk.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property costo() As Decimal
            Get
                Return CType(Me(Me.tableproductos_stk.costoColumn),Decimal)
            End Get
            Set
                Me(Me.tableproductos_stk.costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precio() As Decimal
            Get
                Return CType(Me(Me.tableproductos_stk.precioColumn),Decimal)
            End Get
            Set
                Me(Me.tableproductos_stk.precioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prod() As UInteger
            Get
                Return CType(Me(Me.tableproductos_stk.id_prodColumn),UInteger)
            End Get
            Set
                Me(Me.tableproductos_stk.id_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vendido() As Boolean
            Get
                Return CType(Me(Me.tableproductos_stk.vendidoColumn),Boolean)
            End Get
            Set
                Me(Me.tableproductos_stk.vendidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prov() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableproductos_stk.id_provColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_prov' de la tabla 'productos_stk' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos_stk.id_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property productosRow() As productosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("productos_productos_stk")),productosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("productos_productos_stk"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_provNull() As Boolean
            Return Me.IsNull(Me.tableproductos_stk.id_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_provNull()
            Me(Me.tableproductos_stk.id_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetmovimientosRows() As movimientosRow()
            If (Me.Table.ChildRelations("productos_stk_movimientos") Is Nothing) Then
                Return New movimientosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("productos_stk_movimientos")),movimientosRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class provinciasRow
        Inherits Global.System.Data.DataRow
        
        Private tableprovincias As provinciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprovincias = CType(Me.Table,provinciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_provincia() As Short
            Get
                Return CType(Me(Me.tableprovincias.id_provinciaColumn),Short)
            End Get
            Set
                Me(Me.tableprovincias.id_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom_provincia() As String
            Get
                Return CType(Me(Me.tableprovincias.nom_provinciaColumn),String)
            End Get
            Set
                Me(Me.tableprovincias.nom_provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_pais() As Short
            Get
                Return CType(Me(Me.tableprovincias.id_paisColumn),Short)
            End Get
            Set
                Me(Me.tableprovincias.id_paisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlocalidadesRows() As localidadesRow()
            If (Me.Table.ChildRelations("provincias_localidades") Is Nothing) Then
                Return New localidadesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("provincias_localidades")),localidadesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rubrosRow
        Inherits Global.System.Data.DataRow
        
        Private tablerubros As rubrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerubros = CType(Me.Table,rubrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablerubros.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablerubros.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As UInteger
            Get
                Return CType(Me(Me.tablerubros.id_cuentasColumn),UInteger)
            End Get
            Set
                Me(Me.tablerubros.id_cuentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablerubros.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablerubros.codigoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
