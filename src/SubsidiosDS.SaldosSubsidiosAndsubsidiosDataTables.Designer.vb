Option Strict Off
Option Explicit On

Partial Public Class SubsidiosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SaldosSubsidiosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SaldosSubsidiosRowChanging As SaldosSubsidiosRowChangeEventHandler
        
        Public Event SaldosSubsidiosRowChanged As SaldosSubsidiosRowChangeEventHandler
        
        Public Event SaldosSubsidiosRowDeleting As SaldosSubsidiosRowChangeEventHandler
        
        Public Event SaldosSubsidiosRowDeleted As SaldosSubsidiosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSaldosSubsidiosRow(ByVal row As SaldosSubsidiosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSaldosSubsidiosRow(ByVal id_entidad As UInteger, ByVal id_subsidios As UInteger, ByVal id_cuentas As UInteger, ByVal fecha_presentacion As Date, ByVal descripcion As String, ByVal debe As Decimal, ByVal haber As Decimal, ByVal observaciones As String, ByVal asociado As String, ByVal dni As UInteger, ByVal tip_parentesco As String, ByVal beneficiario As String, ByVal nro_subsidio As String) As SaldosSubsidiosRow
            Dim rowSaldosSubsidiosRow As SaldosSubsidiosRow = CType(Me.NewRow,SaldosSubsidiosRow)
            Dim columnValuesArray() As Object = New Object() {id_entidad, id_subsidios, id_cuentas, fecha_presentacion, descripcion, debe, haber, observaciones, asociado, dni, tip_parentesco, beneficiario, nro_subsidio}
            rowSaldosSubsidiosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSaldosSubsidiosRow)
            Return rowSaldosSubsidiosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SaldosSubsidiosDataTable = CType(MyBase.Clone,SaldosSubsidiosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SaldosSubsidiosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnid_subsidios = MyBase.Columns("id_subsidios")
            Me.columnid_cuentas = MyBase.Columns("id_cuentas")
            Me.columnfecha_presentacion = MyBase.Columns("fecha_presentacion")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columndebe = MyBase.Columns("debe")
            Me.columnhaber = MyBase.Columns("haber")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnasociado = MyBase.Columns("asociado")
            Me.columndni = MyBase.Columns("dni")
            Me.columntip_parentesco = MyBase.Columns("tip_parentesco")
            Me.columnbeneficiario = MyBase.Columns("beneficiario")
            Me.columnnro_subsidio = MyBase.Columns("nro_subsidio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columnid_subsidios = New Global.System.Data.DataColumn("id_subsidios", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_subsidios)
            Me.columnid_cuentas = New Global.System.Data.DataColumn("id_cuentas", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cuentas)
            Me.columnfecha_presentacion = New Global.System.Data.DataColumn("fecha_presentacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_presentacion)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columndebe = New Global.System.Data.DataColumn("debe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebe)
            Me.columnhaber = New Global.System.Data.DataColumn("haber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhaber)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnasociado = New Global.System.Data.DataColumn("asociado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnasociado)
            Me.columndni = New Global.System.Data.DataColumn("dni", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndni)
            Me.columntip_parentesco = New Global.System.Data.DataColumn("tip_parentesco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntip_parentesco)
            Me.columnbeneficiario = New Global.System.Data.DataColumn("beneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeneficiario)
            Me.columnnro_subsidio = New Global.System.Data.DataColumn("nro_subsidio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_subsidio)
            Me.columnid_entidad.AllowDBNull = false
            Me.columnid_subsidios.AllowDBNull = false
            Me.columnid_cuentas.AllowDBNull = false
            Me.columnfecha_presentacion.AllowDBNull = false
            Me.columndescripcion.AllowDBNull = false
            Me.columndescripcion.MaxLength = 60
            Me.columnobservaciones.MaxLength = 150
            Me.columnasociado.AllowDBNull = false
            Me.columnasociado.MaxLength = 50
            Me.columndni.AllowDBNull = false
            Me.columntip_parentesco.AllowDBNull = false
            Me.columntip_parentesco.MaxLength = 15
            Me.columnbeneficiario.AllowDBNull = false
            Me.columnbeneficiario.MaxLength = 50
            Me.columnnro_subsidio.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSaldosSubsidiosRow() As SaldosSubsidiosRow
            Return CType(Me.NewRow,SaldosSubsidiosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SaldosSubsidiosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SaldosSubsidiosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SaldosSubsidiosRowChangedEvent) Is Nothing) Then
                RaiseEvent SaldosSubsidiosRowChanged(Me, New SaldosSubsidiosRowChangeEvent(CType(e.Row,SaldosSubsidiosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SaldosSubsidiosRowChangingEvent) Is Nothing) Then
                RaiseEvent SaldosSubsidiosRowChanging(Me, New SaldosSubsidiosRowChangeEvent(CType(e.Row,SaldosSubsidiosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SaldosSubsidiosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SaldosSubsidiosRowDeleted(Me, New SaldosSubsidiosRowChangeEvent(CType(e.Row,SaldosSubsidiosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SaldosSubsidiosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SaldosSubsidiosRowDeleting(Me, New SaldosSubsidiosRowChangeEvent(CType(e.Row,SaldosSubsidiosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSaldosSubsidiosRow(ByVal row As SaldosSubsidiosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SubsidiosDS = New SubsidiosDS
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
            attribute2.FixedValue = "SaldosSubsidiosDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class subsidiosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_subsidios As Global.System.Data.DataColumn
        
        Private columnfecha_presentacion As Global.System.Data.DataColumn
        
        Private columnobservaciones As Global.System.Data.DataColumn
        
        Private columnid_tipo_sub As Global.System.Data.DataColumn
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columnparentesco As Global.System.Data.DataColumn
        
        Private columnnro_subsidio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "subsidios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_subsidiosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_subsidios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_presentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_presentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_tipo_subColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_tipo_sub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_entidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_entidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parentescoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentesco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_subsidioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_subsidio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubsidiosDS.subsidiosRow
            Get
                Return CType(Me.Rows(index),SubsidiosDS.subsidiosRow)
            End Get
        End Property
        
        Public Event subsidiosRowChanging As subsidiosRowChangeEventHandler
        
        Public Event subsidiosRowChanged As subsidiosRowChangeEventHandler
        
        Public Event subsidiosRowDeleting As subsidiosRowChangeEventHandler
        
        Public Event subsidiosRowDeleted As subsidiosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsubsidiosRow(ByVal row As subsidiosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsubsidiosRow(ByVal id_subsidios As UInteger, ByVal fecha_presentacion As Date, ByVal observaciones As String, ByVal id_tipo_sub As UShort, ByVal id_entidad As UInteger, ByVal parentesco As UInteger, ByVal nro_subsidio As String) As subsidiosRow
            Dim rowsubsidiosRow As subsidiosRow = CType(Me.NewRow,subsidiosRow)
            Dim columnValuesArray() As Object = New Object() {id_subsidios, fecha_presentacion, observaciones, id_tipo_sub, id_entidad, parentesco, nro_subsidio}
            rowsubsidiosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsubsidiosRow)
            Return rowsubsidiosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_subsidios(ByVal id_subsidios As UInteger) As subsidiosRow
            Return CType(Me.Rows.Find(New Object() {id_subsidios}),subsidiosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As subsidiosDataTable = CType(MyBase.Clone,subsidiosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New subsidiosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_subsidios = MyBase.Columns("id_subsidios")
            Me.columnfecha_presentacion = MyBase.Columns("fecha_presentacion")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnid_tipo_sub = MyBase.Columns("id_tipo_sub")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnparentesco = MyBase.Columns("parentesco")
            Me.columnnro_subsidio = MyBase.Columns("nro_subsidio")
        End Sub
        
    End Class
    
End Class
