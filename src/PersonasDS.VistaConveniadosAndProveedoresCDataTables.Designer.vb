Option Strict Off
Option Explicit On

Partial Public Class PersonasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaConveniadosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event VistaConveniadosRowDeleted As VistaConveniadosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVistaConveniadosRow(ByVal row As VistaConveniadosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVistaConveniadosRow( _
                    ByVal nombre As String,  _
                    ByVal sexo As String,  _
                    ByVal dom As String,  _
                    ByVal telefono As String,  _
                    ByVal fechnac As Date,  _
                    ByVal dni As UInteger,  _
                    ByVal mail As String,  _
                    ByVal iva As String,  _
                    ByVal id_localidad As UShort,  _
                    ByVal convenio As String,  _
                    ByVal id_entidad As UInteger,  _
                    ByVal id_conveniado As UInteger,  _
                    ByVal identiconvenio As UInteger) As VistaConveniadosRow
            Dim rowVistaConveniadosRow As VistaConveniadosRow = CType(Me.NewRow,VistaConveniadosRow)
            Dim columnValuesArray() As Object = New Object() {nombre, sexo, dom, telefono, fechnac, dni, mail, iva, id_localidad, convenio, id_entidad, id_conveniado, identiconvenio}
            rowVistaConveniadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaConveniadosRow)
            Return rowVistaConveniadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaConveniadosDataTable = CType(MyBase.Clone,VistaConveniadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaConveniadosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columndom = MyBase.Columns("dom")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnfechnac = MyBase.Columns("fechnac")
            Me.columndni = MyBase.Columns("dni")
            Me.columnmail = MyBase.Columns("mail")
            Me.columniva = MyBase.Columns("iva")
            Me.columnid_localidad = MyBase.Columns("id_localidad")
            Me.columnconvenio = MyBase.Columns("convenio")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnid_conveniado = MyBase.Columns("id_conveniado")
            Me.columnidenticonvenio = MyBase.Columns("identiconvenio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columndom = New Global.System.Data.DataColumn("dom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndom)
            Me.columntelefono = New Global.System.Data.DataColumn("telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefono)
            Me.columnfechnac = New Global.System.Data.DataColumn("fechnac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechnac)
            Me.columndni = New Global.System.Data.DataColumn("dni", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndni)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columnid_localidad = New Global.System.Data.DataColumn("id_localidad", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_localidad)
            Me.columnconvenio = New Global.System.Data.DataColumn("convenio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconvenio)
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columnid_conveniado = New Global.System.Data.DataColumn("id_conveniado", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_conveniado)
            Me.columnidenticonvenio = New Global.System.Data.DataColumn("identiconvenio", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidenticonvenio)
            Me.columnnombre.AllowDBNull = false
            Me.columnnombre.MaxLength = 50
            Me.columnsexo.MaxLength = 27
            Me.columndom.MaxLength = 57
            Me.columntelefono.MaxLength = 150
            Me.columndni.AllowDBNull = false
            Me.columnmail.MaxLength = 50
            Me.columniva.MaxLength = 72
            Me.columnid_localidad.AllowDBNull = false
            Me.columnconvenio.AllowDBNull = false
            Me.columnconvenio.MaxLength = 50
            Me.columnid_entidad.AllowDBNull = false
            Me.columnid_conveniado.AllowDBNull = false
            Me.columnidenticonvenio.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVistaConveniadosRow() As VistaConveniadosRow
            Return CType(Me.NewRow,VistaConveniadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaConveniadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaConveniadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaConveniadosRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaConveniadosRowChanged(Me, New VistaConveniadosRowChangeEvent(CType(e.Row,VistaConveniadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaConveniadosRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaConveniadosRowChanging(Me, New VistaConveniadosRowChangeEvent(CType(e.Row,VistaConveniadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaConveniadosRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaConveniadosRowDeleted(Me, New VistaConveniadosRowChangeEvent(CType(e.Row,VistaConveniadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaConveniadosRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaConveniadosRowDeleting(Me, New VistaConveniadosRowChangeEvent(CType(e.Row,VistaConveniadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVistaConveniadosRow(ByVal row As VistaConveniadosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PersonasDS = New PersonasDS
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
            attribute2.FixedValue = "VistaConveniadosDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProveedoresCDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columncuil As Global.System.Data.DataColumn
        
        Private columnnya As Global.System.Data.DataColumn
        
        Private columnestcivil As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columndom As Global.System.Data.DataColumn
        
        Private columntelefono As Global.System.Data.DataColumn
        
        Private columnfechnac As Global.System.Data.DataColumn
        
        Private columndni As Global.System.Data.DataColumn
        
        Private columntipo_doc As Global.System.Data.DataColumn
        
        Private columnmail As Global.System.Data.DataColumn
        
        Private columngrupsang As Global.System.Data.DataColumn
        
        Private columnobserv As Global.System.Data.DataColumn
        
        Private columniva As Global.System.Data.DataColumn
        
        Private columnfoto As Global.System.Data.DataColumn
        
        Private columnid_localidad As Global.System.Data.DataColumn
        
        Private columnlegajo_prov As Global.System.Data.DataColumn
        
        Private columnid_prov As Global.System.Data.DataColumn
        
        Private columncondimpgan As Global.System.Data.DataColumn
        
        Private columndescript As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columncp As Global.System.Data.DataColumn
        
        Private columnid_provincia As Global.System.Data.DataColumn
        
        Private columnnom_provincia As Global.System.Data.DataColumn
        
        Private columnfnombre As Global.System.Data.DataColumn
        
        Private columnfinanciacion As Global.System.Data.DataColumn
        
        Private columnporcentaje As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProveedoresC"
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
        Public ReadOnly Property id_entidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_entidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cuilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estcivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestcivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property domColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechnacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechnac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipo_docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grupsangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupsang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property observColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobserv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_localidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_localidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property legajo_provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlegajo_prov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_prov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property condimpganColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncondimpgan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_provincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nom_provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom_provincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fnombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfnombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property financiacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinanciacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property porcentajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporcentaje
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProveedoresCRow
            Get
                Return CType(Me.Rows(index),ProveedoresCRow)
            End Get
        End Property
        
        Public Event ProveedoresCRowChanging As ProveedoresCRowChangeEventHandler
        
        Public Event ProveedoresCRowChanged As ProveedoresCRowChangeEventHandler
        
        Public Event ProveedoresCRowDeleting As ProveedoresCRowChangeEventHandler
        
        Public Event ProveedoresCRowDeleted As ProveedoresCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProveedoresCRow(ByVal row As ProveedoresCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProveedoresCRow( _
                    ByVal id_entidad As UInteger,  _
                    ByVal cuil As String,  _
                    ByVal nya As String,  _
                    ByVal estcivil As String,  _
                    ByVal sexo As String,  _
                    ByVal dom As String,  _
                    ByVal telefono As String,  _
                    ByVal fechnac As Date,  _
                    ByVal dni As UInteger,  _
                    ByVal tipo_doc As String,  _
                    ByVal mail As String,  _
                    ByVal grupsang As String,  _
                    ByVal observ As String,  _
                    ByVal iva As String,  _
                    ByVal foto() As Byte,  _
                    ByVal id_localidad As UShort,  _
                    ByVal legajo_prov As UInteger,  _
                    ByVal id_prov As UInteger,  _
                    ByVal condimpgan As String,  _
                    ByVal descript As String,  _
                    ByVal importe As Decimal,  _
                    ByVal nombre As String,  _
                    ByVal cp As UShort,  _
                    ByVal id_provincia As UShort,  _
                    ByVal nom_provincia As String,  _
                    ByVal fnombre As String,  _
                    ByVal financiacion As String,  _
                    ByVal porcentaje As Decimal) As ProveedoresCRow
            Dim rowProveedoresCRow As ProveedoresCRow = CType(Me.NewRow,ProveedoresCRow)
            Dim columnValuesArray() As Object = New Object() {id_entidad, cuil, nya, estcivil, sexo, dom, telefono, fechnac, dni, tipo_doc, mail, grupsang, observ, iva, foto, id_localidad, legajo_prov, id_prov, condimpgan, descript, importe, nombre, cp, id_provincia, nom_provincia, fnombre, financiacion, porcentaje}
            rowProveedoresCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProveedoresCRow)
            Return rowProveedoresCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_entidadid_prov(ByVal id_entidad As UInteger, ByVal id_prov As UInteger) As ProveedoresCRow
            Return CType(Me.Rows.Find(New Object() {id_entidad, id_prov}),ProveedoresCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProveedoresCDataTable = CType(MyBase.Clone,ProveedoresCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProveedoresCDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columncuil = MyBase.Columns("cuil")
            Me.columnnya = MyBase.Columns("nya")
            Me.columnestcivil = MyBase.Columns("estcivil")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columndom = MyBase.Columns("dom")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnfechnac = MyBase.Columns("fechnac")
            Me.columndni = MyBase.Columns("dni")
            Me.columntipo_doc = MyBase.Columns("tipo_doc")
            Me.columnmail = MyBase.Columns("mail")
            Me.columngrupsang = MyBase.Columns("grupsang")
            Me.columnobserv = MyBase.Columns("observ")
            Me.columniva = MyBase.Columns("iva")
            Me.columnfoto = MyBase.Columns("foto")
            Me.columnid_localidad = MyBase.Columns("id_localidad")
            Me.columnlegajo_prov = MyBase.Columns("legajo_prov")
            Me.columnid_prov = MyBase.Columns("id_prov")
            Me.columncondimpgan = MyBase.Columns("condimpgan")
            Me.columndescript = MyBase.Columns("descript")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columncp = MyBase.Columns("cp")
            Me.columnid_provincia = MyBase.Columns("id_provincia")
            Me.columnnom_provincia = MyBase.Columns("nom_provincia")
            Me.columnfnombre = MyBase.Columns("fnombre")
            Me.columnfinanciacion = MyBase.Columns("financiacion")
            Me.columnporcentaje = MyBase.Columns("porcentaje")
        End Sub
        
    End Class
    
End Class
