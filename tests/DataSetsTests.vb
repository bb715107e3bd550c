''' <summary>
''' Checks the typed DataSet classes without a database. A theory builds each listed DataSet by
''' reflection, filling every table through its typed Add...Row method with made-up values. It then
''' checks unique constraints, relations in both directions, Clone, Copy, and three serialisation
''' round trips compared through AssertSame. Two facts check specific relations by hand. ValueFor
''' supplies one argument per parameter type, using a shared counter so that values differ, and Text
''' turns a row into a string for comparison.
''' </summary>
Public Class DataSetsTests
    ''' <summary>
    ''' One theory run per DataSet type in this list.
    ''' </summary>
    Public Shared ReadOnly Property DataSetTypes As TheoryData(Of Type)
        Get
            Return New TheoryData(Of Type) From {GetType(ArchivoDS), GetType(AyEcoDS), GetType(BIDataSet), GetType(BienesUsoDS), GetType(ContableDS),
                GetType(OrdenCompraDS), GetType(PersonasDS), GetType(ProveedDataSet), GetType(Reportes2DataSet), GetType(ReportesDataSet),
                GetType(ServiciosDataSet), GetType(SubsidiosDS), GetType(comprobantesDs), GetType(consumoiDS), GetType(variosDS)}
        End Get
    End Property

    ' Fills every table through its typed Add<table>Row, parents first, then checks keys, relations, Clone/Copy and an XML round trip.
    <Theory, MemberData(NameOf(DataSetTypes))>
    Public Sub DataSet_BuildCloneAndXmlRoundTrip(dsType As Type)
        Dim ds = CType(Activator.CreateInstance(dsType), System.Data.DataSet)
        ' rowOf keeps the one row added for each row type, so later tables can pass it as a parent
        ' argument; addedWith records the parameter types each row was added with.
        Dim rowOf As New Dictionary(Of Type, System.Data.DataRow), addedWith As New Dictionary(Of Type, Type())
        ' This counter is shared by every ValueFor call and passed ByRef, so each argument gets a
        ' new value.
        Dim n = 1
        Dim pending = ds.Tables.Cast(Of System.Data.DataTable)().ToList()
        ' Tables are added in passes: a table waits while its Add method needs a parent row not
        ' yet added, so parents go first whatever their order in Tables.
        Do While pending.Count > 0
            Dim progress = False
            For Each t In pending.ToList()
                ' The name is Add, plus the table class name without its 9-character DataTable
                ' suffix, plus Row, for example AddticketRow from ticketDataTable. The non-Void
                ' return picks the overload that takes column values over the one that takes a
                ' ready row.
                Dim add = t.GetType().GetMethods().SingleOrDefault(Function(m) m.Name = "Add" & t.GetType().Name.Remove(t.GetType().Name.Length - 9) & "Row" AndAlso m.ReturnType IsNot GetType(Void))
                Assert.True(add IsNot Nothing, t.TableName)
                Dim ps = add.GetParameters()
                ' A parameter of the table's own row type does not block the table; ValueFor
                ' passes Nothing for it because no row of that type exists yet.
                If ps.Any(Function(p) GetType(System.Data.DataRow).IsAssignableFrom(p.ParameterType) AndAlso Not rowOf.ContainsKey(p.ParameterType) AndAlso p.ParameterType IsNot add.ReturnType) Then Continue For
                Dim args = ps.Select(Function(p) ValueFor(p.ParameterType, rowOf, n)).ToArray()
                rowOf(add.ReturnType) = CType(add.Invoke(t, args), System.Data.DataRow)
                addedWith(add.ReturnType) = ps.Select(Function(p) p.ParameterType).ToArray()
                pending.Remove(t) : progress = True
            Next
            ' A pass that adds no table means the remaining tables wait on each other, so the test
            ' fails and names them.
            Assert.True(progress, dsType.Name & ": no parent order for " & String.Join(",", pending.Select(Function(t) t.TableName)))
        Loop

        For Each t As System.Data.DataTable In ds.Tables
            ' Every table holds one row at this point, and re-adding a copy of it must break the
            ' unique constraint.
            If t.Constraints.OfType(Of System.Data.UniqueConstraint)().Any() Then
                Dim dup = t.NewRow()
                dup.ItemArray = t.Rows(0).ItemArray
                Assert.Throws(Of System.Data.ConstraintException)(Sub() t.Rows.Add(dup))
            End If
        Next
        For Each rel As System.Data.DataRelation In ds.Relations
            Dim parent = rel.ParentTable.Rows(0), child = rel.ChildTable.Rows(0)
            ' Self-relations are skipped, since their single row was added with no parent.
            If rel.ChildTable Is rel.ParentTable Then Continue For
            ' If the Add method took no parent row of this type, the parent is linked here through
            ' the relation.
            If Not addedWith(child.GetType()).Contains(parent.GetType()) Then child.SetParentRow(parent, rel)
            ' The parent's typed child accessor is found by its shape: a parameterless Get method
            ' returning an array of the child row type.
            Dim children = parent.GetType().GetMethods().Where(Function(m) m.Name.StartsWith("Get") AndAlso m.GetParameters().Length = 0 AndAlso m.ReturnType.IsArray AndAlso m.ReturnType.GetElementType() Is child.GetType())
            Assert.True(children.Any(), rel.RelationName)
            Assert.Contains(children, Function(m) CType(m.Invoke(parent, Nothing), Array).Cast(Of Object)().Contains(child))
            ' The child must expose a property of the parent row type that returns this same
            ' parent.
            Assert.Contains(child.GetType().GetProperties(), Function(p) p.PropertyType Is parent.GetType() AndAlso p.GetValue(child) Is parent)
        Next

        Assert.IsType(dsType, ds.Clone())
        AssertSame(ds, ds.Copy())
        Dim ms As New IO.MemoryStream()
        ' WriteSchema puts the schema in the XML, so ReadXml into a fresh instance rebuilds the
        ' same tables before the rows load.
        ds.WriteXml(ms, System.Data.XmlWriteMode.WriteSchema)
        ms.Position = 0
        Dim back = CType(Activator.CreateInstance(dsType), System.Data.DataSet)
        back.ReadXml(ms)
        AssertSame(ds, back)
        ' XmlSerializer asks GetTypedDataSetSchema for the type and reads back through ReadXmlSerializable.
        Dim xs As New Xml.Serialization.XmlSerializer(dsType)
        ms = New IO.MemoryStream()
        xs.Serialize(ms, ds)
        ms.Position = 0
        AssertSame(ds, CType(xs.Deserialize(ms), System.Data.DataSet))
        ' The serialisation constructor, fed by the base GetObjectData without a formatter.
        Dim info As New Runtime.Serialization.SerializationInfo(dsType, New Runtime.Serialization.FormatterConverter())
        ds.GetObjectData(info, Nothing)
        ' The non-public constructor taking SerializationInfo and StreamingContext rebuilds the
        ' DataSet from info.
        AssertSame(ds, CType(Activator.CreateInstance(dsType, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {info, Nothing}, Nothing), System.Data.DataSet))
    End Sub

    ' variosDS's relation ticket_ticket_coment: a ticket's comments, each comment's ticket; it sets no constraint, so a comment may name a ticket that is not there.
    <Fact>
    Public Sub VariosDS_TicketComments_BothWays()
        Dim ds As New variosDS()
        Dim t1 = ds.ticket.AddticketRow(1, "Impresora", #2026-02-01#, "No imprime", "A", 3)
        ds.ticket.AddticketRow(2, "Red", #2026-02-02#, "Sin red", "A", 4)
        ds.ticket_coment.Addticket_comentRow(10, #2026-02-03#, "Revisada", 5, 1)
        ds.ticket_coment.Addticket_comentRow(11, #2026-02-04#, "Otra", 6, 2)
        ds.ticket_coment.Addticket_comentRow(12, #2026-02-05#, "Cerrada", 5, 1)
        Dim orphan = ds.ticket_coment.Addticket_comentRow(13, #2026-02-06#, "Sin ticket", 5, 99)

        Dim comments = t1.Getticket_comentRows()
        ' Only comments 10 and 12 carry ticket 1; comment 11 belongs to ticket 2.
        Assert.Equal({10UI, 12UI}, comments.Select(Function(c) c.id_coment))
        Assert.All(comments, Sub(c) Assert.Same(t1, c.ticketRow))
        Assert.Null(orphan.ticketRow)
        ' id_coment 10 is already present, so this add breaks the comment table's key.
        Assert.Throws(Of System.Data.ConstraintException)(Sub() ds.ticket_coment.Addticket_comentRow(10, #2026-02-07#, "Repetida", 5, 2))
    End Sub

    ' A remito's lines are those carrying its id_remito, and one remito holds several lines.
    <Fact>
    Public Sub ProveedDataSet_RemitoLines_ByRemito()
        Dim ds As New ProveedDataSet()
        Dim remito = ds.remito.AddremitoRow(7, "0001-7", #2026-03-01#, 0, 1, 2)
        ' The remito row is passed as the parent, and each line's id_remito reads back as 7.
        Dim l1 = ds.remito_linea.Addremito_lineaRow(remito, 7, "Resma", 11)
        Dim l2 = ds.remito_linea.Addremito_lineaRow(remito, 7, "Toner", 12)

        Assert.Equal({l1, l2}, remito.Getremito_lineaRows())
        Assert.All({l1, l2}, Sub(l) Assert.Equal(7UI, l.id_remito))
        Assert.Same(remito, l2.remitoRow)
    End Sub

    ' Same type, same rows, and every typed table property bound to the table of that name.
    Private Shared Sub AssertSame(expected As System.Data.DataSet, actual As System.Data.DataSet)
        Assert.IsType(expected.GetType(), actual)
        Assert.Equal(expected.Tables.Count, actual.Tables.Count)
        For Each t As System.Data.DataTable In expected.Tables
            ' Each table class must have exactly one typed property on the DataSet, and that
            ' property must return the table of that name after the round trip.
            Dim typed = expected.GetType().GetProperties().Single(Function(p) p.PropertyType Is t.GetType())
            Assert.Same(actual.Tables(t.TableName), typed.GetValue(actual))
            ' Rows are compared in order through their Text strings.
            Assert.Equal(t.Rows.Cast(Of System.Data.DataRow)().Select(AddressOf Text), actual.Tables(t.TableName).Rows.Cast(Of System.Data.DataRow)().Select(AddressOf Text))
            For Each r As System.Data.DataRow In actual.Tables(t.TableName).Rows
                For Each p In r.GetType().GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                    ' Every declared public property of each row is read once, so a typed getter
                    ' that cannot read a round-tripped value fails the test.
                    p.GetValue(r)
                Next
            Next
        Next
        For Each o In actual.Tables.Cast(Of Object)().Append(actual)
            For Each f In o.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                ' Every private column, relation and table field of the tables and the DataSet
                ' must be set again after the round trip, not left Nothing.
                If {GetType(System.Data.DataColumn), GetType(System.Data.DataRelation)}.Contains(f.FieldType) OrElse f.FieldType.IsSubclassOf(GetType(System.Data.DataTable)) Then Assert.True(f.GetValue(o) IsNot Nothing, o.GetType().Name & "." & f.Name)
            Next
        Next
        ' Relations must come back with the same names in the same order.
        Assert.Equal(expected.Relations.Cast(Of System.Data.DataRelation)().Select(Function(r) r.RelationName), actual.Relations.Cast(Of System.Data.DataRelation)().Select(Function(r) r.RelationName))
    End Sub

    Private Shared Function Text(r As System.Data.DataRow) As String
        ' Byte arrays become Base64 and other values become invariant-culture strings, so equal
        ' values give equal text under any culture; DBNull becomes an empty string.
        Return String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Byte(), Convert.ToBase64String(CType(v, Byte())), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
    End Function

    Private Shared Function ValueFor(t As Type, rowOf As Dictionary(Of Type, System.Data.DataRow), ByRef n As Integer) As Object
        ' n rises before every value, so two arguments of one call differ.
        n += 1
        ' A row type gets the row already added for it, or Nothing when there is none yet.
        If GetType(System.Data.DataRow).IsAssignableFrom(t) Then Return If(rowOf.ContainsKey(t), rowOf(t), Nothing)
        If t Is GetType(String) Then Return "S"
        If t Is GetType(Boolean) Then Return True
        ' Dates step one day per value from a fixed start.
        If t Is GetType(Date) Then Return #2026-01-01#.AddDays(n)
        If t Is GetType(TimeSpan) Then Return TimeSpan.FromMinutes(n)
        If t Is GetType(Byte()) Then Return New Byte() {CByte(n Mod 100)}
        If t Is GetType(Guid) Then Return Guid.NewGuid()
        If t Is GetType(Object) Then Return CStr(n)
        ' Any other type, numeric ones included, gets n Mod 100 + 1 converted to that type, so the
        ' value runs from 1 to 100; for example, n = 205 gives 6.
        Return Convert.ChangeType(n Mod 100 + 1, t)
    End Function
End Class
