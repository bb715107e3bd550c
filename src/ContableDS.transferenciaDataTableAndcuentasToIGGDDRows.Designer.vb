Option Strict Off
Option Explicit On

Partial Public Class ContableDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class transferenciaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ContableDS = New ContableDS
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
            attribute2.FixedValue = "transferenciaDataTable"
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
    Public Class cuentasRow
        Inherits Global.System.Data.DataRow
        
        Private tablecuentas As cuentasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecuentas = CType(Me.Table,cuentasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As UInt32
            Get
                Return CType(Me(Me.tablecuentas.id_cuentasColumn),UInt32)
            End Get
            Set
                Me(Me.tablecuentas.id_cuentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return CType(Me(Me.tablecuentas.descripcionColumn),String)
            End Get
            Set
                Me(Me.tablecuentas.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imputable() As String
            Get
                Try 
                    Return CType(Me(Me.tablecuentas.imputableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imputable' de la tabla 'cuentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecuentas.imputableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acobrar() As UInt32
            Get
                Try 
                    Return CType(Me(Me.tablecuentas.acobrarColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'acobrar' de la tabla 'cuentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecuentas.acobrarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ingreso() As UInt32
            Get
                Try 
                    Return CType(Me(Me.tablecuentas.ingresoColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ingreso' de la tabla 'cuentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecuentas.ingresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_madre() As UInt32
            Get
                Try 
                    Return CType(Me(Me.tablecuentas.id_madreColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_madre' de la tabla 'cuentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecuentas.id_madreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimputableNull() As Boolean
            Return Me.IsNull(Me.tablecuentas.imputableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimputableNull()
            Me(Me.tablecuentas.imputableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacobrarNull() As Boolean
            Return Me.IsNull(Me.tablecuentas.acobrarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacobrarNull()
            Me(Me.tablecuentas.acobrarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsingresoNull() As Boolean
            Return Me.IsNull(Me.tablecuentas.ingresoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetingresoNull()
            Me(Me.tablecuentas.ingresoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_madreNull() As Boolean
            Return Me.IsNull(Me.tablecuentas.id_madreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_madreNull()
            Me(Me.tablecuentas.id_madreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cajaRow
        Inherits Global.System.Data.DataRow
        
        Private tablecaja As cajaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecaja = CType(Me.Table,cajaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_caja() As UShort
            Get
                Return CType(Me(Me.tablecaja.id_cajaColumn),UShort)
            End Get
            Set
                Me(Me.tablecaja.id_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecaja.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'caja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecaja.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As UInt32
            Get
                Return CType(Me(Me.tablecaja.id_cuentasColumn),UInt32)
            End Get
            Set
                Me(Me.tablecaja.id_cuentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tablecaja.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tablecaja.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TempTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempTable As TempTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempTable = CType(Me.Table,TempTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_entidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.id_entidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_entidad' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.id_entidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cuentas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.id_cuentasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_cuentas' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.id_cuentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.descripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property debe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.debeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'debe' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property haber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.haberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'haber' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.haberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nya() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.nyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nya' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.nyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As UShort
            Get
                Return CType(Me(Me.tableTempTable.idColumn),UShort)
            End Get
            Set
                Me(Me.tableTempTable.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cuota() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.cuotaColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cuota' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nro_cuotas() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.nro_cuotasColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_cuotas' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.nro_cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.comprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comprobante' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.comprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proveedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTempTable.proveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'proveedor' de la tabla 'TempTable' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTempTable.proveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_entidadNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.id_entidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_entidadNull()
            Me(Me.tableTempTable.id_entidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_cuentasNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.id_cuentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_cuentasNull()
            Me(Me.tableTempTable.id_cuentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableTempTable.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdebeNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.debeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdebeNull()
            Me(Me.tableTempTable.debeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshaberNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.haberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethaberNull()
            Me(Me.tableTempTable.haberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnyaNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.nyaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnyaNull()
            Me(Me.tableTempTable.nyaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscuotaNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.cuotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcuotaNull()
            Me(Me.tableTempTable.cuotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnro_cuotasNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.nro_cuotasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnro_cuotasNull()
            Me(Me.tableTempTable.nro_cuotasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomprobanteNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.comprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomprobanteNull()
            Me(Me.tableTempTable.comprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproveedorNull() As Boolean
            Return Me.IsNull(Me.tableTempTable.proveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproveedorNull()
            Me(Me.tableTempTable.proveedorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IGGDDRow
        Inherits Global.System.Data.DataRow
        
        Private tableIGGDD As IGGDDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIGGDD = CType(Me.Table,IGGDDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jurisdicci() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.jurisdicciColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'jurisdicci' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.jurisdicciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clave_pres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.clave_presColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clave_pres' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.clave_presColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_docu() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.tipo_docuColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_docu' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.tipo_docuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property documento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.documentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'documento' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imp_cuota() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.imp_cuotaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imp_cuota' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.imp_cuotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property signo() As String
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.signoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'signo' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.signoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.importeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property asociacion() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.asociacionColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'asociacion' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.asociacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relleno() As String
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.rellenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'relleno' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.rellenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property situ_revis() As String
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.situ_revisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'situ_revis' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.situ_revisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relleno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIGGDD.relleno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'relleno1' de la tabla 'IGGDD' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIGGDD.relleno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjurisdicciNull() As Boolean
            Return Me.IsNull(Me.tableIGGDD.jurisdicciColumn)
        End Function
        
    End Class
    
End Class
