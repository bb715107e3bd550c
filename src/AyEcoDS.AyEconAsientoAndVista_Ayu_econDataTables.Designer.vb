Option Strict Off
Option Explicit On

Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AyEconAsientoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyEconAsientoRow)
        
        Public Event AyEconAsientoRowChanging As AyEconAsientoRowChangeEventHandler
        
        Public Event AyEconAsientoRowChanged As AyEconAsientoRowChangeEventHandler
        
        Public Event AyEconAsientoRowDeleting As AyEconAsientoRowChangeEventHandler
        
        Public Event AyEconAsientoRowDeleted As AyEconAsientoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAyEconAsientoRow(ByVal row As AyEconAsientoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAyEconAsientoRow(ByVal cuenta_c As UInteger, ByVal cuenta_i As UInteger, ByVal nro_cuota As SByte, ByVal importe As Decimal, ByVal porc_int_saldo As Decimal, ByVal porc_seg_vida As Decimal, ByVal descuenta As String, ByVal fecha_p As Date) As AyEconAsientoRow
            Dim rowAyEconAsientoRow As AyEconAsientoRow = CType(Me.NewRow,AyEconAsientoRow)
            Dim columnValuesArray() As Object = New Object() {cuenta_c, cuenta_i, nro_cuota, importe, porc_int_saldo, porc_seg_vida, descuenta, fecha_p}
            rowAyEconAsientoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAyEconAsientoRow)
            Return rowAyEconAsientoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AyEconAsientoDataTable = CType(MyBase.Clone,AyEconAsientoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AyEconAsientoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncuenta_c = MyBase.Columns("cuenta_c")
            Me.columncuenta_i = MyBase.Columns("cuenta_i")
            Me.columnnro_cuota = MyBase.Columns("nro_cuota")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnporc_int_saldo = MyBase.Columns("porc_int_saldo")
            Me.columnporc_seg_vida = MyBase.Columns("porc_seg_vida")
            Me.columndescuenta = MyBase.Columns("descuenta")
            Me.columnfecha_p = MyBase.Columns("fecha_p")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncuenta_c = New Global.System.Data.DataColumn("cuenta_c", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuenta_c)
            Me.columncuenta_i = New Global.System.Data.DataColumn("cuenta_i", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuenta_i)
            Me.columnnro_cuota = New Global.System.Data.DataColumn("nro_cuota", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_cuota)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnporc_int_saldo = New Global.System.Data.DataColumn("porc_int_saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporc_int_saldo)
            Me.columnporc_seg_vida = New Global.System.Data.DataColumn("porc_seg_vida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporc_seg_vida)
            Me.columndescuenta = New Global.System.Data.DataColumn("descuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescuenta)
            Me.columnfecha_p = New Global.System.Data.DataColumn("fecha_p", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_p)
            Me.columncuenta_c.AllowDBNull = false
            Me.columncuenta_i.AllowDBNull = false
            Me.columnnro_cuota.AllowDBNull = false
            Me.columnimporte.AllowDBNull = false
            Me.columndescuenta.MaxLength = 21
            Me.columnfecha_p.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAyEconAsientoRow() As AyEconAsientoRow
            Return CType(Me.NewRow,AyEconAsientoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AyEconAsientoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AyEconAsientoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AyEconAsientoRowChanged(Me, New AyEconAsientoRowChangeEvent(CType(e.Row,AyEconAsientoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AyEconAsientoRowChanging(Me, New AyEconAsientoRowChangeEvent(CType(e.Row,AyEconAsientoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AyEconAsientoRowDeleted(Me, New AyEconAsientoRowChangeEvent(CType(e.Row,AyEconAsientoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AyEconAsientoRowDeleting(Me, New AyEconAsientoRowChangeEvent(CType(e.Row,AyEconAsientoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAyEconAsientoRow(ByVal row As AyEconAsientoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AyEcoDS = New AyEcoDS()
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
            attribute2.FixedValue = "AyEconAsientoDataTable"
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
    Partial Public Class Vista_Ayu_econDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vista_Ayu_econRow)
        
        Private columnid_ayu_eco As Global.System.Data.DataColumn
        
        Private columnfecha_p As Global.System.Data.DataColumn
        
        Private columnnya As Global.System.Data.DataColumn
        
        Private columndni As Global.System.Data.DataColumn
        
        Private columnnro_cuota As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columndescr As Global.System.Data.DataColumn
        
        Private columnporc_int_saldo As Global.System.Data.DataColumn
        
        Private columnid_t_ayu_eco As Global.System.Data.DataColumn
        
        Private columnnro_ayuda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vista_Ayu_econ"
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
        Public ReadOnly Property id_ayu_ecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ayu_eco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_p
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_cuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_cuota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property porc_int_saldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporc_int_saldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_t_ayu_ecoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_t_ayu_eco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nro_ayudaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_ayuda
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vista_Ayu_econRow
            Get
                Return CType(Me.Rows(index),Vista_Ayu_econRow)
            End Get
        End Property
        
        Public Event Vista_Ayu_econRowChanging As Vista_Ayu_econRowChangeEventHandler
        
        Public Event Vista_Ayu_econRowChanged As Vista_Ayu_econRowChangeEventHandler
        
        Public Event Vista_Ayu_econRowDeleting As Vista_Ayu_econRowChangeEventHandler
        
        Public Event Vista_Ayu_econRowDeleted As Vista_Ayu_econRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVista_Ayu_econRow(ByVal row As Vista_Ayu_econRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVista_Ayu_econRow(ByVal id_ayu_eco As UInteger, ByVal fecha_p As Date, ByVal nya As String, ByVal dni As UInteger, ByVal nro_cuota As SByte, ByVal importe As Decimal, ByVal descr As String, ByVal porc_int_saldo As Decimal, ByVal id_t_ayu_eco As UShort, ByVal nro_ayuda As String) As Vista_Ayu_econRow
            Dim rowVista_Ayu_econRow As Vista_Ayu_econRow = CType(Me.NewRow,Vista_Ayu_econRow)
            Dim columnValuesArray() As Object = New Object() {id_ayu_eco, fecha_p, nya, dni, nro_cuota, importe, descr, porc_int_saldo, id_t_ayu_eco, nro_ayuda}
            rowVista_Ayu_econRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVista_Ayu_econRow)
            Return rowVista_Ayu_econRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vista_Ayu_econDataTable = CType(MyBase.Clone,Vista_Ayu_econDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vista_Ayu_econDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_ayu_eco = MyBase.Columns("id_ayu_eco")
            Me.columnfecha_p = MyBase.Columns("fecha_p")
            Me.columnnya = MyBase.Columns("nya")
            Me.columndni = MyBase.Columns("dni")
            Me.columnnro_cuota = MyBase.Columns("nro_cuota")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columndescr = MyBase.Columns("descr")
            Me.columnporc_int_saldo = MyBase.Columns("porc_int_saldo")
            Me.columnid_t_ayu_eco = MyBase.Columns("id_t_ayu_eco")
            Me.columnnro_ayuda = MyBase.Columns("nro_ayuda")
        End Sub
        
    End Class
    
End Class
