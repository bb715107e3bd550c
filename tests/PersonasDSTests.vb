''' <summary>
''' Exercises the PersonasDS table adapters against a live database, covering persons, members,
''' suppliers, staff, families and agreements. Setup rows go through Put, which records each key in
''' Undo. Dispose, called by the test framework when each test ends, deletes those rows newest
''' first, so a row goes before the rows it was built on. Rows that an adapter inserts itself are
''' removed in the test's Finally block or by the adapter's Delete. Town, Person, Member and
''' Supplier build on one another, and NewName's prefix lets LIKE patterns such as nya &amp; "%"
''' pick out the test's people.
''' </summary>
Public Class PersonasDSTests
    Implements IDisposable

    ' Rows this test put in with plain SQL, deleted in reverse order when it ends.
    Private ReadOnly Undo As New List(Of (Table As String, Key As String, Id As Object))

    ''' <summary>
    ''' Walks Undo backwards, so socios are deleted before entidad, entidad before localidades, and
    ''' localidades before provincias.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For i = Undo.Count - 1 To 0 Step -1
            ' The table and key names are spliced into the SQL text, and only the id is passed as
            ' a parameter.
            TestDb.Exec($"DELETE FROM {Undo(i).Table} WHERE {Undo(i).Key} = ?p0", Undo(i).Id)
        Next
    End Sub

    ' Inserts one row; returns its key: the first value when the key is the first column, else the new auto-increment id.
    Private Function Put(table As String, key As String, cols As String, ParamArray values() As Object) As UInteger
        ' Builds one placeholder per value, in order. For example, three values give "?p0, ?p1,
        ' ?p2", the names that TestDb.Exec binds.
        Dim ps = String.Join(", ", values.Select(Function(v, i) "?p" & i))
        Dim id = CUInt(TestDb.Exec($"INSERT INTO {table} ({cols}) VALUES ({ps}); SELECT LAST_INSERT_ID()", values))
        ' When the key column is given explicitly and first, the generated id is not the row's
        ' key, so the first value is used instead. For example, cols "id_entidad, legajo, …" under
        ' key id_entidad returns the entidad passed in, while "nombre, cp, id_provincia" under key
        ' id_localidad keeps the generated id.
        If cols = key OrElse cols.StartsWith(key & ",") Then id = CUInt(values(0))
        ' The row is recorded under the key column, so Dispose deletes by that column. For socios,
        ' that deletes every socios row of the entidad.
        Undo.Add((table, key, id))
        Return id
    End Function

    ' A province and a town of the test's own.
    Private Function Town() As UShort
        ' Every call makes a new province and town with the same names. Later assertions expect
        ' these names and cp 5500 in the joined rows, and country 1 must already exist.
        Dim prov = Put("provincias", "id_provincia", "nom_provincia, id_pais", "Prov j9", 1)
        Return CUShort(Put("localidades", "id_localidad", "nombre, cp, id_provincia", "Pueblo j9", 5500, prov))
    End Function

    ' Phones as the database holds them: up to 150 characters.
    Private Const Phones = "4231-5555 / 15-4555-1234 / 0351-4999999"

    Private Function Person(nya As String, dni As UInteger, loc As UShort) As UInteger
        ' The cuil is built as "20-" & dni & "-1", which DataTableProv_ProveedoresC rebuilds to
        ' search by. sexo is "Femenino", which the view assertions expect.
        Return Put("entidad", "id_entidad", "cuil, nya, sexo, dom, telefono, dni, tipo_doc, id_localidad", "20-" & dni & "-1", nya, "Femenino", "Calle 1", Phones, dni, "DNI", loc)
    End Function

    ' A DNI of the test's own: eight digits, as a CUIL holds it.
    Private Shared Function NewDni() As UInteger
        ' Stays between 10000000 and 99999999 for a non-negative key. For example, key 123456789
        ' gives 123456789 Mod 90000000 = 33456789, plus 10000000 = 43456789.
        Return CUInt(10000000 + NewKey() Mod 90000000)
    End Function

    ' A name of the test's own.
    Private Shared Function NewName() As String
        ' The prefix is followed by a number. Tests append "%" for prefix searches, or extra words
        ' to name related people.
        Return "j9" & NewKey()
    End Function

    ''' <summary>
    ''' Full round trip for entidad: Insert with the new id, every lookup by id, DNI, CUIL and name,
    ''' the particulares queries, an Update that writes Nulls, and Delete.
    ''' </summary>
    <Fact>
    Public Sub Entidad_InsertFillScalarsUpdateDelete()
        Dim adapter As New PersonasDSTableAdapters.entidadTableAdapter()
        Dim loc = Town(), dni = NewDni(), nya = NewName(), cuil = "20-" & dni & "-7"
        Dim id As UInteger
        ' Insert and UltimoIDentidad share this open connection, so the id read belongs to this
        ' insert. The row is not in Undo and is removed by Delete in Finally.
        adapter.Connection.Open()
        Try
            ' The bytes stored in foto must read back unchanged, as checked after FillByID.
            Assert.Equal(1, adapter.Insert(cuil, nya, "Soltero", "Masculino", "Belgrano 12", "4231", #2039-03-04#, dni, "DNI", "a@b.ar", "0+", "obs", "Monotributo", New Byte() {137, 80, 78, 71}, loc))
            id = CUInt(adapter.UltimoIDentidad())
        Finally
            adapter.Connection.Close()
        End Try
        Try
            Assert.Equal(id, CUInt(adapter.ScalarQueryDni(dni)))
            Assert.Equal(cuil, CStr(adapter.ExisteQuery(dni)))
            ' Other rows may be newer, so the maximum id is only required to be at least id. The
            ' SQL check shows that id itself exists as the largest id up to id.
            Assert.True(adapter.ScalarQueryMAXID().Value >= id)
            Assert.Equal(CUInt(TestDb.Exec("SELECT MAX(id_entidad) FROM entidad WHERE id_entidad <= ?p0", id)), id)

            Dim t As New PersonasDS.entidadDataTable()
            Assert.Equal(1, adapter.FillByID(t, CInt(id)))
            Dim r = t(0)
            Assert.Equal({cuil, nya, "Soltero", "Masculino", "Belgrano 12", "4231", "DNI", "a@b.ar", "0+", "obs", "Monotributo"},
                         {r.cuil, r.nya, r.estcivil, r.sexo, r.dom, r.telefono, r.tipo_doc, r.mail, r.grupsang, r.observ, r.iva})
            Assert.Equal(#2039-03-04#, r.fechnac)
            Assert.Equal(dni, r.dni)
            Assert.Equal(CUInt(loc), r.id_localidad)
            Assert.Equal(New Byte() {137, 80, 78, 71}, r.foto)
            ' Each fill returns its row count and must find exactly the one row. FillByNombre
            ' takes a LIKE pattern, here the unique name followed by "%".
            For Each fill In New Func(Of Integer)() {
                    Function() adapter.FillByDni(t, CInt(dni)), Function() adapter.FillByExisteDNI(t, CInt(dni)),
                    Function() adapter.FillByCuil(t, cuil), Function() adapter.FillByCuilDni(t, cuil, CInt(dni)),
                    Function() adapter.FillByNombre(t, nya & "%")}
                Assert.Equal(1, fill())
                Assert.Equal(id, t(0).id_entidad)
            Next
            Assert.Contains(adapter.GetData().Cast(Of PersonasDS.entidadRow)(), Function(x) x.id_entidad = id)

            ' Only a particular (a private person) is found by the *Particulares queries.
            Assert.Equal(0L, CLng(adapter.ScalarQueryDniParticulares(dni)))
            ' ScalarQueryDniParticulares counts matching rows: 0 before the particulares row
            ' exists and 1 after. FillByNombreParticulares is given the bare name without a
            ' wildcard.
            Assert.Equal(0, adapter.FillByNombreParticulares(t, nya))
            ' Since cols equals key, Put returns the id passed in, and the row is recorded in Undo
            ' under id_entidad.
            Put("particulares", "id_entidad", "id_entidad", id)
            Assert.Equal(1L, CLng(adapter.ScalarQueryDniParticulares(dni)))
            Assert.Equal(1, adapter.FillByDniParticulares(t, CInt(dni)))
            Assert.Equal(1, adapter.FillByNombreParticulares(t, nya))
            Assert.Equal(nya, t(0).nya)

            ' Update takes every column, then the key. Nothing for mail, observ and foto is sent
            ' as Null, and mail and foto are checked as Null after the reload.
            Assert.Equal(1, adapter.Update("27-" & dni & "-2", nya & "b", "Casado", "Femenino", "Mitre 3", Phones, #2039-05-06#, dni, "LC", Nothing, "A-", Nothing, "Exento", Nothing, loc, id))
            adapter.FillByID(t, CInt(id))
            Assert.Equal({"27-" & dni & "-2", nya & "b", "Casado", "Femenino", "Mitre 3", Phones, "LC", "A-", "Exento"},
                         {t(0).cuil, t(0).nya, t(0).estcivil, t(0).sexo, t(0).dom, t(0).telefono, t(0).tipo_doc, t(0).grupsang, t(0).iva})
            Assert.Equal(#2039-05-06#, t(0).fechnac)
            Assert.True(t(0).IsmailNull())
            Assert.True(t(0).IsfotoNull())
        Finally
            ' The adapter's own row is removed here. Afterwards the DNI lookup must return
            ' Nothing.
            Assert.Equal(1, adapter.Delete(CInt(id)))
        End Try
        Assert.Null(adapter.ScalarQueryDni(dni))
    End Sub

    ''' <summary>
    ''' A second entidad with an existing DNI must be refused with a MySqlException. The first row
    ''' sits in Undo, and the refused row is never created.
    ''' </summary>
    <Fact>
    Public Sub Entidad_DniIsUnique()
        Dim adapter As New PersonasDSTableAdapters.entidadTableAdapter()
        Dim loc = Town(), dni = NewDni()
        Person(NewName(), dni, loc)
        Assert.Throws(Of MySqlException)(Function() adapter.Insert(Nothing, NewName(), Nothing, Nothing, Nothing, Nothing, Nothing, dni, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, loc))
    End Sub

    ' A member (socio) of a category of the test's own; returns id_entidad.
    Private Function Member(nya As String, dni As UInteger, legajo As UInteger, bloqueado As String, loc As UShort) As UInteger
        Dim cat = Put("cat_socio", "id_cat_afiliados", "descripcion, activo", "Activos j9", 1)
        Dim ent = Person(nya, dni, loc)
        Put("socios", "id_entidad", "id_entidad, legajo, fecha_ing, sueldo, cargo, bloqueado, id_cat_afiliados, cesesupl", ent, legajo, #2039-02-01#, 1234.5D, "Docente", bloqueado, cat, #2039-12-31#)
        Return ent
    End Function

    ''' <summary>
    ''' Checks the Asociados view: one member, with locality, province and category joined in, found
    ''' by DNI, name, legajo, legajo and name together, and the combined query.
    ''' </summary>
    <Fact>
    Public Sub DataTable1_Asociados()
        Dim adapter As New PersonasDSTableAdapters.DataTable1TableAdapter()
        Dim loc = Town(), dni = NewDni(), nya = NewName(), legajo = CUInt(NewKey())
        Dim ent = Member(nya, dni, legajo, "N", loc)
        Dim t As New PersonasDS.AsociadosDataTable()

        Assert.Equal(1, adapter.FillAsociadosByDNI(t, CInt(dni)))
        Dim r = t(0)
        Assert.Equal(legajo, r.legajo)
        Assert.Equal(ent, r.id_entidad)
        Assert.Equal(nya, r.nya)
        Assert.Equal(#2039-02-01#, r.fecha_ing)
        ' sueldo comes back here as the Double 1234.5, not as a Decimal.
        Assert.Equal(1234.5, r.sueldo)
        Assert.Equal("Docente", r.cargo)
        Assert.Equal(Phones, r.telefono)
        Assert.Equal("N", r.bloqueado)
        Assert.Equal("Pueblo j9", r.nombre)
        Assert.Equal(CShort(5500), r.cp)
        Assert.Equal("Prov j9", r.nom_provincia)
        Assert.Equal("Activos j9", r.descripcion)
        ' activo reads as the UInteger 1 that was given to cat_socio.
        Assert.Equal(1UI, r.activo)
        For Each fill In New Func(Of Integer)() {
                Function() adapter.FillBy(t, nya), Function() adapter.FillByAsociadoLegajo(t, legajo),
                Function() adapter.FillByLegYNya(t, legajo, nya & "%"), Function() adapter.FillByAsoQuery(t, nya, 0)}
            Assert.Equal(1, fill())
            Assert.Equal(legajo, t(0).legajo)
        Next
        ' FillByLegYNya needs both parts to match. The right legajo with the pattern "x" & nya
        ' finds nothing.
        Assert.Equal(0, adapter.FillByLegYNya(t, legajo, "x" & nya))
        ' The AsoQuery queries match on name or legajo. With legajo 0 the name finds the member,
        ' and with a name that matches nothing the legajo does.
        Assert.Contains(adapter.GetDataByAsoQuery("no such name", legajo).Cast(Of PersonasDS.AsociadosRow)(), Function(x) x.id_entidad = ent)
        Dim all = adapter.GetDataAsociados()
        ' Passes only if the query returns at least the test's member and no more than 100 rows.
        Assert.InRange(all.Count, 1, 100)
        ' Returns the member's bloqueado flag, here "N", and Nothing for an id that has no member.
        Assert.Equal("N", CStr(adapter.ScalarQueryHabilitado(ent)))
        Assert.Null(adapter.ScalarQueryHabilitado(CUInt(NewKey())))
    End Sub

    ''' <summary>
    ''' Covers socios through a DataTable. Update inserts a new row and later changes it, and the
    ''' highest legajo for a three-digit prefix is compared with plain SQL.
    ''' </summary>
    <Fact>
    Public Sub Socios_InsertFillUpdateMaxLegajo()
        Dim adapter As New PersonasDSTableAdapters.sociosTableAdapter()
        Dim loc = Town(), legajo = CUInt(NewKey())
        Dim ent = Person(NewName(), NewDni(), loc)
        Dim cat = Put("cat_socio", "id_cat_afiliados", "descripcion, activo", "Jubilados j9", 1)
        Dim t As New PersonasDS.sociosDataTable()
        ' This row is sent by Update inside Try and deleted in Finally, because it is not in Undo.
        t.AddsociosRow(0, legajo, #2039-01-10#, "issb1", 1500.25D, "Maestro", "S", "CA 123", "N", 300.5D, 7, ent, CUShort(cat), #2039-11-30#)
        Try
            Assert.Equal(1, adapter.Update(t))
            Assert.Equal(1, adapter.FillByIDEntidad(t, ent))
            Dim r = t(0)
            Assert.Equal({"issb1", "Maestro", "S", "CA 123", "N"}, {r.issb, r.cargo, r.imp_gcias, r.caja_aho, r.bloqueado})
            Assert.Equal(legajo, r.legajo)
            Assert.Equal(1500.25D, r.sueldo)
            Assert.Equal(300.5D, r.cupo)
            Assert.Equal(7S, r.jurisdiccion)
            Assert.Equal(CUShort(cat), r.id_cat_afiliados)
            Assert.Equal(#2039-01-10#, r.fecha_ing)
            Assert.Equal(#2039-11-30#, r.cesesupl)
            Dim id = r.id_socio
            Assert.Equal(1, adapter.FillByID(t, id))
            ' ExisteQuery fills by legajo and returns the row count.
            Assert.Equal(1, adapter.ExisteQuery(t, CInt(legajo)))
            Assert.Equal(id, t(0).id_socio)
            Assert.Contains(adapter.GetData().Cast(Of PersonasDS.sociosRow)(), Function(x) x.id_socio = id)

            ' Changing the filled row marks it Modified, so the second Update sends an update for
            ' that one row.
            t(0).bloqueado = "S"
            t(0).cargo = "Director"
            t(0).cupo = 10D
            Assert.Equal(1, adapter.Update(t))
            adapter.FillByID(t, id)
            Assert.Equal({"S", "Director"}, {t(0).bloqueado, t(0).cargo})
            Assert.Equal(10D, t(0).cupo)

            ' Takes the first three digits of legajo, so 10234567 gives "102", and legajo needs at
            ' least three digits or Substring throws. The scalar must equal SQL's MAX over legajos
            ' starting with those characters, which is at least legajo.
            Dim prefix = legajo.ToString().Substring(0, 3)
            Dim max = adapter.ScalarQueryMaxLegajo(prefix)
            Assert.Equal(TestDb.Exec("SELECT MAX(legajo) FROM socios WHERE LEFT(legajo, 3) = ?p0", prefix), max)
            Assert.True(CUInt(max) >= legajo)
        Finally
            ' The entidad and the category stay in Undo and are removed after this socios row.
            TestDb.Exec("DELETE FROM socios WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    ' A supplier of the test's own in an IVA condition and a category; returns (id_entidad, id_prov).
    Private Function Supplier(nya As String, fnombre As String, dni As UInteger, legajo As UInteger, bloqueado As Integer, categoria As UInteger, loc As UShort) As (Ent As UInteger, Prov As UInteger)
        ' Each call adds its own rate with an explicit id_iva from NewKey, so Put returns that id.
        ' The category link uses categoria as given, with no category row behind it.
        Dim iva = Put("iva", "id_iva", "id_iva, descript, importe", NewKey(), "Resp. Inscripto j9", 21D)
        Dim ent = Person(nya, dni, loc)
        Dim prov = Put("proveedores", "id_prov", "fnombre, condimpgan, legajo_prov, financiacion, porcentaje, bloqueado, id_entidad, id_iva", fnombre, "NI", legajo, "Si", 2.5D, bloqueado, ent, iva)
        ' Recorded under id_prov, so Dispose deletes this link before the provider.
        Put("provee_categorias_provee", "id_prov", "id_prov, id_categoria", prov, categoria)
        Return (ent, prov)
    End Function

    ''' <summary>
    ''' Covers ProveedoresC: a supplier joined with its entidad, rate, town and province, found
    ''' through every fill, plus the category and blocked filters of the *2 queries.
    ''' </summary>
    <Fact>
    Public Sub DataTableProv_ProveedoresC()
        Dim adapter As New PersonasDSTableAdapters.DataTableProvTA()
        Dim loc = Town(), dni = NewDni(), nya = NewName(), fn = NewName(), legajo = CUInt(NewKey()), cat = CInt(NewKey())
        Dim s = Supplier(nya, fn, dni, legajo, 0, CUInt(cat), loc)
        Dim cuil = "20-" & dni & "-1"
        Dim t As New PersonasDS.ProveedoresCDataTable()

        Assert.Equal(1, adapter.FillByID(t, CInt(s.Ent)))
        Dim r = t(0)
        Assert.Equal(s.Prov, r.id_prov)
        Assert.Equal({cuil, nya, fn, "NI", "Resp. Inscripto j9", "Si", "Pueblo j9", "Prov j9"},
                     {r.cuil, r.nya, r.fnombre, r.condimpgan, r.descript, r.financiacion, r.nombre, r.nom_provincia})
        Assert.Equal(legajo, r.legajo_prov)
        Assert.Equal(21D, r.importe)
        Assert.Equal(2.5D, r.porcentaje)
        Assert.Equal(dni, r.dni)
        Assert.Equal(CUShort(5500), r.cp)
        ' FillByProveedor and FillByProveedores are each called with one criterion filled in and
        ' the others given "-" or 0, and must still find the single supplier.
        For Each fill In New Func(Of Integer)() {
                Function() adapter.FillByCuit(t, cuil), Function() adapter.FillByCuit2(t, cuil, cat),
                Function() adapter.FillByLegajo(t, CInt(legajo)), Function() adapter.FillByLegajo2(t, CInt(legajo), cat),
                Function() adapter.FillByNombreJur(t, fn & "%"), Function() adapter.FillByNombreJur2(t, fn, cat),
                Function() adapter.FillByNyaLegajo(t, fn, CInt(legajo)), Function() adapter.FillByProv(t, nya & "%"),
                Function() adapter.FillByProv2(t, nya, cat), Function() adapter.FillByProveedor(t, "-", 0, CInt(legajo)),
                Function() adapter.FillByProveedor(t, "-", CInt(dni), 0), Function() adapter.FillByProveedores(t, nya, 0),
                Function() adapter.FillByProveedores(t, "-", CInt(dni))}
            Assert.Equal(1, fill())
            Assert.Equal(s.Prov, t(0).id_prov)
        Next
        Assert.Contains(adapter.GetData().Cast(Of PersonasDS.ProveedoresCRow)(), Function(x) x.id_prov = s.Prov)
        ' FillByLimitado must return between 1 and 100 rows.
        adapter.FillByLimitado(t)
        Assert.InRange(t.Count, 1, 100)

        ' The *2 queries keep to one category and leave blocked suppliers out.
        Assert.Equal(0, adapter.FillByCuit2(t, cuil, cat + 1))
        ' Once the supplier is blocked, the *2 fills find nothing, while the plain FillByLegajo
        ' still finds it.
        TestDb.Exec("UPDATE proveedores SET bloqueado = 1 WHERE id_prov = ?p0", s.Prov)
        Assert.Equal(0, adapter.FillByLegajo2(t, CInt(legajo), cat))
        Assert.Equal(0, adapter.FillByNombreJur2(t, fn, cat))
        Assert.Equal(0, adapter.FillByProv2(t, nya, cat))
        Assert.Equal(1, adapter.FillByLegajo(t, CInt(legajo)))

        ' A supplier that is a firm has no sexo; it is listed all the same.
        TestDb.Exec("UPDATE entidad SET sexo = NULL WHERE id_entidad = ?p0", s.Ent)
        Assert.Equal(1, adapter.FillByLegajo(t, CInt(legajo)))
        ' sexo is read with IsNull by column name, because the row's typed property throws on
        ' Null.
        Assert.True(t(0).IsNull("sexo"))
    End Sub

    ''' <summary>
    ''' Covers proveedores: Insert with the id read on the same session, the scalars, a parameter
    ''' Update that writes Nulls, and a second Insert on a closed connection.
    ''' </summary>
    <Fact>
    Public Sub Proveedores_InsertFillScalarsUpdate()
        Dim adapter As New PersonasDSTableAdapters.proveedoresTableAdapter()
        Dim loc = Town(), legajo = CUInt(NewKey()), fn = NewName()
        Dim ent = Person(NewName(), NewDni(), loc)
        Dim iva = Put("iva", "id_iva", "id_iva, descript, importe", NewKey(), "Exento j9", 0D)
        Dim id As Integer
        adapter.Connection.Open()
        Try
            ' porcentaje is given as the string "12.75". The 0UL for bloqueado reads back as
            ' False.
            Assert.Equal(1, adapter.Insert(fn, "IN", legajo, "No", "12.75", "DGR-1", 0UL, ent, iva))
            id = CInt(adapter.LastInsertIdScalarQuery())
        Finally
            adapter.Connection.Close()
        End Try
        Try
            Dim t As New PersonasDS.proveedoresDataTable()
            Assert.Equal(1, adapter.FillByID(t, id))
            Dim r = t(0)
            Assert.Equal({fn, "IN", "No", "DGR-1"}, {r.fnombre, r.condimpgan, r.financiacion, r.dgr})
            Assert.Equal(legajo, r.legajo_prov)
            Assert.Equal(12.75D, r.porcentaje)
            Assert.False(r.bloqueado)
            Assert.Equal(ent, r.id_entidad)
            Assert.Equal(iva, r.id_iva)
            Assert.Equal(12.75D, adapter.ScalarQueryPorcentaje(CUInt(id)))
            Assert.Contains(adapter.GetData().Cast(Of PersonasDS.proveedoresRow)(), Function(x) x.id_prov = CUInt(id))
            ' MaxLegajoScalar is the largest legajo_prov in the whole table, so it is at least the
            ' new legajo.
            Dim max = adapter.MaxLegajoScalar().Value
            Assert.True(max >= legajo)
            Assert.Equal(CUInt(TestDb.Exec("SELECT MAX(legajo_prov) FROM proveedores")), max)

            ' Nothing for condimpgan and dgr is sent as Null, and True sets bloqueado. id_entidad
            ' is not among the arguments.
            Assert.Equal(1, adapter.Update(fn & "b", Nothing, CInt(legajo), "Si", 3.5D, Nothing, True, CInt(iva), id))
            adapter.FillByID(t, id)
            Assert.Equal(fn & "b", t(0).fnombre)
            Assert.True(t(0).IscondimpganNull())
            Assert.Equal(3.5D, t(0).porcentaje)
            Assert.True(t(0).bloqueado)
            Assert.Equal("Si", t(0).financiacion)
        Finally
            TestDb.Exec("DELETE FROM proveedores WHERE id_prov = ?p0", id)
        End Try

        ' On a closed connection Insert opens and closes its own session: the new id still comes back after another insert.
        Dim legajo2 = CUInt(NewKey())
        Assert.Equal(1, adapter.Insert(fn, "IN", legajo2, "No", "1", Nothing, 0UL, ent, iva))
        ' The new row is found by its unique legajo_prov, which gives the id that the scalar must
        ' return.
        Dim id2 = CInt(TestDb.Exec("SELECT id_prov FROM proveedores WHERE legajo_prov = ?p0", legajo2))
        Try
            Town()
            Assert.Equal(id2, CInt(adapter.LastInsertIdScalarQuery()))
        Finally
            TestDb.Exec("DELETE FROM proveedores WHERE id_prov = ?p0", id2)
        End Try
    End Sub

    ''' <summary>
    ''' Covers the category link table: Insert, an Update that adds rows for two providers, and
    ''' DeleteCategoriasQuery, which removes one provider's rows only. prov and other are bare keys
    ''' with no proveedores row.
    ''' </summary>
    <Fact>
    Public Sub ProveeCategoriasProvee_InsertDeleteByProv()
        Dim adapter As New PersonasDSTableAdapters.provee_categorias_proveeTableAdapter()
        Dim prov = CUInt(NewKey()), other = CUInt(NewKey())
        Try
            Assert.Equal(1, adapter.Insert(11UI, prov))
            Dim t = adapter.GetData()
            t.Addprovee_categorias_proveeRow(12UI, prov)
            t.Addprovee_categorias_proveeRow(11UI, other)
            ' Only the two Added rows are sent. The rows loaded by GetData are Unchanged and
            ' produce no commands.
            Assert.Equal(2, adapter.Update(t))
            adapter.Fill(t)
            Assert.Equal({11UI, 12UI}, t.Cast(Of PersonasDS.provee_categorias_proveeRow)().Where(Function(x) x.id_prov = prov).Select(Function(x) x.id_categoria).OrderBy(Function(c) c))
            ' DeleteCategoriasQuery returns the number of rows it deleted: both categories of
            ' prov, and none of other's.
            Assert.Equal(2, adapter.DeleteCategoriasQuery(CInt(prov)))
            Dim left = adapter.GetData()
            Assert.DoesNotContain(left.Cast(Of PersonasDS.provee_categorias_proveeRow)(), Function(x) x.id_prov = prov)
            Assert.Contains(left.Cast(Of PersonasDS.provee_categorias_proveeRow)(), Function(x) x.id_prov = other)
        Finally
            TestDb.Exec("DELETE FROM provee_categorias_provee WHERE id_prov IN (?p0, ?p1)", prov, other)
        End Try
    End Sub

    <Fact>
    Public Sub Iva_InsertGetData()
        Dim adapter As New PersonasDSTableAdapters.ivaTableAdapter()
        Dim id = NewKey(), id2 = NewKey()
        Try
            ' Here id_iva is passed as a string and compared as one.
            Assert.Equal(1, adapter.Insert(id.ToString(), "Monotributo j9", 10.5))
            Dim t = adapter.GetData()
            t.AddivaRow(id2.ToString(), "No Categorizado j9", 27.0)
            Assert.Equal(1, adapter.Update(t))
            adapter.Fill(t)
            Dim r = t.Cast(Of PersonasDS.ivaRow)().Single(Function(x) x.id_iva = id.ToString())
            Assert.Equal("Monotributo j9", r.descript)
            Assert.Equal(10.5, r.importe)
            Assert.Equal(27.0, t.Cast(Of PersonasDS.ivaRow)().Single(Function(x) x.id_iva = id2.ToString()).importe)
        Finally
            TestDb.Exec("DELETE FROM iva WHERE id_iva IN (?p0, ?p1)", id, id2)
        End Try
    End Sub

    ''' <summary>
    ''' Checks a parameter Update to another id_entidad and a DataTable Update that sets id_entidad
    ''' to Null.
    ''' </summary>
    <Fact>
    Public Sub ObraSocial_InsertUpdate()
        Dim adapter As New PersonasDSTableAdapters.obrasocialTableAdapter()
        Dim ent = CUInt(NewKey()), ent2 = CUInt(NewKey())
        Try
            Assert.Equal(1, adapter.Insert(ent))
            ' Rows whose id_entidad is Null are skipped before the comparison, because the typed
            ' property throws on Null.
            Dim r = adapter.GetData().Cast(Of PersonasDS.obrasocialRow)().Single(Function(x) Not x.Isid_entidadNull() AndAlso x.id_entidad = ent)
            Assert.Equal(1, adapter.Update(CInt(ent2), CInt(r.id_obrasocial)))
            Dim t As New PersonasDS.obrasocialDataTable()
            adapter.Fill(t)
            Assert.Equal(ent2, t.FindByid_obrasocial(r.id_obrasocial).id_entidad)
            t.FindByid_obrasocial(r.id_obrasocial).Setid_entidadNull()
            Assert.Equal(1, adapter.Update(t))
            Assert.True(adapter.GetData().FindByid_obrasocial(r.id_obrasocial).Isid_entidadNull())
        Finally
            ' The IS NULL branch catches the row after the last Update has set its id_entidad to
            ' Null.
            TestDb.Exec("DELETE FROM obrasocial WHERE id_entidad IN (?p0, ?p1) OR id_entidad IS NULL", ent, ent2)
        End Try
    End Sub

    <Fact>
    Public Sub Personal_InsertFillUpdate()
        Dim adapter As New PersonasDSTableAdapters.personalTableAdapter()
        Dim ent = CUInt(NewKey())
        Try
            ' fecha_egre is given as Nothing and must read back as Null.
            Assert.Equal(1, adapter.Insert(#2039-04-01#, Nothing, ent, "Administrativo"))
            Dim id = adapter.GetData().Cast(Of PersonasDS.personalRow)().Single(Function(x) x.id_entidad = ent).id_personal
            Dim t As New PersonasDS.personalDataTable()
            Assert.Equal(1, adapter.FillByID(t, CShort(id)))
            Assert.Equal(#2039-04-01#, t(0).fecha_ing)
            Assert.True(t(0).Isfecha_egreNull())
            Assert.Equal("Administrativo", t(0).tipo)
            ' Arguments follow the column order fecha_ing, fecha_egre, id_entidad, tipo, followed
            ' by the Short id.
            Assert.Equal(1, adapter.Update(#2039-04-02#, #2039-09-30#, CInt(ent), "Mantenimiento", CShort(id)))
            adapter.FillByID(t, CShort(id))
            Assert.Equal(#2039-09-30#, t(0).fecha_egre)
            Assert.Equal("Mantenimiento", t(0).tipo)
        Finally
            TestDb.Exec("DELETE FROM personal WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    ''' <summary>
    ''' Checks staff joined with their entidad, found by DNI, name, and name and DNI together.
    ''' </summary>
    <Fact>
    Public Sub PersonalCompleto_ByDniAndName()
        Dim adapter As New PersonasDSTableAdapters.PersonalCompletoTableAdapter()
        Dim loc = Town(), dni = NewDni(), nya = NewName()
        Dim ent = Person(nya, dni, loc)
        Dim pers = Put("personal", "id_personal", "fecha_ing, id_entidad, tipo", #2039-06-01#, ent, "Enfermero")
        Dim t As New PersonasDS.PersonalCompletoDataTable()
        Assert.Equal(1, adapter.FillByDNI(t, CInt(dni)))
        Dim r = t(0)
        Assert.Equal(ent, r.id_entidad)
        Assert.Equal(CUShort(pers), r.id_personal)
        Assert.Equal({nya, "Femenino", "Enfermero", "DNI"}, {r.nya, r.sexo, r.tipo, r.tipo_doc})
        Assert.Equal(#2039-06-01#, r.fecha_ing)
        Assert.True(r.Isfecha_egreNull())
        Assert.Equal(1, adapter.FillByNombre(t, nya & "%"))
        Assert.Equal(1, adapter.FillByNyaDNI(t, nya, CInt(dni)))
        Assert.Equal(0, adapter.FillByNyaDNI(t, nya, CInt(dni) + 1))
        Assert.Contains(adapter.GetData().Cast(Of PersonasDS.PersonalCompletoRow)(), Function(x) x.id_personal = pers)
        ' One who is no staff is not listed.
        Person(nya & "x", NewDni(), loc)
        ' The extra person's name also starts with nya, so a count of 1 shows that the name search
        ' is limited to staff.
        Assert.Equal(1, adapter.FillByNombre(t, nya & "%"))
        ' Staff entered without sexo are listed all the same.
        TestDb.Exec("UPDATE entidad SET sexo = NULL WHERE id_entidad = ?p0", ent)
        Assert.Equal(1, adapter.FillByDNI(t, CInt(dni)))
        Assert.True(t(0).IsNull("sexo"))
    End Sub

    ''' <summary>
    ''' Builds a titular with a child and a spouse in familiar, and an agreement held by the titular
    ''' whose conveniados hold the child, then checks how each query lists them.
    ''' </summary>
    <Fact>
    Public Sub Personas_FamilyAgreementsAndNames()
        Dim adapter As New PersonasDSTableAdapters.PersonasTableAdapter()
        Dim loc = Town(), nya = NewName()
        Dim titular = Person(nya & " titular", NewDni(), loc)
        Dim hijo = Person(nya & " hijo", NewDni(), loc)
        Dim conyuge = Person(nya & " conyuge", NewDni(), loc)
        ' A familiar row points from the relative, in id_entidad, to the titular, in parentesco,
        ' with the kind in tip_parentesco. It is recorded in Undo under the relative's id.
        Put("familiar", "id_entidad", "id_entidad, parentesco, tip_parentesco", hijo, titular, "Hijo")
        Put("familiar", "id_entidad", "id_entidad, parentesco, tip_parentesco", conyuge, titular, "Conyuge")
        Dim conv = Put("convenio", "id_convenio", "id_entidad, bloqueado", titular, 0)
        Put("conveniados", "id_conveniado", "id_convenio, id_entidad", conv, hijo)
        Dim t As New PersonasDS.PersonasDataTable()

        ' The pattern nya & " tit%" matches only the titular's name, yet two rows come back: the
        ' titular's two relatives, each carrying the titular as pariente.
        Assert.Equal(2, adapter.FillByFamiliares(t, nya & " tit%"))
        Dim r = t.FindByid_entidad(CInt(hijo))
        Assert.Equal(CInt(hijo), r.id_entidad)
        Assert.Equal(titular, r.parentesco)
        Assert.Equal("Hijo", r.tip_parentesco)
        ' identpariente is an Integer, while parentesco holds the same key as a UInteger.
        Assert.Equal(CInt(titular), r.identpariente)
        Assert.Equal(nya & " titular", r.pariente)
        Assert.Equal("Pueblo j9", r.nombre)
        Assert.Equal("Prov j9", r.nom_provincia)

        ' A titular with two relatives comes once; each relative has the titular as pariente.
        Dim all = adapter.GetData()
        ' In GetData, the titular's own row has a Null parentesco.
        Assert.True(all.FindByid_entidad(CInt(titular)).IsparentescoNull())
        Assert.Equal({"Hijo", nya & " titular"}, {all.FindByid_entidad(CInt(hijo)).tip_parentesco, all.FindByid_entidad(CInt(hijo)).pariente})
        Assert.Equal(titular, all.FindByid_entidad(CInt(conyuge)).parentesco)
        ' FillByConveniados lists the agreement's members: the child, with the titular as
        ' parentesco, but not the titular who holds the agreement.
        adapter.FillByConveniados(t)
        Assert.Equal(titular, t.FindByid_entidad(CInt(hijo)).parentesco)
        Assert.Null(t.FindByid_entidad(CInt(titular)))
        ' Of the three people sharing the prefix, only the child is a conveniado, so
        ' FillByConvNombre returns it alone.
        Assert.Equal(1, adapter.FillByConvNombre(t, nya & "%"))
        Assert.Equal(CInt(hijo), t(0).id_entidad)
        Assert.Equal("Hijo", t(0).tip_parentesco)
        ' FillByUsuarios matches all three people by name.
        Assert.Equal(3, adapter.FillByUsuarios(t, nya & "%"))
        adapter.FillByPersonas(t)
        Assert.Equal(nya & " hijo", t.FindByid_entidad(CInt(hijo)).nya)
    End Sub

    ''' <summary>
    ''' A firm holds an agreement that an affiliate belongs to. Checks the queries by DNI and by
    ''' name, the entidad behind an agreement, and the behaviour with Null sexo and with a blocked
    ''' agreement.
    ''' </summary>
    <Fact>
    Public Sub VistaConveniados_ByDniNameAndConvenio()
        Dim adapter As New PersonasDSTableAdapters.VistaConveniadosTableAdapter()
        Dim loc = Town(), nya = NewName(), dni = NewDni()
        Dim empresa = Person(nya & " SA", NewDni(), loc)
        Dim afiliado = Person(nya & " afiliado", dni, loc)
        Dim conv = Put("convenio", "id_convenio", "id_entidad, bloqueado", empresa, 0)
        Dim co = Put("conveniados", "id_conveniado", "id_convenio, id_entidad", conv, afiliado)
        Dim t As New PersonasDS.VistaConveniadosDataTable()

        Assert.Equal(1, adapter.FillByDNI(t, CInt(dni)))
        Dim r = t(0)
        ' nombre is the affiliate's name, and convenio is the firm's name.
        Assert.Equal({nya & " afiliado", nya & " SA", "Femenino", "Calle 1"}, {r.nombre, r.convenio, r.sexo, r.dom})
        Assert.Equal(afiliado, r.id_entidad)
        Assert.Equal(co, r.id_conveniado)
        Assert.Equal(empresa, r.identiconvenio)
        Assert.Equal(CUShort(loc), r.id_localidad)
        Assert.Equal(1, adapter.FillByNombre(t, nya & "%"))
        Assert.Contains(adapter.GetData().Cast(Of PersonasDS.VistaConveniadosRow)(), Function(x) x.id_conveniado = co)
        ' ScalarEntiXconveniado takes the convenio id and returns the firm's id_entidad.
        Assert.Equal(empresa, adapter.ScalarEntiXconveniado(CShort(conv)).Value)
        ' A member entered without sexo is found all the same.
        TestDb.Exec("UPDATE entidad SET sexo = NULL WHERE id_entidad = ?p0", afiliado)
        Assert.Equal(1, adapter.FillByDNI(t, CInt(dni)))
        Assert.True(t(0).IsNull("sexo"))

        ' A blocked agreement's members are not found.
        TestDb.Exec("UPDATE convenio SET bloqueado = 1 WHERE id_convenio = ?p0", conv)
        Assert.Equal(0, adapter.FillByDNI(t, CInt(dni)))
        Assert.Equal(0, adapter.FillByNombre(t, nya & "%"))
        ' GetData still lists the member of a blocked agreement. Only FillByDNI and FillByNombre
        ' drop it.
        Assert.Contains(adapter.GetData().Cast(Of PersonasDS.VistaConveniadosRow)(), Function(x) x.id_conveniado = co)
    End Sub

    ''' <summary>
    ''' Inserts a conveniado, moves it to another agreement with UpdateQueryConvenio, then applies a
    ''' parameter Update. The convenio rows hold bare id_entidad keys.
    ''' </summary>
    <Fact>
    Public Sub Conveniados_InsertUpdateMove()
        Dim adapter As New PersonasDSTableAdapters.conveniadosTableAdapter()
        Dim ent = CUInt(NewKey())
        Dim conv = CUShort(Put("convenio", "id_convenio", "id_entidad, bloqueado", NewKey(), 0))
        Dim conv2 = CUShort(Put("convenio", "id_convenio", "id_entidad, bloqueado", NewKey(), 0))
        Try
            Assert.Equal(1, adapter.Insert(conv, ent))
            Dim id = adapter.GetData().Cast(Of PersonasDS.conveniadosRow)().Single(Function(x) x.id_entidad = ent).id_conveniado
            Dim t As New PersonasDS.conveniadosDataTable()
            Assert.Equal(1, adapter.FillByIdConveniado(t, CInt(id)))
            Assert.Equal(conv, t(0).id_convenio)
            Assert.Equal(ent, CUInt(adapter.ScalarEntidadxConv(conv)))

            ' UpdateQueryConvenio moves the member by id_entidad. Afterwards conv has no member,
            ' and ScalarEntidadxConv returns Nothing for it.
            Assert.Equal(1, adapter.UpdateQueryConvenio(CShort(conv2), CInt(ent)))
            Assert.Null(adapter.ScalarEntidadxConv(conv))
            Assert.Equal(ent, CUInt(adapter.ScalarEntidadxConv(conv2)))

            ' The row, selected by id, is set back to conv with id_entidad ent + 1, which is why
            ' Finally deletes both ent and ent + 1.
            Assert.Equal(1, adapter.Update(CShort(conv), CInt(ent) + 1, CInt(id)))
            adapter.Fill(t)
            Assert.Equal(ent + 1UI, t.FindByid_conveniado(id).id_entidad)
            Assert.Equal(conv, t.FindByid_conveniado(id).id_convenio)
        Finally
            TestDb.Exec("DELETE FROM conveniados WHERE id_entidad IN (?p0, ?p1)", ent, ent + 1UI)
        End Try
    End Sub
End Class
