Option Strict Off
Option Explicit On

Partial Public Class AyEcoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sociosDataTable
        Inherits Global.System.Data.TypedTableBase(Of sociosRow)
        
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
            attribute2.FixedValue = "sociosDataTable"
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
    Partial Public Class AsociadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AsociadosRow)
        
        Private columnid_socio As Global.System.Data.DataColumn
        
        Private columnlegajo As Global.System.Data.DataColumn
        
        Private columnfecha_ing As Global.System.Data.DataColumn
        
        Private columnissb As Global.System.Data.DataColumn
        
        Private columnsueldo As Global.System.Data.DataColumn
        
        Private columncargo As Global.System.Data.DataColumn
        
        Private columnimp_gcias As Global.System.Data.DataColumn
        
        Private columncaja_aho As Global.System.Data.DataColumn
        
        Private columnbloqueado As Global.System.Data.DataColumn
        
        Private columnid_entidad As Global.System.Data.DataColumn
        
        Private columnid_cat_afiliados As Global.System.Data.DataColumn
        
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
        
        Private columnnombre As Global.System.Data.DataColumn
        
        Private columncp As Global.System.Data.DataColumn
        
        Private columnid_provincia As Global.System.Data.DataColumn
        
        Private columnnom_provincia As Global.System.Data.DataColumn
        
        Private columnid_pais As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Asociados"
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
        Public ReadOnly Property id_socioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_socio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property legajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlegajo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fecha_ingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_ing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnissb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sueldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsueldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imp_gciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimp_gcias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property caja_ahoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncaja_aho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbloqueado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_entidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_entidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_cat_afiliadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cat_afiliados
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
        Public ReadOnly Property id_paisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_pais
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AsociadosRow
            Get
                Return CType(Me.Rows(index),AsociadosRow)
            End Get
        End Property
        
        Public Event AsociadosRowChanging As AsociadosRowChangeEventHandler
        
        Public Event AsociadosRowChanged As AsociadosRowChangeEventHandler
        
        Public Event AsociadosRowDeleting As AsociadosRowChangeEventHandler
        
        Public Event AsociadosRowDeleted As AsociadosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAsociadosRow(ByVal row As AsociadosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAsociadosRow( _
                    ByVal id_socio As UInteger,  _
                    ByVal legajo As UInteger,  _
                    ByVal fecha_ing As Date,  _
                    ByVal issb As String,  _
                    ByVal sueldo As Double,  _
                    ByVal cargo As String,  _
                    ByVal imp_gcias As String,  _
                    ByVal caja_aho As String,  _
                    ByVal bloqueado As String,  _
                    ByVal id_entidad As UInteger,  _
                    ByVal id_cat_afiliados As Short,  _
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
                    ByVal id_localidad As Short,  _
                    ByVal nombre As String,  _
                    ByVal cp As Short,  _
                    ByVal id_provincia As Short,  _
                    ByVal nom_provincia As String,  _
                    ByVal id_pais As Short) As AsociadosRow
            Dim rowAsociadosRow As AsociadosRow = CType(Me.NewRow,AsociadosRow)
            Dim columnValuesArray() As Object = New Object() {id_socio, legajo, fecha_ing, issb, sueldo, cargo, imp_gcias, caja_aho, bloqueado, id_entidad, id_cat_afiliados, cuil, nya, estcivil, sexo, dom, telefono, fechnac, dni, tipo_doc, mail, grupsang, observ, iva, foto, id_localidad, nombre, cp, id_provincia, nom_provincia, id_pais}
            rowAsociadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAsociadosRow)
            Return rowAsociadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_socio(ByVal id_socio As UInteger) As AsociadosRow
            Return CType(Me.Rows.Find(New Object() {id_socio}),AsociadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AsociadosDataTable = CType(MyBase.Clone,AsociadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsociadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_socio = MyBase.Columns("id_socio")
            Me.columnlegajo = MyBase.Columns("legajo")
            Me.columnfecha_ing = MyBase.Columns("fecha_ing")
            Me.columnissb = MyBase.Columns("issb")
            Me.columnsueldo = MyBase.Columns("sueldo")
            Me.columncargo = MyBase.Columns("cargo")
            Me.columnimp_gcias = MyBase.Columns("imp_gcias")
            Me.columncaja_aho = MyBase.Columns("caja_aho")
            Me.columnbloqueado = MyBase.Columns("bloqueado")
            Me.columnid_entidad = MyBase.Columns("id_entidad")
            Me.columnid_cat_afiliados = MyBase.Columns("id_cat_afiliados")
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
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columncp = MyBase.Columns("cp")
            Me.columnid_provincia = MyBase.Columns("id_provincia")
            Me.columnnom_provincia = MyBase.Columns("nom_provincia")
            Me.columnid_pais = MyBase.Columns("id_pais")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_socio = New Global.System.Data.DataColumn("id_socio", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_socio)
            Me.columnlegajo = New Global.System.Data.DataColumn("legajo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlegajo)
            Me.columnfecha_ing = New Global.System.Data.DataColumn("fecha_ing", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ing)
            Me.columnissb = New Global.System.Data.DataColumn("issb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissb)
            Me.columnsueldo = New Global.System.Data.DataColumn("sueldo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsueldo)
            Me.columncargo = New Global.System.Data.DataColumn("cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncargo)
            Me.columnimp_gcias = New Global.System.Data.DataColumn("imp_gcias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimp_gcias)
            Me.columncaja_aho = New Global.System.Data.DataColumn("caja_aho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncaja_aho)
            Me.columnbloqueado = New Global.System.Data.DataColumn("bloqueado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloqueado)
            Me.columnid_entidad = New Global.System.Data.DataColumn("id_entidad", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_entidad)
            Me.columnid_cat_afiliados = New Global.System.Data.DataColumn("id_cat_afiliados", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cat_afiliados)
            Me.columncuil = New Global.System.Data.DataColumn("cuil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuil)
            Me.columnnya = New Global.System.Data.DataColumn("nya", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnya)
            Me.columnestcivil = New Global.System.Data.DataColumn("estcivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestcivil)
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
            Me.columntipo_doc = New Global.System.Data.DataColumn("tipo_doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_doc)
            Me.columnmail = New Global.System.Data.DataColumn("mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmail)
            Me.columngrupsang = New Global.System.Data.DataColumn("grupsang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupsang)
            Me.columnobserv = New Global.System.Data.DataColumn("observ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobserv)
            Me.columniva = New Global.System.Data.DataColumn("iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva)
            Me.columnfoto = New Global.System.Data.DataColumn("foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoto)
            Me.columnid_localidad = New Global.System.Data.DataColumn("id_localidad", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_localidad)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columncp = New Global.System.Data.DataColumn("cp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncp)
            Me.columnid_provincia = New Global.System.Data.DataColumn("id_provincia", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_provincia)
            Me.columnnom_provincia = New Global.System.Data.DataColumn("nom_provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom_provincia)
            Me.columnid_pais = New Global.System.Data.DataColumn("id_pais", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_pais)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_socio}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnlegajo}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me.columnid_entidad}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint4", New Global.System.Data.DataColumn() {Me.columndni}, false))
            Me.columnid_socio.AllowDBNull = false
            Me.columnid_socio.Unique = true
            Me.columnlegajo.AllowDBNull = false
            Me.columnlegajo.Unique = true
            Me.columnissb.MaxLength = 100
            Me.columncargo.MaxLength = 60
            Me.columnimp_gcias.MaxLength = 1
            Me.columncaja_aho.MaxLength = 100
            Me.columnbloqueado.AllowDBNull = false
            Me.columnbloqueado.MaxLength = 1
            Me.columnid_entidad.AllowDBNull = false
            Me.columnid_entidad.Unique = true
            Me.columnid_cat_afiliados.AllowDBNull = false
            Me.columncuil.MaxLength = 13
            Me.columnnya.AllowDBNull = false
            Me.columnnya.MaxLength = 50
            Me.columnestcivil.MaxLength = 7
            Me.columnsexo.MaxLength = 9
            Me.columndom.MaxLength = 57
            Me.columntelefono.MaxLength = 150
            Me.columndni.AllowDBNull = false
            Me.columndni.Unique = true
            Me.columntipo_doc.MaxLength = 9
            Me.columnmail.MaxLength = 50
            Me.columngrupsang.MaxLength = 3
            Me.columnobserv.MaxLength = 30
            Me.columniva.MaxLength = 24
            Me.columnid_localidad.AllowDBNull = false
            Me.columnnombre.AllowDBNull = false
            Me.columnnombre.MaxLength = 36
            Me.columncp.AllowDBNull = false
            Me.columnid_provincia.AllowDBNull = false
            Me.columnnom_provincia.AllowDBNull = false
            Me.columnnom_provincia.MaxLength = 22
            Me.columnid_pais.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAsociadosRow() As AsociadosRow
            Return CType(Me.NewRow,AsociadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AsociadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsociadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AsociadosRowChangedEvent) Is Nothing) Then
                RaiseEvent AsociadosRowChanged(Me, New AsociadosRowChangeEvent(CType(e.Row,AsociadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AsociadosRowChangingEvent) Is Nothing) Then
                RaiseEvent AsociadosRowChanging(Me, New AsociadosRowChangeEvent(CType(e.Row,AsociadosRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
