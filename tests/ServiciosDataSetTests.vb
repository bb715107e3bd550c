''' <summary>
''' Tests the serviciosTableAdapter, VistaSociosTableAdapter and ServiciosEstadoTableAdapter of
''' ServiciosDataSet against the database, using TestDb.Exec to build and remove rows. Each test
''' creates its own category, members and services through the helper functions. Names carry a
''' NewKey value, so Single can pick the test's own rows out of shared tables. The test then runs
''' adapter queries and compares columns with what the helpers wrote. Cleanup sits in Finally
''' blocks, through Borrar with the ids the helpers returned or a DELETE by description, so rows are
''' removed even when an assertion fails.
''' </summary>
Public Class ServiciosDataSetTests
    ' Rows of the test's own: a member category, members (entidad + socios) and services.
    Private Shared Function NewCategoria(nombre As String) As Integer
        ' Returns the new id_cat_afiliados. The INSERT and SELECT LAST_INSERT_ID() go in one Exec,
        ' so the id read is the one just generated.
        Return CInt(TestDb.Exec("INSERT INTO cat_socio (descripcion, activo) VALUES (?p0, 1); SELECT LAST_INSERT_ID()", nombre))
    End Function

    Private Shared Function NewSocio(nya As String, legajo As Integer, cat As Integer) As Integer
        ' Each member gets its own entidad row first, with a NewKey dni. The long telefono text,
        ' 'Calle 1' and the socio values below are what VistaSocios_ByLegajoAndByName compares
        ' verbatim.
        Dim ent = TestDb.Exec("INSERT INTO entidad (nya, dni, sexo, dom, telefono, id_localidad) VALUES (?p0, ?p1, 'F', 'Calle 1', '4455-1234 int. 12 / 15-5555-6666 (celular)', 1); SELECT LAST_INSERT_ID()", nya, NewKey())
        Return CInt(TestDb.Exec("INSERT INTO socios (legajo, fecha_ing, sueldo, cargo, bloqueado, id_entidad, id_cat_afiliados, cesesupl) VALUES (?p0, '2044-01-02', 1234.56, 'Docente', 'N', ?p1, ?p2, '2044-12-31'); SELECT LAST_INSERT_ID()", legajo, ent, cat))
    End Function

    Private Shared Function NewServicio(desc As String) As Integer
        ' Only the description varies; importe 10 and id_cuentas 1 are fixed.
        Return CInt(TestDb.Exec("INSERT INTO servicios (descripcion, importe, id_cuentas) VALUES (?p0, 10, 1); SELECT LAST_INSERT_ID()", desc))
    End Function

    ''' <summary>
    ''' Deletes in dependency order: each member's servicios_socios links, then the member, then the
    ''' services, and the category last, since members point to it through id_cat_afiliados.
    ''' </summary>
    Private Shared Sub Borrar(cat As Integer, socios As Integer(), servicios As Integer())
        For Each s In socios
            TestDb.Exec("DELETE FROM servicios_socios WHERE id_socio = ?p0", s)
            ' The joined multi-table DELETE removes the socio row and its entidad row in one
            ' statement.
            TestDb.Exec("DELETE e, s FROM socios s JOIN entidad e ON e.id_entidad = s.id_entidad WHERE s.id_socio = ?p0", s)
        Next
        For Each s In servicios
            TestDb.Exec("DELETE FROM servicios WHERE id_servicios = ?p0", s)
        Next
        TestDb.Exec("DELETE FROM cat_socio WHERE id_cat_afiliados = ?p0", cat)
    End Sub

    <Fact>
    Public Sub Servicios_InsertAndServicesOfAMember()
        Dim desc = "Serv " & NewKey()
        Dim cat = NewCategoria("Cat " & desc)
        Dim socio = NewSocio("Socio " & desc, NewKey(), cat)
        Dim otro = NewServicio("Otro " & desc)
        Dim adapter As New ServiciosDataSetTableAdapters.serviciosTableAdapter()
        ' propio stays 0 until the inserted row has been read back, so a failure before that still
        ' reaches Borrar, whose DELETE for id 0 is expected to match nothing.
        Dim propio As Integer = 0
        Try
            ' Insert takes importe and porcentaje as strings. "150.25" and "3.50" come back as
            ' decimals 150.25 and 3.5, and Nothing for sueldo comes back as NULL.
            Assert.Equal(1, adapter.Insert(desc, "150.25", "3.50", Nothing, "TOPE", 41000000UI))
            ' GetData reads the whole table, and the NewKey description makes Single find exactly
            ' the inserted row.
            Dim row = adapter.GetData().Cast(Of ServiciosDataSet.serviciosRow)().Single(Function(r) r.descripcion = desc)
            propio = CInt(row.id_servicios)
            Assert.Equal(150.25D, row.importe)
            Assert.Equal(3.5D, row.porcentaje)
            Assert.True(row.IssueldoNull())
            Assert.Equal("TOPE", row.tope)
            Assert.Equal(41000000UI, row.id_cuentas)

            ' The member is linked only to the new service, so FillByServDeveng for this member
            ' yields exactly that one row.
            TestDb.Exec("INSERT INTO servicios_socios (id_socio, id_servicios) VALUES (?p0, ?p1)", socio, propio)
            Dim t As New ServiciosDataSet.serviciosDataTable()
            Assert.Equal(1, adapter.FillByServDeveng(t, socio))
            Assert.Equal(desc, t(0).descripcion)
            ' FillByServNoSoc lists services the member is not linked to, so otro must appear and
            ' propio must not.
            adapter.FillByServNoSoc(t, socio)
            Dim ids = t.Cast(Of ServiciosDataSet.serviciosRow)().Select(Function(r) CInt(r.id_servicios)).ToList()
            Assert.Contains(otro, ids)
            Assert.DoesNotContain(propio, ids)
        Finally
            Borrar(cat, {socio}, {otro, propio})
        End Try
    End Sub

    <Fact>
    Public Sub Servicios_UpdateInsertsNewRows()
        Dim desc = "Serv " & NewKey()
        Dim adapter As New ServiciosDataSetTableAdapters.serviciosTableAdapter()
        Dim t As New ServiciosDataSet.serviciosDataTable()
        Try
            ' Adding the row to the typed table leaves it in Added state. Update therefore sends
            ' it as an INSERT and returns 1 for the one affected row.
            Dim nuevo = t.NewserviciosRow()
            nuevo.descripcion = desc
            nuevo.importe = 80D
            nuevo.sueldo = 2.5D
            nuevo.id_cuentas = 41000001UI
            t.AddserviciosRow(nuevo)
            Assert.Equal(1, adapter.Update(t))
            Dim row = adapter.GetData().Cast(Of ServiciosDataSet.serviciosRow)().Single(Function(r) r.descripcion = desc)
            Assert.Equal(80D, row.importe)
            Assert.Equal(2.5D, row.sueldo)
            ' porcentaje was never assigned, so the stored row has it NULL.
            Assert.True(row.IsporcentajeNull())
        Finally
            ' No id is captured here, so cleanup goes by the NewKey description.
            TestDb.Exec("DELETE FROM servicios WHERE descripcion = ?p0", desc)
        End Try
    End Sub

    <Fact>
    Public Sub VistaSocios_ByLegajoAndByName()
        Dim nombre = "Vista " & NewKey()
        ' legajo is also a NewKey value, so FillByLegajo is expected to return exactly this
        ' member.
        Dim legajo = NewKey()
        Dim cat = NewCategoria("Cat " & nombre)
        Dim socio = NewSocio(nombre, legajo, cat)
        Dim adapter As New ServiciosDataSetTableAdapters.VistaSociosTableAdapter()
        Try
            Dim t As New ServiciosDataSet.VistaSocioDataTable()
            ' The view row combines socio, entidad and cat_socio columns, all of them written by
            ' NewSocio and NewCategoria.
            Assert.Equal(1, adapter.FillByLegajo(t, legajo))
            Dim row = t(0)
            Assert.Equal(CUInt(socio), row.id_socio)
            Assert.Equal(CUInt(legajo), row.legajo)
            Assert.Equal(nombre, row.nya)
            Assert.Equal(1234.56D, row.sueldo)
            Assert.Equal("Docente", row.cargo)
            Assert.Equal("Calle 1", row.dom)
            Assert.Equal("4455-1234 int. 12 / 15-5555-6666 (celular)", row.telefono)
            Assert.Equal("Cat " & nombre, row.categoria)
            Assert.Equal(1UI, row.activo)
            Dim entidad = row.id_entidad

            ' LIKE pattern: the name without its last two characters plus %. For "Vista 12345" it
            ' is "Vista 123%". Only this member is still expected to match.
            Assert.Equal(1, adapter.FillByNombre(t, nombre.Substring(0, nombre.Length - 2) & "%"))
            Assert.Equal(entidad, t(0).id_entidad)
            Assert.Contains(adapter.GetData().Cast(Of ServiciosDataSet.VistaSocioRow)(), Function(r) r.legajo = CUInt(legajo))
        Finally
            Borrar(cat, {socio}, {})
        End Try
    End Sub

    <Fact>
    Public Sub ServiciosEstado_FillByCat_TellsWhetherAllSomeOrNoMembersHaveIt()
        Dim desc = "Est " & NewKey()
        Dim cat = NewCategoria("Cat " & desc)
        Dim s1 = NewSocio("A " & desc, NewKey(), cat)
        Dim s2 = NewSocio("B " & desc, NewKey(), cat)
        Dim todos = NewServicio("Todos " & desc)
        Dim algunos = NewServicio("Algunos " & desc)
        Dim ninguno = NewServicio("Ninguno " & desc)
        Try
            TestDb.Exec("INSERT INTO servicios_socios (id_socio, id_servicios) VALUES (?p0, ?p2), (?p1, ?p2), (?p0, ?p3)", s1, s2, todos, algunos)
            Dim adapter As New ServiciosDataSetTableAdapters.ServiciosEstadoTableAdapter()
            Dim t As New ServiciosDataSet.ServiciosEstadoDataTable()
            adapter.FillByCat(t, CShort(cat))
            ' Looks up a service's estado by id. Single throws if the service is missing or listed
            ' twice.
            Dim estado = Function(id As Integer) t.Cast(Of ServiciosDataSet.ServiciosEstadoRow)().Single(Function(r) r.id_servicios = CUInt(id)).estado
            Assert.Equal("TODOS", estado(todos))
            Assert.Equal("ALGUNOS", estado(algunos))
            Assert.Equal("NINGUNO", estado(ninguno))

            Dim todas = adapter.GetData().Cast(Of ServiciosDataSet.ServiciosEstadoRow)().Single(Function(r) r.id_servicios = CUInt(todos))
            Assert.Equal("Todos " & desc, todas.descripcion)
            Assert.Equal("NINGUNO", todas.estado)
        Finally
            Borrar(cat, {s1, s2}, {todos, algunos, ninguno})
        End Try
    End Sub
End Class
