Option Strict Off
Option Explicit On

Partial Public Class Reportes2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComprobResSinHabitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ComprobResSinHabitRowDeleting As ComprobResSinHabitRowChangeEventHandler
        
        Public Event ComprobResSinHabitRowDeleted As ComprobResSinHabitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddComprobResSinHabitRow(ByVal row As ComprobResSinHabitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddComprobResSinHabitRow(ByVal hora_entrada As Date, ByVal hora_salida As Date, ByVal cant_personas As UShort, ByVal nya As String, ByVal dni As UInteger, ByVal tipo_doc As String, ByVal telefono As String, ByVal id_turnos As UInteger, ByVal fecha_entrada As Date, ByVal fecha_salida As Date, ByVal comprobante As String, ByVal casa_docente As String, ByVal tel_casa As String, ByVal dom_casa As String) As ComprobResSinHabitRow
            Dim rowComprobResSinHabitRow As ComprobResSinHabitRow = CType(Me.NewRow,ComprobResSinHabitRow)
            Dim columnValuesArray() As Object = New Object() {hora_entrada, hora_salida, cant_personas, nya, dni, tipo_doc, telefono, id_turnos, fecha_entrada, fecha_salida, comprobante, casa_docente, tel_casa, dom_casa}
            rowComprobResSinHabitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComprobResSinHabitRow)
            Return rowComprobResSinHabitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComprobResSinHabitDataTable = CType(MyBase.Clone,ComprobResSinHabitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComprobResSinHabitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnhora_entrada = MyBase.Columns("hora_entrada")
            Me.columnhora_salida = MyBase.Columns("hora_salida")
            Me.columncant_personas = MyBase.Columns("cant_personas")
            Me.columnnya = MyBase.Columns("nya")
            Me.columndni = MyBase.Columns("dni")
            Me.columntipo_doc = MyBase.Columns("tipo_doc")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnid_turnos = MyBase.Columns("id_turnos")
            Me.columnfecha_entrada = MyBase.Columns("fecha_entrada")
            Me.columnfecha_salida = MyBase.Columns("fecha_salida")
            Me.columncomprobante = MyBase.Columns("comprobante")
            Me.columncasa_docente = MyBase.Columns("casa_docente")
            Me.columntel_casa = MyBase.Columns("tel_casa")
            Me.columndom_casa = MyBase.Columns("dom_casa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnhora_entrada = New Global.System.Data.DataColumn("hora_entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora_entrada)
            Me.columnhora_salida = New Global.System.Data.DataColumn("hora_salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhora_salida)
            Me.columncant_personas = New Global.System.Data.DataColumn("cant_personas", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncant_personas)
            Me.columnnya = New Global.System.Data.DataColumn("nya", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnya)
            Me.columndni = New Global.System.Data.DataColumn("dni", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndni)
            Me.columntipo_doc = New Global.System.Data.DataColumn("tipo_doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_doc)
            Me.columntelefono = New Global.System.Data.DataColumn("telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefono)
            Me.columnid_turnos = New Global.System.Data.DataColumn("id_turnos", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_turnos)
            Me.columnfecha_entrada = New Global.System.Data.DataColumn("fecha_entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_entrada)
            Me.columnfecha_salida = New Global.System.Data.DataColumn("fecha_salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_salida)
            Me.columncomprobante = New Global.System.Data.DataColumn("comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomprobante)
            Me.columncasa_docente = New Global.System.Data.DataColumn("casa_docente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncasa_docente)
            Me.columntel_casa = New Global.System.Data.DataColumn("tel_casa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel_casa)
            Me.columndom_casa = New Global.System.Data.DataColumn("dom_casa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndom_casa)
            Me.columnhora_entrada.AllowDBNull = false
            Me.columnhora_salida.AllowDBNull = false
            Me.columncant_personas.AllowDBNull = false
            Me.columnnya.AllowDBNull = false
            Me.columnnya.MaxLength = 50
            Me.columndni.AllowDBNull = false
            Me.columntipo_doc.MaxLength = 9
            Me.columntelefono.MaxLength = 150
            Me.columnid_turnos.AllowDBNull = false
            Me.columnfecha_entrada.AllowDBNull = false
            Me.columncomprobante.MaxLength = 20
            Me.columncasa_docente.AllowDBNull = false
            Me.columncasa_docente.MaxLength = 34
            Me.columntel_casa.MaxLength = 15
            Me.columndom_casa.AllowDBNull = false
            Me.columndom_casa.MaxLength = 57
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewComprobResSinHabitRow() As ComprobResSinHabitRow
            Return CType(Me.NewRow,ComprobResSinHabitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComprobResSinHabitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComprobResSinHabitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ComprobResSinHabitRowChangedEvent) Is Nothing) Then
                RaiseEvent ComprobResSinHabitRowChanged(Me, New ComprobResSinHabitRowChangeEvent(CType(e.Row,ComprobResSinHabitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ComprobResSinHabitRowChangingEvent) Is Nothing) Then
                RaiseEvent ComprobResSinHabitRowChanging(Me, New ComprobResSinHabitRowChangeEvent(CType(e.Row,ComprobResSinHabitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ComprobResSinHabitRowDeletedEvent) Is Nothing) Then
                RaiseEvent ComprobResSinHabitRowDeleted(Me, New ComprobResSinHabitRowChangeEvent(CType(e.Row,ComprobResSinHabitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ComprobResSinHabitRowDeletingEvent) Is Nothing) Then
                RaiseEvent ComprobResSinHabitRowDeleting(Me, New ComprobResSinHabitRowChangeEvent(CType(e.Row,ComprobResSinHabitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveComprobResSinHabitRow(ByVal row As ComprobResSinHabitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Reportes2DataSet = New Reportes2DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ComprobResSinHabitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GestionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsucursal As Global.System.Data.DataColumn
        
        Private columnid_suc As Global.System.Data.DataColumn
        
        Private columnvencimiento As Global.System.Data.DataColumn
        
        Private columncargado As Global.System.Data.DataColumn
        
        Private columnecom As Global.System.Data.DataColumn
        
        Private columnch As Global.System.Data.DataColumn
        
        Private columncaja As Global.System.Data.DataColumn
        
        Private columncuotaSoc As Global.System.Data.DataColumn
        
        Private columnsaldoante As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Gestion"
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
        Public ReadOnly Property sucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_sucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_suc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cargadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncargado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cuotaSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuotaSoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property saldoanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaldoante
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GestionRow
            Get
                Return CType(Me.Rows(index),GestionRow)
            End Get
        End Property
        
        Public Event GestionRowChanging As GestionRowChangeEventHandler
        
        Public Event GestionRowChanged As GestionRowChangeEventHandler
        
        Public Event GestionRowDeleting As GestionRowChangeEventHandler
        
        Public Event GestionRowDeleted As GestionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGestionRow(ByVal row As GestionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGestionRow(ByVal sucursal As String, ByVal id_suc As UShort, ByVal vencimiento As Date, ByVal cargado As Decimal, ByVal ecom As Decimal, ByVal ch As Decimal, ByVal caja As Decimal, ByVal cuotaSoc As Decimal, ByVal saldoante As Decimal) As GestionRow
            Dim rowGestionRow As GestionRow = CType(Me.NewRow,GestionRow)
            Dim columnValuesArray() As Object = New Object() {sucursal, id_suc, vencimiento, cargado, ecom, ch, caja, cuotaSoc, saldoante}
            rowGestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGestionRow)
            Return rowGestionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GestionDataTable = CType(MyBase.Clone,GestionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GestionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsucursal = MyBase.Columns("sucursal")
            Me.columnid_suc = MyBase.Columns("id_suc")
            Me.columnvencimiento = MyBase.Columns("vencimiento")
            Me.columncargado = MyBase.Columns("cargado")
            Me.columnecom = MyBase.Columns("ecom")
            Me.columnch = MyBase.Columns("ch")
            Me.columncaja = MyBase.Columns("caja")
            Me.columncuotaSoc = MyBase.Columns("cuotaSoc")
            Me.columnsaldoante = MyBase.Columns("saldoante")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsucursal = New Global.System.Data.DataColumn("sucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsucursal)
            Me.columnid_suc = New Global.System.Data.DataColumn("id_suc", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_suc)
            Me.columnvencimiento = New Global.System.Data.DataColumn("vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvencimiento)
            Me.columncargado = New Global.System.Data.DataColumn("cargado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncargado)
            Me.columnecom = New Global.System.Data.DataColumn("ecom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecom)
            Me.columnch = New Global.System.Data.DataColumn("ch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnch)
            Me.columncaja = New Global.System.Data.DataColumn("caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaja)
            Me.columncuotaSoc = New Global.System.Data.DataColumn("cuotaSoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuotaSoc)
            Me.columnsaldoante = New Global.System.Data.DataColumn("saldoante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaldoante)
            Me.columnsucursal.MaxLength = 50
            Me.columnid_suc.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGestionRow() As GestionRow
            Return CType(Me.NewRow,GestionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GestionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GestionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GestionRowChangedEvent) Is Nothing) Then
                RaiseEvent GestionRowChanged(Me, New GestionRowChangeEvent(CType(e.Row,GestionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GestionRowChangingEvent) Is Nothing) Then
                RaiseEvent GestionRowChanging(Me, New GestionRowChangeEvent(CType(e.Row,GestionRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
