' Holds tickets, their comments and a ticket-to-user pairing in memory as three typed tables
' inside one DataSet, with typed rows and per-table change events. variosDS builds the tables and
' the ticket-to-comment relation in InitClass, then keeps them in fields that InitVars re-reads by
' name whenever the schema is replaced: deserialization, XML reads, cloning, or a table or
' relation being removed. Each table class creates its columns and constraints in InitClass and
' caches the column objects in InitVars. Through NewRowFromBuilder it hands out rows of its own
' row class, whose properties read and write through those cached columns. When the XML schema
' travels with the data, the serialization paths rebuild it by wrapping each plain table, found by
' name, in its typed class before merging. The static schema providers give XML serialization the
' dataset's XSD and add it to a schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("variosDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class variosDS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the table named "ticket" in Tables. InitClass sets it at construction, and
    ''' InitVars looks it up again by name. After a schema load that has no such table it is
    ''' Nothing, and so is the ticket property.
    ''' </summary>
    Private tableticket As ticketDataTable
    
    ''' <summary>
    ''' Typed handle on "ticket_coment". It follows the same rule as tableticket: it is set by
    ''' InitClass and re-read by name in InitVars, so it can be Nothing after a load without that
    ''' table.
    ''' </summary>
    Private tableticket_coment As ticket_comentDataTable
    
    ''' <summary>
    ''' Typed handle on "ticket_users", kept like the other two table fields. This table takes part
    ''' in no relation, so nothing else in the dataset depends on its rows.
    ''' </summary>
    Private tableticket_users As ticket_usersDataTable
    
    ''' <summary>
    ''' Relation from ticket.id_ticket to ticket_coment.id_ticket. The string "ticket_ticket_coment"
    ''' is used here, in InitVars, in ticketRow.Getticket_comentRows and in
    ''' ticket_comentRow.ticketRow. Renaming it in one place breaks the lookups in the others.
    ''' </summary>
    Private relationticket_ticket_coment As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. Starting at IncludeSchema means
    ''' serialized output carries the XML schema alongside the rows, unless a caller switches to
    ''' ExcludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' The schema is built between BeginInit and EndInit, so the DataSet treats the tables and
        ' the relation as one initialization that finishes only when all of them exist.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached after InitClass, so building the schema does not trigger
        ' SchemaChanged. From here on, removing any table or relation makes the cached fields
        ' follow the collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base constructor not to build a schema itself. This
        ' constructor then picks how to rebuild it, depending on the payload format and the schema
        ' mode.
        MyBase.New(info, context, false)
        ' A binary payload already holds the typed tables, and their serialization constructors
        ' rebind their own columns. So only the dataset-level fields are re-read here with
        ' InitVars(False), and the early return skips the XML schema path.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For XML-based payloads the schema text is stored under the key "XmlSchema". It must be
        ' read before any row data, because rows need their columns to exist.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema text decides which tables exist. It is parsed into a
        ' plain DataSet first, so each table can be swapped for its typed class before the schema
        ' is copied in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Tables are matched by exact name, and a missing one is simply skipped. Its field
            ' then stays Nothing after InitVars, and the matching property returns Nothing.
            If (Not (ds.Tables("ticket")) Is Nothing) Then
                ' The copy constructor takes only table-level settings, not columns. The columns,
                ' constraints and relation arrive through the Merge below, and the typed table
                ' receives them because it is already registered under the same name.
                MyBase.Tables.Add(New ticketDataTable(ds.Tables("ticket")))
            End If
            If (Not (ds.Tables("ticket_coment")) Is Nothing) Then
                MyBase.Tables.Add(New ticket_comentDataTable(ds.Tables("ticket_coment")))
            End If
            If (Not (ds.Tables("ticket_users")) Is Nothing) Then
                MyBase.Tables.Add(New ticket_usersDataTable(ds.Tables("ticket_users")))
            End If
            ' Dataset-level settings are copied before Merge so the merged tables inherit the
            ' incoming name, namespace, locale and case rules rather than those of an empty
            ' instance.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints comes from the payload, so a sender that turned constraint
            ' checking off keeps it off here.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges, together with MissingSchemaAction.Add, lets Merge
            ' add every column, constraint and relation from the parsed schema into the typed
            ' tables, which start with no columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' With initTable defaulting to True, this rebinds the dataset fields and each table's
            ' column fields. The row properties depend on those column fields and would fail
            ' against Nothing columns.
            Me.InitVars
        Else
            ' With ExcludeSchema, the serialized schema text is read directly into this instance
            ' instead of through a plain DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place. Calling this earlier would leave
        ' the rows with no columns to fill.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the Merge and schema reads above do not call InitVars
        ' partway through the rebuild.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticket() As ticketDataTable
        Get
            ' Returns the cached handle. After a load whose schema lacked the "ticket" table it is
            ' Nothing, so callers that accept foreign payloads should check it.
            Return Me.tableticket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticket_coment() As ticket_comentDataTable
        Get
            ' Returns the cached handle to "ticket_coment". It can be Nothing under the same
            ' conditions as the ticket property.
            Return Me.tableticket_coment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticket_users() As ticket_usersDataTable
        Get
            ' Returns the cached handle to "ticket_users". It can be Nothing under the same
            ' conditions as the ticket property.
            Return Me.tableticket_users
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the backing field rather than the base property, so the default of
            ' IncludeSchema applies until a caller changes it.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Only stores the value. It takes effect the next time the dataset is serialized, and
            ' Clone copies it across.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows only to mark the collection Hidden for designer serialization. It returns
            ' the same base collection, so adding or removing through it still fires
            ' SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Hidden from designer serialization in the same way as Tables, and it returns the
            ' base collection unchanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds the same fixed schema as the public constructor but attaches no SchemaChanged
        ' handlers. Removing a table from an instance built this way does not refresh the cached
        ' fields.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates an instance of this class and copies the schema without rows.
        ' InitVars then points the clone's fields at its own tables, not this instance's.
        Dim cln As variosDS = CType(MyBase.Clone,variosDS)
        cln.InitVars
        ' The mode lives in this class's own backing field, so it is copied explicitly to make the
        ' clone serialize the same way as the original.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing the Tables contents into code, because
        ' InitClass rebuilds them at construction anyway.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps the designer from writing the relation into code; InitClass adds
        ' it itself.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads the incoming XML to tell whether it carries an inline schema. The branch taken
        ' decides whether the schema built by InitClass is kept or replaced.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables, relations and rows, so the incoming schema replaces the one
            ' InitClass built instead of being merged on top of it.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads both the inline schema and the rows into a plain DataSet. The Merge below then
            ' copies rows as well as schema into the typed tables.
            ds.ReadXml(reader)
            If (Not (ds.Tables("ticket")) Is Nothing) Then
                MyBase.Tables.Add(New ticketDataTable(ds.Tables("ticket")))
            End If
            If (Not (ds.Tables("ticket_coment")) Is Nothing) Then
                MyBase.Tables.Add(New ticket_comentDataTable(ds.Tables("ticket_coment")))
            End If
            If (Not (ds.Tables("ticket_users")) Is Nothing) Then
                MyBase.Tables.Add(New ticket_usersDataTable(ds.Tables("ticket_users")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here the Merge brings the rows along with the columns. Because preserveChanges is
            ' False, the row states from the XML are taken as they arrive.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the rows are read into the existing typed schema. InitVars
            ' then refreshes the cached fields in case the read altered the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema into memory and parses it back, producing an XmlSchema object that
        ' describes exactly the current tables, columns and relation.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because the writer leaves the stream at its end. Without it the
        ' reader would start past the last byte and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The default overload also rebinds each table's column fields. Use it wherever the tables
        ' may be new objects.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table gives Nothing. A table with this name that is not a
        ' ticketDataTable would make the cast throw InvalidCastException.
        Me.tableticket = CType(MyBase.Tables("ticket"),ticketDataTable)
        ' When initTable is False, only the table handle is refreshed. This suits the binary path,
        ' where the tables have already rebound their own columns.
        If (initTable = true) Then
            If (Not (Me.tableticket) Is Nothing) Then
                Me.tableticket.InitVars
            End If
        End If
        ' Same lookup and cast rule as for "ticket", applied to "ticket_coment".
        Me.tableticket_coment = CType(MyBase.Tables("ticket_coment"),ticket_comentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableticket_coment) Is Nothing) Then
                Me.tableticket_coment.InitVars
            End If
        End If
        ' Same lookup and cast rule as for "ticket", applied to "ticket_users".
        Me.tableticket_users = CType(MyBase.Tables("ticket_users"),ticket_usersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableticket_users) Is Nothing) Then
                Me.tableticket_users.InitVars
            End If
        End If
        ' The relation is found by name and comes back as Nothing when absent, for example after a
        ' schema load that did not define it.
        Me.relationticket_ticket_coment = Me.Relations("ticket_ticket_coment")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName and Namespace appear in every XML document and schema this dataset writes.
        ' The schema provider methods read Namespace from a fresh instance, so changing it here
        ' changes their output too.
        Me.DataSetName = "variosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/variosDS.xsd"
        ' With constraints enforced, the unique keys and non-null column rules are checked as rows
        ' are added or changed. Adding a second ticket with the same id_ticket throws
        ' ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created and added before the relation, because a DataRelation can only
        ' join columns of tables that already belong to this DataSet.
        Me.tableticket = New ticketDataTable()
        MyBase.Tables.Add(Me.tableticket)
        Me.tableticket_coment = New ticket_comentDataTable()
        MyBase.Tables.Add(Me.tableticket_coment)
        Me.tableticket_users = New ticket_usersDataTable()
        MyBase.Tables.Add(Me.tableticket_users)
        ' Parent column ticket.id_ticket, child column ticket_coment.id_ticket. Both are UInteger,
        ' as a relation requires matching column types. The final False is the createConstraints
        ' argument.
        Me.relationticket_ticket_coment = New Global.System.Data.DataRelation("ticket_ticket_coment", New Global.System.Data.DataColumn() {Me.tableticket.id_ticketColumn}, New Global.System.Data.DataColumn() {Me.tableticket_coment.id_ticketColumn}, false)
        Me.Relations.Add(Me.relationticket_ticket_coment)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeticket() As Boolean
        ' Returning False keeps the designer from serializing this table's contents, as with
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeticket_coment() As Boolean
        ' Returning False keeps the designer from serializing this table's contents.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeticket_users() As Boolean
        ' Returning False keeps the designer from serializing this table's contents.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. Code that adds tables is expected to call InitVars
        ' itself afterwards, as the serialization and XML-read paths do.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the full dataset schema. Each call
        ' therefore builds all three tables just to describe them.
        Dim ds As variosDS = New variosDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence of any element from the dataset's namespace. The real
        ' structure lives in the full schema that is added to xs below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only when xs already holds a schema for the same target namespace does the method check
        ' whether that schema is byte-for-byte the one it would add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's serialized schema once. s2 is truncated and refilled for
                ' each candidate schema in the namespace.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so a candidate of 1498 bytes against a dataset
                    ' schema of 1500 bytes is skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Compares the two streams byte by byte, advancing both. If the first
                        ' bytes already differ, s1 stops at position 1 of, say, 1500, the check
                        ' below fails, and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the comparison reaches the end of s1, the schema counts as already
                        ' present, so the type is returned without adding a second copy to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on the early return as well as on a normal
                ' exit from the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent from xs or no candidate matched, so the dataset
        ' schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' One delegate per table, so handlers receive event arguments whose Row is already the table's
    ''' row class and need no cast.
    ''' </summary>
    Public Delegate Sub ticketRowChangeEventHandler(ByVal sender As Object, ByVal e As ticketRowChangeEvent)
    
    Public Delegate Sub ticket_comentRowChangeEventHandler(ByVal sender As Object, ByVal e As ticket_comentRowChangeEvent)
    
    Public Delegate Sub ticket_usersRowChangeEventHandler(ByVal sender As Object, ByVal e As ticket_usersRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ticketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles for "ticket". InitClass creates them and InitVars re-reads them by name
        ''' after a clone or deserialization. Every ticketRow property reads and writes through
        ''' them.
        ''' </summary>
        Private columnid_ticket As Global.System.Data.DataColumn
        
        Private columntitulo As Global.System.Data.DataColumn
        
        Private columnfechahora As Global.System.Data.DataColumn
        
        Private columntexto As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columnid_usuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass. "ticket" is the name variosDS.InitVars and
            ' the deserialization paths look up, so both must match.
            Me.TableName = "ticket"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' This constructor wraps a table parsed from XML: it copies names and settings but no
            ' columns. It relies on a later Merge to add the columns, and on InitVars to bind
            ' them.
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the source's DataSet. Settings that
            ' match keep being inherited from the DataSet this table joins. table.DataSet must not
            ' be Nothing here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, so two culture objects with
            ' the same name count as equal and nothing is copied.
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
            ' The base restores columns and rows from the serialized data. InitVars then binds the
            ' column fields, which is why the dataset's binary path can skip the per-table rebind.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_ticketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ticket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechahoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechahora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property textoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntexto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_usuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted, so it can exceed the number of live tickets.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ticketRow
            Get
                ' Valid indexes run from 0 to Count - 1, and anything else throws
                ' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every
                ' row a ticketRow.
                Return CType(Me.Rows(index),ticketRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the OnRowChanging override after the base RowChanging event. The other three
        ''' ticket events follow the same order in their own overrides.
        ''' </summary>
        Public Event ticketRowChanging As ticketRowChangeEventHandler
        
        Public Event ticketRowChanged As ticketRowChangeEventHandler
        
        Public Event ticketRowDeleting As ticketRowChangeEventHandler
        
        Public Event ticketRowDeleted As ticketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddticketRow(ByVal row As ticketRow)
            ' The row must come from NewticketRow on this table. Rows.Add rejects a row that
            ' already belongs to a table, and it checks the key and non-null rules before the row
            ' becomes visible.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddticketRow(ByVal id_ticket As UInteger, ByVal titulo As String, ByVal fechahora As Date, ByVal texto As String, ByVal estado As String, ByVal id_usuario As UShort) As ticketRow
            Dim rowticketRow As ticketRow = CType(Me.NewRow,ticketRow)
            ' Values are assigned by position, so the array order must match the order in which
            ' InitClass adds the columns: id_ticket, titulo, fechahora, texto, estado, id_usuario.
            Dim columnValuesArray() As Object = New Object() {id_ticket, titulo, fechahora, texto, estado, id_usuario}
            rowticketRow.ItemArray = columnValuesArray
            ' Adding fails if the key is already taken. For example, calling AddticketRow twice
            ' with id_ticket 5 throws ConstraintException on the second call, and that row is not
            ' added.
            Me.Rows.Add(rowticketRow)
            Return rowticketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_ticket(ByVal id_ticket As UInteger) As ticketRow
            ' Rows.Find works because Constraint1 makes id_ticket the primary key. It returns
            ' Nothing when no row has the given id, so FindByid_ticket(42) on an empty table gives
            ' Nothing.
            Return CType(Me.Rows.Find(New Object() {id_ticket}),ticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows, whose items are ticketRow at runtime, so For Each loops
            ' can declare a ticketRow loop variable.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema without
            ' rows. InitVars then rebinds the column fields to the clone's own columns.
            Dim cln As ticketDataTable = CType(MyBase.Clone,ticketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a fresh table of the same kind, for Clone
            ' and Copy, so the result is a ticketDataTable rather than a plain DataTable.
            Return New ticketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup is by name. A schema loaded without one of these columns leaves its
            ' field Nothing, and the matching ticketRow property then fails when used.
            Me.columnid_ticket = MyBase.Columns("id_ticket")
            Me.columntitulo = MyBase.Columns("titulo")
            Me.columnfechahora = MyBase.Columns("fechahora")
            Me.columntexto = MyBase.Columns("texto")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnid_usuario = MyBase.Columns("id_usuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the positions that AddticketRow's value
            ' array and ItemArray rely on.
            Me.columnid_ticket = New Global.System.Data.DataColumn("id_ticket", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ticket)
            Me.columntitulo = New Global.System.Data.DataColumn("titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntitulo)
            Me.columnfechahora = New Global.System.Data.DataColumn("fechahora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechahora)
            Me.columntexto = New Global.System.Data.DataColumn("texto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntexto)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnid_usuario = New Global.System.Data.DataColumn("id_usuario", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            ' The True argument makes Constraint1 the primary key on id_ticket, which
            ' FindByid_ticket needs. Constraint names only have to be unique within one table, so
            ' ticket_coment can use the same name.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_ticket}, true))
            ' Every ticket column refuses null, so a row added without one of its values throws
            ' NoNullAllowedException at Rows.Add.
            Me.columnid_ticket.AllowDBNull = false
            Me.columnid_ticket.Unique = true
            Me.columntitulo.AllowDBNull = false
            ' titulo holds at most 100 characters. Assigning a 101-character string throws
            ' ArgumentException when it is set, before the row is added.
            Me.columntitulo.MaxLength = 100
            Me.columnfechahora.AllowDBNull = false
            Me.columntexto.AllowDBNull = false
            ' texto is capped at 65535 characters. Longer text is rejected on assignment in the
            ' same way as titulo.
            Me.columntexto.MaxLength = 65535
            Me.columnestado.AllowDBNull = false
            ' estado holds a single character. Assigning a two-character string such as "AB" is
            ' rejected when set.
            Me.columnestado.MaxLength = 1
            Me.columnid_usuario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewticketRow() As ticketRow
            ' The new row is detached, and every column holds DBNull until it is assigned. It
            ' joins the table only through AddticketRow or Rows.Add.
            Return CType(Me.NewRow,ticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, by NewRow, loading or merging, is built here as a
            ' ticketRow. This is what makes the casts in Item and in the events hold.
            Return New ticketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds row arrays, so arrays from Select or
            ' GetChildRows can be cast to ticketRow().
            Return GetType(ticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when a handler is
            ' attached, which avoids creating event arguments that nobody reads.
            MyBase.OnRowChanged(e)
            If (Not (Me.ticketRowChangedEvent) Is Nothing) Then
                RaiseEvent ticketRowChanged(Me, New ticketRowChangeEvent(CType(e.Row,ticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the changing event. Handlers see the row before the change is
            ' committed, and e.Action says whether it is an add, a change or a commit.
            MyBase.OnRowChanging(e)
            If (Not (Me.ticketRowChangingEvent) Is Nothing) Then
                RaiseEvent ticketRowChanging(Me, New ticketRowChangeEvent(CType(e.Row,ticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the base RowDeleted. By then the row's current values are unavailable,
            ' so handlers should not read its typed properties.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ticketRowDeletedEvent) Is Nothing) Then
                RaiseEvent ticketRowDeleted(Me, New ticketRowChangeEvent(CType(e.Row,ticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion completes, so handlers can still read the row's values at
            ' this point.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ticketRowDeletingEvent) Is Nothing) Then
                RaiseEvent ticketRowDeleting(Me, New ticketRowChangeEvent(CType(e.Row,ticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveticketRow(ByVal row As ticketRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so the removal leaves no trace for GetChanges or for anything that later saves
            ' changes.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh variosDS supplies both the namespace for the fixed attribute and the full
            ' schema added to xs below.
            Dim ds As variosDS = New variosDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements from the XML Schema namespace, from
            ' none up to Decimal.MaxValue. With Lax processing, those elements are validated only
            ' where a schema for them is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace, the form in
            ' which a table's rows travel with this type.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Fixed attributes record the dataset namespace and the table type name, so the schema
            ' says which typed table the XML belongs to.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ticketDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same dedup as GetTypedDataSetSchema: the full dataset schema is added only when no
            ' byte-identical schema is already in xs for its namespace.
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
            ' Adds the whole dataset schema, not just this table's part, because the table's
            ' element is defined inside it.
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
    Public Class ticket_comentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles for "ticket_coment". id_ticket is created last, so it is the last value
        ''' in Addticket_comentRow and in ItemArray.
        ''' </summary>
        Private columnid_coment As Global.System.Data.DataColumn
        
        Private columnfechahora As Global.System.Data.DataColumn
        
        Private columntexto As Global.System.Data.DataColumn
        
        Private columnid_usuario As Global.System.Data.DataColumn
        
        Private columnid_ticket As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name must match the lookups in variosDS.InitVars and the deserialization paths.
            Me.TableName = "ticket_coment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the source DataSet are copied; matching ones stay
            ' inherited from the DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares locales by their culture names.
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
            ' Columns and rows come from the serialized data, and InitVars binds the fields that
            ' ticket_comentRow uses.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_comentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_coment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fechahoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechahora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property textoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntexto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_usuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_ticketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ticket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted that have not been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ticket_comentRow
            Get
                ' Valid indexes run from 0 to Count - 1. The cast holds because NewRowFromBuilder
                ' builds ticket_comentRow objects.
                Return CType(Me.Rows(index),ticket_comentRow)
            End Get
        End Property
        
        Public Event ticket_comentRowChanging As ticket_comentRowChangeEventHandler
        
        Public Event ticket_comentRowChanged As ticket_comentRowChangeEventHandler
        
        Public Event ticket_comentRowDeleting As ticket_comentRowChangeEventHandler
        
        Public Event ticket_comentRowDeleted As ticket_comentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addticket_comentRow(ByVal row As ticket_comentRow)
            ' The row must come from Newticket_comentRow and belong to no table. Rows.Add enforces
            ' the id_coment key and the non-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addticket_comentRow(ByVal id_coment As UInteger, ByVal fechahora As Date, ByVal texto As String, ByVal id_usuario As UShort, ByVal id_ticket As UInteger) As ticket_comentRow
            Dim rowticket_comentRow As ticket_comentRow = CType(Me.NewRow,ticket_comentRow)
            ' Positional order: id_coment, fechahora, texto, id_usuario, id_ticket. Swapping the
            ' two UInteger ids would compile and store each id in the wrong column.
            Dim columnValuesArray() As Object = New Object() {id_coment, fechahora, texto, id_usuario, id_ticket}
            rowticket_comentRow.ItemArray = columnValuesArray
            ' For example, adding id_coment 3 for ticket 7 and then id_coment 3 for ticket 9
            ' throws ConstraintException, because comment ids are unique across the whole table,
            ' not per ticket.
            Me.Rows.Add(rowticket_comentRow)
            Return rowticket_comentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_coment(ByVal id_coment As UInteger) As ticket_comentRow
            ' Looks up by the primary key set by Constraint1, and returns Nothing when no comment
            ' has that id.
            Return CType(Me.Rows.Find(New Object() {id_coment}),ticket_comentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields ticket_comentRow objects, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Rebinds the column fields to the clone's own columns after the base copies the
            ' schema.
            Dim cln As ticket_comentDataTable = CType(MyBase.Clone,ticket_comentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class uses this for Clone and Copy, so they return this table class.
            Return New ticket_comentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Name lookups. A column missing after a load leaves its field Nothing.
            Me.columnid_coment = MyBase.Columns("id_coment")
            Me.columnfechahora = MyBase.Columns("fechahora")
            Me.columntexto = MyBase.Columns("texto")
            Me.columnid_usuario = MyBase.Columns("id_usuario")
            Me.columnid_ticket = MyBase.Columns("id_ticket")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The column order set here is what Addticket_comentRow's value array follows.
            Me.columnid_coment = New Global.System.Data.DataColumn("id_coment", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_coment)
            Me.columnfechahora = New Global.System.Data.DataColumn("fechahora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechahora)
            Me.columntexto = New Global.System.Data.DataColumn("texto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntexto)
            Me.columnid_usuario = New Global.System.Data.DataColumn("id_usuario", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            Me.columnid_ticket = New Global.System.Data.DataColumn("id_ticket", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ticket)
            ' The True argument makes id_coment the primary key, which Rows.Find in
            ' FindByid_coment needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_coment}, true))
            ' Every comment column refuses null; a row added with any value unset throws
            ' NoNullAllowedException.
            Me.columnid_coment.AllowDBNull = false
            Me.columnid_coment.Unique = true
            Me.columnfechahora.AllowDBNull = false
            Me.columntexto.AllowDBNull = false
            ' Comment text is limited to 65535 characters, and longer strings are rejected on
            ' assignment.
            Me.columntexto.MaxLength = 65535
            Me.columnid_usuario.AllowDBNull = false
            ' The relation ticket_ticket_coment ties this column to the ticket table. It sets no
            ' constraint: a comment can carry an id_ticket that no ticket row has, and deleting a
            ' ticket leaves its comments in place.
            Me.columnid_ticket.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newticket_comentRow() As ticket_comentRow
            ' The row starts detached with DBNull in every column, including id_ticket, until it
            ' is filled and added.
            Return CType(Me.NewRow,ticket_comentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures every row created in this table is a ticket_comentRow.
            Return New ticket_comentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives typed row arrays. ticketRow.Getticket_comentRows depends on this to cast the
            ' child row array.
            Return GetType(ticket_comentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, and the typed event fires only when a handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.ticket_comentRowChangedEvent) Is Nothing) Then
                RaiseEvent ticket_comentRowChanged(Me, New ticket_comentRowChangeEvent(CType(e.Row,ticket_comentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers see the row before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.ticket_comentRowChangingEvent) Is Nothing) Then
                RaiseEvent ticket_comentRowChanging(Me, New ticket_comentRowChangeEvent(CType(e.Row,ticket_comentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's current values are no longer readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ticket_comentRowDeletedEvent) Is Nothing) Then
                RaiseEvent ticket_comentRowDeleted(Me, New ticket_comentRowChangeEvent(CType(e.Row,ticket_comentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Values are still readable while this event runs.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ticket_comentRowDeletingEvent) Is Nothing) Then
                RaiseEvent ticket_comentRowDeleting(Me, New ticket_comentRowChangeEvent(CType(e.Row,ticket_comentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeticket_comentRow(ByVal row As ticket_comentRow)
            ' The row is removed outright rather than marked Deleted, so the removal is not
            ' recorded as a change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and the full schema, exactly as for the
            ' ticket table.
            Dim ds As variosDS = New variosDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of elements from the XML Schema namespace are allowed, with lax
            ' validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' One diffgram element is required, carrying the table's rows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed type name identifies ticket_comentDataTable in the schema.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ticket_comentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only when no byte-identical copy already sits in xs
            ' under its namespace.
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
                        ' Candidates whose serialized length differs are skipped without comparing
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found, so the full dataset schema is added.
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
    Public Class ticket_usersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles for "ticket_users", which holds only a ticket id and a user id per row.
        ''' </summary>
        Private columnid_ticket As Global.System.Data.DataColumn
        
        Private columnid_usuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name must match the lookups in variosDS.InitVars.
            Me.TableName = "ticket_users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the source DataSet are copied.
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
            ' Columns and rows come from serialization, and InitVars binds the two column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_ticketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_ticket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_usuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_usuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ticket_usersRow
            Get
                ' Valid indexes run from 0 to Count - 1, and the cast relies on NewRowFromBuilder.
                Return CType(Me.Rows(index),ticket_usersRow)
            End Get
        End Property
        
        Public Event ticket_usersRowChanging As ticket_usersRowChangeEventHandler
        
        Public Event ticket_usersRowChanged As ticket_usersRowChangeEventHandler
        
        Public Event ticket_usersRowDeleting As ticket_usersRowChangeEventHandler
        
        Public Event ticket_usersRowDeleted As ticket_usersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addticket_usersRow(ByVal row As ticket_usersRow)
            ' The row must come from Newticket_usersRow. Only the non-null rules are checked here,
            ' since this table has no key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addticket_usersRow(ByVal id_ticket As UInteger, ByVal id_usuario As UShort) As ticket_usersRow
            Dim rowticket_usersRow As ticket_usersRow = CType(Me.NewRow,ticket_usersRow)
            ' Positional order is id_ticket then id_usuario. Adding the pair (7, 2) twice yields
            ' two identical rows, because nothing here enforces uniqueness.
            Dim columnValuesArray() As Object = New Object() {id_ticket, id_usuario}
            rowticket_usersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowticket_usersRow)
            Return rowticket_usersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields ticket_usersRow objects, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ticket_usersDataTable = CType(MyBase.Clone,ticket_usersDataTable)
            ' Rebinds both column fields to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class uses this for Clone and Copy.
            Return New ticket_usersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Name lookups; a missing column leaves its field Nothing.
            Me.columnid_ticket = MyBase.Columns("id_ticket")
            Me.columnid_usuario = MyBase.Columns("id_usuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' No constraint and no primary key are defined for this table. That is why it has no
            ' Find method, and calling Rows.Find on it throws MissingPrimaryKeyException.
            Me.columnid_ticket = New Global.System.Data.DataColumn("id_ticket", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ticket)
            Me.columnid_usuario = New Global.System.Data.DataColumn("id_usuario", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_usuario)
            ' Both ids refuse null, so a row with either one unset is rejected at Rows.Add with
            ' NoNullAllowedException.
            Me.columnid_ticket.AllowDBNull = false
            Me.columnid_usuario.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newticket_usersRow() As ticket_usersRow
            ' The row starts detached with both ids DBNull.
            Return CType(Me.NewRow,ticket_usersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created in this table is a ticket_usersRow.
            Return New ticket_usersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives typed row arrays for base methods such as Select.
            Return GetType(ticket_usersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ticket_usersRowChangedEvent) Is Nothing) Then
                ' The typed event fires after the base one, and only when a handler is attached.
                RaiseEvent ticket_usersRowChanged(Me, New ticket_usersRowChangeEvent(CType(e.Row,ticket_usersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ticket_usersRowChangingEvent) Is Nothing) Then
                ' Handlers see the row before the change is applied.
                RaiseEvent ticket_usersRowChanging(Me, New ticket_usersRowChangeEvent(CType(e.Row,ticket_usersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ticket_usersRowDeletedEvent) Is Nothing) Then
                ' After deletion the row's values are no longer readable.
                RaiseEvent ticket_usersRowDeleted(Me, New ticket_usersRowChangeEvent(CType(e.Row,ticket_usersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ticket_usersRowDeletingEvent) Is Nothing) Then
                ' Values are still readable while this event runs.
                RaiseEvent ticket_usersRowDeleting(Me, New ticket_usersRowChangeEvent(CType(e.Row,ticket_usersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeticket_usersRow(ByVal row As ticket_usersRow)
            ' The row is removed outright, not marked Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and the full schema for this table's type.
            Dim ds As variosDS = New variosDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of elements from the XML Schema namespace are allowed, with lax
            ' validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' One diffgram element is required for the table's rows.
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
            ' The fixed type name identifies ticket_usersDataTable.
            attribute2.FixedValue = "ticket_usersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only when no byte-identical copy already exists in xs
            ' for its namespace.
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
                            ' A full run through s1 means the schema is already present.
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
            ' Adds the full dataset schema when no match was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticketRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once in the constructor, so each property reaches its column
        ''' without going back through Table.
        ''' </summary>
        Private tableticket As ticketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because ticketDataTable.NewRowFromBuilder is what constructs
            ' ticketRow objects.
            Me.tableticket = CType(Me.Table,ticketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ticket() As UInteger
            Get
                ' No DBNull check is made because every ticket column refuses null once a row is
                ' added. On a fresh NewticketRow whose id_ticket is unset, this cast of DBNull
                ' throws InvalidCastException.
                Return CType(Me(Me.tableticket.id_ticketColumn),UInteger)
            End Get
            Set
                ' Setting through the row indexer converts the value to the column type right
                ' away. On an attached row outside BeginEdit, it also raises the table's changing
                ' and changed events.
                Me(Me.tableticket.id_ticketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property titulo() As String
            Get
                ' Reading before titulo is assigned throws InvalidCastException, because the
                ' column still holds DBNull.
                Return CType(Me(Me.tableticket.tituloColumn),String)
            End Get
            Set
                ' Strings longer than 100 characters are rejected here, on assignment.
                Me(Me.tableticket.tituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechahora() As Date
            Get
                ' Returns the stored Date. An unset value throws InvalidCastException, as with the
                ' other getters.
                Return CType(Me(Me.tableticket.fechahoraColumn),Date)
            End Get
            Set
                Me(Me.tableticket.fechahoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property texto() As String
            Get
                Return CType(Me(Me.tableticket.textoColumn),String)
            End Get
            Set
                ' Text beyond 65535 characters is rejected on assignment.
                Me(Me.tableticket.textoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estado() As String
            Get
                Return CType(Me(Me.tableticket.estadoColumn),String)
            End Get
            Set
                ' Only one character fits; a longer string throws ArgumentException here.
                Me(Me.tableticket.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_usuario() As UShort
            Get
                ' The stored value is a UShort, so it ranges from 0 to 65535 and cannot be
                ' negative.
                Return CType(Me(Me.tableticket.id_usuarioColumn),UShort)
            End Get
            Set
                Me(Me.tableticket.id_usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getticket_comentRows() As ticket_comentRow()
            ' When the relation is absent, for example after loading a schema that lacked it, the
            ' method returns an empty array instead of failing. A bound of -1 gives zero elements.
            If (Me.Table.ChildRelations("ticket_ticket_coment") Is Nothing) Then
                Return New ticket_comentRow(-1) {}
            Else
                ' Returns the comment rows whose id_ticket equals this row's id_ticket. For ticket
                ' 7 with comments pointing to 7, 7 and 9, two rows come back. The cast works
                ' because GetRowType makes the array typed.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ticket_ticket_coment")),ticket_comentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticket_comentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once so each property can reach its column directly.
        ''' </summary>
        Private tableticket_coment As ticket_comentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because ticket_comentDataTable.NewRowFromBuilder builds these rows.
            Me.tableticket_coment = CType(Me.Table,ticket_comentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_coment() As UInteger
            Get
                ' Unset values are still DBNull on a fresh row, and reading them throws
                ' InvalidCastException.
                Return CType(Me(Me.tableticket_coment.id_comentColumn),UInteger)
            End Get
            Set
                Me(Me.tableticket_coment.id_comentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechahora() As Date
            Get
                ' Returns the comment's stored Date.
                Return CType(Me(Me.tableticket_coment.fechahoraColumn),Date)
            End Get
            Set
                Me(Me.tableticket_coment.fechahoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property texto() As String
            Get
                ' Assigning text beyond 65535 characters is rejected.
                Return CType(Me(Me.tableticket_coment.textoColumn),String)
            End Get
            Set
                Me(Me.tableticket_coment.textoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_usuario() As UShort
            Get
                ' The stored UShort ranges from 0 to 65535.
                Return CType(Me(Me.tableticket_coment.id_usuarioColumn),UShort)
            End Get
            Set
                Me(Me.tableticket_coment.id_usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ticket() As UInteger
            Get
                ' This id links the comment to its ticket through the relation. Changing it moves
                ' the comment to whichever ticket has the new id, if any.
                Return CType(Me(Me.tableticket_coment.id_ticketColumn),UInteger)
            End Get
            Set
                Me(Me.tableticket_coment.id_ticketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticketRow() As ticketRow
            Get
                ' Returns the ticket whose id_ticket equals this row's id_ticket. Because no
                ' constraint is enforced, a comment pointing to id 9 with no ticket 9 present gets
                ' Nothing.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ticket_ticket_coment")),ticketRow)
            End Get
            Set
                ' Copies the given ticket's id_ticket into this row's id_ticket. The new parent
                ' must be a row of the ticket table in the same DataSet as this comment.
                Me.SetParentRow(value, Me.Table.ParentRelations("ticket_ticket_coment"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticket_usersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once for the two property lookups.
        ''' </summary>
        Private tableticket_users As ticket_usersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because ticket_usersDataTable.NewRowFromBuilder builds these rows.
            Me.tableticket_users = CType(Me.Table,ticket_usersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ticket() As UInteger
            Get
                ' On a fresh row with id_ticket unset, this throws InvalidCastException because
                ' the column holds DBNull.
                Return CType(Me(Me.tableticket_users.id_ticketColumn),UInteger)
            End Get
            Set
                Me(Me.tableticket_users.id_ticketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_usuario() As UShort
            Get
                ' The stored UShort ranges from 0 to 65535. An unset value throws
                ' InvalidCastException.
                Return CType(Me(Me.tableticket_users.id_usuarioColumn),UShort)
            End Get
            Set
                Me(Me.tableticket_users.id_usuarioColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticketRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, already typed, so handlers need no cast.
        ''' </summary>
        Private eventRow As ticketRow
        
        ''' <summary>
        ''' The DataRowAction the table reported, such as Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ticketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction, and the read-only properties expose them
            ' unchanged.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ticketRow
            Get
                ' During a deleted event this row can no longer supply current values.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action tells handlers why the event fired, so one handler can serve several
                ' kinds of change.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticket_comentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed comment row the event concerns.
        ''' </summary>
        Private eventRow As ticket_comentRow
        
        ''' <summary>
        ''' The DataRowAction reported by ticket_comentDataTable for this event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ticket_comentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Set once here and exposed read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ticket_comentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action distinguishes adds, changes, deletes and commits for the same
                ' handler.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticket_usersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed ticket_users row the event concerns.
        ''' </summary>
        Private eventRow As ticket_usersRow
        
        ''' <summary>
        ''' The DataRowAction reported by ticket_usersDataTable for this event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ticket_usersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Set once here and exposed read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ticket_usersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action lets a handler tell what happened to the row.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
