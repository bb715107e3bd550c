''' <summary>
''' Integration tests for the AyEcoDS table adapters: people (entidad), members (socios), the
''' Asociados join, loan types (t_ayu_eco), loans (ayu_econo) and the views built over them and the
''' journal (libro_diario). The shared helpers insert rows by raw SQL, each batch ending in SELECT
''' LAST_INSERT_ID() so TestDb.Exec hands back the new id. Tests then exercise the adapters against
''' those rows and delete them in Finally blocks, child rows before the rows they refer to. Fresh
''' NewKey values serve as DNIs, legajos, descriptions and loan ids so the assertions can single out
''' this test's rows among existing data.
''' </summary>
Public Class AyEcoDSTests
    ' A province and a town of the test's own; returns the town's id.
    Private Shared Function NewLocalidad() As UShort
        ' The province is created first because the town's insert needs its id. The fixed names
        ' and cp 5000 are checked later through the Asociados join.
        Dim prov = TestDb.Exec("INSERT INTO provincias (nom_provincia, id_pais) VALUES ('Prov j67', 1); SELECT LAST_INSERT_ID()")
        Return CUShort(TestDb.Exec("INSERT INTO localidades (nombre, cp, id_provincia) VALUES ('Loc j67', 5000, ?p0); SELECT LAST_INSERT_ID()", prov))
    End Function

    Private Shared Function NewEntidad(dni As UInteger, nya As String, Optional idLocalidad As UShort = 1) As UInteger
        ' id_localidad defaults to 1 unless a test passes a town of its own.
        Return CUInt(TestDb.Exec("INSERT INTO entidad (nya, dni, id_localidad) VALUES (?p0, ?p1, ?p2); SELECT LAST_INSERT_ID()", nya, dni, idLocalidad))
    End Function

    Private Shared Function NewTipo(descr As String, cuentaC As Integer, cuentaI As Integer) As Short
        ' Every type gets interest kind 'Saldo', 0.5 as porc_seg_vida, 2.25 as porc_int_saldo and
        ' descuenta 'SI'. The AyEconAsiento and Vista_Ayu_econ tests assert these values back.
        Return CShort(TestDb.Exec("INSERT INTO t_ayu_eco (descr, tip_interes, porc_seg_vida, porc_int_saldo, descuenta, cuenta_c, cuenta_i) VALUES (?p0, 'Saldo', 0.5, 2.25, 'SI', ?p1, ?p2); SELECT LAST_INSERT_ID()", descr, cuentaC, cuentaI))
    End Function

    Private Shared Function NewAyuda(idSuc As Integer, fecha As Date, idTipo As Short, importe As Decimal, nroAyuda As String) As UInteger
        ' Each loan gets nro_cuota 12, which the AyEconAsiento test reads back.
        Return CUInt(TestDb.Exec("INSERT INTO ayu_econo (id_suc, fecha_p, nro_cuota, id_t_ayu_eco, importe, nro_ayuda) VALUES (?p0, ?p1, 12, ?p2, ?p3, ?p4); SELECT LAST_INSERT_ID()", idSuc, fecha, idTipo, importe, nroAyuda))
    End Function

    <Fact>
    Public Sub Entidad_InsertGetDataUpdate()
        Dim adapter As New AyEcoDSTableAdapters.entidadTableAdapter()
        Dim dni = CUInt(NewKey()), dni2 = CUInt(NewKey())
        Try
            ' The first argument, cuil, is Nothing and comes back null, checked with IscuilNull.
            ' The photo bytes and birth date round-trip unchanged.
            Assert.Equal(1, adapter.Insert(Nothing, "Perez Juan", "Casado", "Masculino", "Calle 1", "555", #2037-03-04#, dni, "DNI", "j@x", "0+", "obs", "Consumidor Final", New Byte() {1, 2, 3}, 7US))
            Dim row = adapter.GetData().Single(Function(r) r.dni = dni)
            Assert.Equal("Perez Juan", row.nya)
            Assert.Equal(#2037-03-04#, row.fechnac)
            Assert.Equal(New Byte() {1, 2, 3}, row.foto)
            Assert.Equal(7S, row.id_localidad)
            Assert.True(row.IscuilNull())

            Dim table As New AyEcoDS.entidadDataTable()
            ' A row added with AddentidadRow is in the Added state, so Update(table) inserts it.
            ' The 0UI id stands in the key column.
            table.AddentidadRow(0UI, "20-1-3", "Gomez Ana", Nothing, Nothing, Nothing, Nothing, #2037-01-02#, dni2, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 7S)
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal("Gomez Ana", CStr(TestDb.Exec("SELECT nya FROM entidad WHERE dni = ?p0", dni2)))
        Finally
            TestDb.Exec("DELETE FROM entidad WHERE dni IN (?p0, ?p1)", dni, dni2)
        End Try
    End Sub

    <Fact>
    Public Sub Entidad_DuplicateDniRefused()
        Dim adapter As New AyEcoDSTableAdapters.entidadTableAdapter()
        Dim dni = CUInt(NewKey())
        Try
            adapter.Insert(Nothing, "Uno", Nothing, Nothing, Nothing, Nothing, Nothing, dni, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1US)
            ' The second insert reuses dni and must raise MySqlException. Finally deletes by dni,
            ' removing the one row that was stored.
            Assert.Throws(Of MySqlException)(Sub() adapter.Insert(Nothing, "Dos", Nothing, Nothing, Nothing, Nothing, Nothing, dni, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1US))
        Finally
            TestDb.Exec("DELETE FROM entidad WHERE dni = ?p0", dni)
        End Try
    End Sub

    <Fact>
    Public Sub Socios_InsertGetDataLegajoScalarUpdate()
        Dim adapter As New AyEcoDSTableAdapters.sociosTableAdapter()
        Dim ent = NewEntidad(CUInt(NewKey()), "Socio j67"), ent2 = NewEntidad(CUInt(NewKey()), "Socio2 j67")
        Dim legajo = CUInt(NewKey()), legajo2 = CUInt(NewKey())
        Try
            Assert.Equal(1, adapter.Insert(legajo, #2037-05-06#, "issb", 1234.5, "Docente", "N", "CA 1", "N", ent, 3US))
            Dim row = adapter.GetData().Single(Function(r) r.legajo = legajo)
            Assert.Equal(#2037-05-06#, row.fecha_ing)
            Assert.Equal(1234.5, row.sueldo)
            Assert.Equal("Docente", row.cargo)
            Assert.Equal(ent, row.id_entidad)
            Assert.Equal(3S, row.id_cat_afiliados)
            ' LegajoScalarQuery maps an entidad to its legajo and returns Nothing when the person
            ' has no member row, as for ent2 at this point.
            Assert.Equal(legajo, CUInt(adapter.LegajoScalarQuery(ent)))
            Assert.Null(adapter.LegajoScalarQuery(ent2))

            Dim table As New AyEcoDS.sociosDataTable()
            ' ent2 becomes a member through the row-based Update, after which the scalar query
            ' finds legajo2.
            table.AddsociosRow(0UI, legajo2, #2037-01-01#, Nothing, 10, Nothing, Nothing, Nothing, "S", ent2, 1S)
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal(legajo2, CUInt(adapter.LegajoScalarQuery(ent2)))
            ' One member per person: a second legajo for the same entidad is refused.
            Assert.Throws(Of MySqlException)(Sub() adapter.Insert(CUInt(NewKey()), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "N", ent, 1US))
        Finally
            ' Member rows go before the people they refer to.
            TestDb.Exec("DELETE FROM socios WHERE id_entidad IN (?p0, ?p1)", ent, ent2)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad IN (?p0, ?p1)", ent, ent2)
        End Try
    End Sub

    <Fact>
    Public Sub Asociados_GetDataFillByDniFillByLegajo()
        Dim adapter As New AyEcoDSTableAdapters.AsociadosTableAdapter()
        Dim loc = NewLocalidad()
        Dim dni = CUInt(NewKey()), legajo = CUInt(NewKey())
        Dim ent = NewEntidad(dni, "Asociado j67", loc)
        Try
            ' The member row is inserted by SQL. Asociados joins it with its person, the town made
            ' by NewLocalidad and that town's province.
            TestDb.Exec("INSERT INTO socios (legajo, sueldo, bloqueado, id_entidad, id_cat_afiliados) VALUES (?p0, 99.5, 'N', ?p1, 2)", legajo, ent)
            Dim row = adapter.GetData().Single(Function(r) r.dni = dni)
            Assert.Equal(legajo, row.legajo)
            Assert.Equal("Loc j67", row.nombre)
            Assert.Equal(5000S, row.cp)
            Assert.Equal("Prov j67", row.nom_provincia)
            Assert.Equal(99.5, row.sueldo)

            Dim table As New AyEcoDS.AsociadosDataTable()
            ' The Fill methods return the number of rows loaded: one for this DNI or legajo, and
            ' zero for dni + 1, a DNI no row here was created with.
            Assert.Equal(1, adapter.FillByDNI(table, dni))
            Assert.Equal(legajo, table.Single().legajo)
            Assert.Equal(1, adapter.FillByLegajo(table, legajo))
            Assert.Equal("Asociado j67", table.Single().nya)
            Assert.Equal(0, adapter.FillByDNI(table, dni + 1UI))
        Finally
            TestDb.Exec("DELETE FROM socios WHERE id_entidad = ?p0", ent)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
            ' A multi-table DELETE removes the town and the province joined to it in one
            ' statement.
            TestDb.Exec("DELETE l, p FROM localidades l JOIN provincias p ON p.id_provincia = l.id_provincia WHERE l.id_localidad = ?p0", loc)
        End Try
    End Sub

    <Fact>
    Public Sub TAyuEco_InsertFillUpdateScalars()
        Dim adapter As New AyEcoDSTableAdapters.t_ayu_ecoTableAdapter()
        Dim descr = "Tipo j67 " & NewKey()
        Try
            ' No porc_seg_vida is passed, so it stays null, as IsPorc_seg_vidaNull confirms below.
            Assert.Equal(1, adapter.Insert(descr, "Saldo", 1.75D, 11300001, 41300001))
            Dim table As New AyEcoDS.t_ayu_ecoDataTable()
            Assert.Equal(1, adapter.FillByDescr(table, descr))
            Dim row = table.Single()
            Assert.Equal(1.75F, row.porc_int_saldo)
            Assert.Equal(11300001UI, row.cuenta_c)
            Assert.True(row.Isporc_seg_vidaNull())
            Dim id = row.id_t_ayu_eco
            Assert.Contains(adapter.GetData(), Function(r) r.id_t_ayu_eco = id AndAlso r.descr = descr)
            ' CuentaCapScalar and CuentaIntScalar return a type's cuenta_c and cuenta_i by its id.
            Assert.Equal(11300001, CInt(adapter.CuentaCapScalar(id)))
            Assert.Equal(41300001, CInt(adapter.CuentaIntScalar(id)))

            ' The query-style Update sets every passed column by id; the row-based Update further
            ' down writes only the edited cuenta_i.
            Assert.Equal(1, adapter.Update(descr, "Directo", 3D, 11300002, 41300002, id))
            Assert.Equal(1, adapter.FillByIdTipoAyuda(table, id))
            Assert.Equal("Directo", table.Single().tip_interes)
            Assert.Equal(11300002UI, table.Single().cuenta_c)

            table.Single().cuenta_i = 41300003UI
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal(41300003, CInt(adapter.CuentaIntScalar(id)))
            ' FillByDescr matches with LIKE: "Tipo j67 %" picks up this row's "Tipo j67 " plus key
            ' description, and the count of 1 shows no other row matches the pattern.
            Assert.Equal(1, adapter.FillByDescr(table, "Tipo j67 %"))
        Finally
            TestDb.Exec("DELETE FROM t_ayu_eco WHERE descr = ?p0", descr)
        End Try
    End Sub

    <Fact>
    Public Sub AyuEcono_InsertLastIdNroAyudaGetData()
        Dim adapter As New AyEcoDSTableAdapters.ayu_econoTableAdapter()
        ' For a non-negative key, suc falls between 100 and 999 and nro reads '0' + suc + '-' +
        ' eight digits. For example, suc 345 and 12345678 give 0345-12345678, so Substring(5)
        ' below is the eight-digit part.
        Dim suc = 100 + NewKey() Mod 900
        Dim nro = "0" & suc & "-" & (10000000 + NewKey() Mod 80000000)
        Dim id As Long
        Try
            ' The connection is opened by hand so that Insert and LastInsertIdScalar share one
            ' session. A table adapter leaves an already open connection open, and MySQL's
            ' LAST_INSERT_ID is kept per connection.
            adapter.Connection.Open()
            Try
                ' importe is passed as the string "1500.25" and read back below as the decimal
                ' 1500.25.
                Assert.Equal(1, adapter.Insert(CUInt(suc), #2037-02-03#, 6, 4US, "1500.25", nro))
                id = adapter.LastInsertIdScalar().Value
            Finally
                adapter.Connection.Close()
            End Try
            Assert.Equal(nro, CStr(TestDb.Exec("SELECT nro_ayuda FROM ayu_econo WHERE id_ayu_eco = ?p0", id)))

            ' The next number for a branch is the highest eight-digit tail among its nro_ayuda
            ' values plus one; with 0345-12345678 as the highest, that is 12345679.
            ' NroAyudaScalarQuery must return the same value.
            Dim expected = CDec(TestDb.Exec("SELECT MAX(CAST(RIGHT(nro_ayuda, 8) AS UNSIGNED)) + 1 FROM ayu_econo WHERE nro_ayuda LIKE CONCAT('0', ?p0, '%')", suc))
            Assert.Equal(CDec(CLng(nro.Substring(5)) + 1), expected)
            Assert.Equal(expected, adapter.NroAyudaScalarQuery(CShort(suc)).Value)

            Dim row = adapter.GetData().Single(Function(r) r.id_ayu_eco = id)
            Assert.Equal(1500.25D, row.importe)
            Assert.Equal(6, row.nro_cuota)
            Assert.Equal(4US, row.id_t_ayu_eco)
            Assert.Equal(nro, row.nro_ayuda)

            Dim table As New AyEcoDS.ayu_econoDataTable()
            ' The row added with nro_ayuda Nothing is inserted by Update(table) and stored as
            ' NULL, which the count below checks by branch and date.
            table.Addayu_econoRow(0UI, CShort(suc), #2037-02-04#, 3, 4US, 10D, Nothing)
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal(1L, CLng(TestDb.Exec("SELECT COUNT(*) FROM ayu_econo WHERE id_suc = ?p0 AND fecha_p = ?p1 AND nro_ayuda IS NULL", suc, #2037-02-04#)))
        Finally
            ' Deleting by branch and the two test dates removes both loans without needing the
            ' second one's id.
            TestDb.Exec("DELETE FROM ayu_econo WHERE id_suc = ?p0 AND fecha_p BETWEEN '2037-02-03' AND '2037-02-04'", suc)
        End Try
    End Sub

    <Fact>
    Public Sub AyEconAsiento_FillByIdAyEcon()
        Dim adapter As New AyEcoDSTableAdapters.AyEconAsientoTableAdapter()
        Dim tipo = NewTipo("Asiento j67 " & NewKey(), 11300011, 41300011)
        Dim ayuda = NewAyuda(1, #2037-07-08#, tipo, 2400D, Nothing)
        ' otra shares ayuda's type, so FillByIdAyEcon returning a single row shows that it filters
        ' by loan id, not by type.
        Dim otra = NewAyuda(1, #2037-07-09#, tipo, 900D, Nothing)   ' another loan of the same type
        Try
            Dim table As New AyEcoDS.AyEconAsientoDataTable()
            ' The row combines the loan's importe, fecha_p and nro_cuota with its type's accounts,
            ' percentages and descuenta.
            Assert.Equal(1, adapter.FillByIdAyEcon(table, ayuda))
            Dim row = table.Single()
            Assert.Equal(11300011UI, row.cuenta_c)
            Assert.Equal(41300011UI, row.cuenta_i)
            Assert.Equal(12, row.nro_cuota)
            Assert.Equal(2400D, row.importe)
            Assert.Equal(2.25D, row.porc_int_saldo)
            Assert.Equal(0.5D, row.porc_seg_vida)
            Assert.Equal("SI", row.descuenta)
            Assert.Equal(#2037-07-08#, row.fecha_p)
            Assert.Contains(adapter.GetData(), Function(r) r.cuenta_c = 11300011UI AndAlso r.fecha_p = #2037-07-08#)
        Finally
            TestDb.Exec("DELETE FROM ayu_econo WHERE id_ayu_eco IN (?p0, ?p1)", ayuda, otra)
            TestDb.Exec("DELETE FROM t_ayu_eco WHERE id_t_ayu_eco = ?p0", tipo)
        End Try
    End Sub

    <Fact>
    Public Sub CuotasAyEcon_CajaYIntAndCuotas()
        Dim adapter As New AyEcoDSTableAdapters.CuotasAyEconTableAdapter()
        ' ayuda is only a key shared by the journal entries; no ayu_econo row is created for it.
        Dim ayuda = CUInt(NewKey()), ent = CUInt(NewKey())
        Dim cajaCta = NewKey(), cuotaCta = NewKey()
        Const Interes = 11400005
        Dim asiento = "INSERT INTO libro_diario (id_suc, id_cuentas, id_entidad, fecha, vencimiento, debe, haber, id_ayu_eco) VALUES (1, ?p0, ?p1, '2037-01-01', ?p2, ?p3, ?p4, ?p5)"
        Try
            ' INSERT IGNORE keeps any existing row for the Interes account. That account is also
            ' left in place afterwards, unlike the two accounts created here.
            TestDb.Exec("INSERT IGNORE INTO cuentas (id_cuentas, descripcion) VALUES (?p0, 'Intereses a devengar')", Interes)
            TestDb.Exec("INSERT INTO cuentas (id_cuentas, descripcion) VALUES (?p0, 'Caja j67'), (?p1, 'Cuotas j67')", cajaCta, cuotaCta)
            TestDb.Exec("INSERT INTO caja (descripcion, id_cuentas) VALUES ('Caja j67', ?p0)", cajaCta)
            ' Five entries: cajaCta credited 1000, Interes credited 120 and 30, and cuotaCta
            ' debited 560 twice, with the later vencimiento inserted first.
            TestDb.Exec(asiento, cajaCta, ent, #2037-01-01#, 0D, 1000D, ayuda)
            TestDb.Exec(asiento, Interes, ent, #2037-01-01#, 0D, 120D, ayuda)
            TestDb.Exec(asiento, Interes, ent, #2037-02-01#, 0D, 30D, ayuda)
            TestDb.Exec(asiento, cuotaCta, ent, #2037-03-01#, 560D, 0D, ayuda)
            TestDb.Exec(asiento, cuotaCta, ent, #2037-02-01#, 560D, 0D, ayuda)

            Dim table As New AyEcoDS.CuotasAyEconDataTable()
            ' One row per account: the caja account with 1000 and the name from the caja table,
            ' and Interes with 120 + 30 = 150 summed.
            Assert.Equal(2, adapter.FillByCajaYInt(table, ayuda))
            Dim caja = table.Single(Function(r) r.id_cuentas = CUInt(cajaCta))
            Assert.Equal(1000D, caja.haber)
            Assert.Equal("Caja j67", caja.descripcion)
            Assert.Equal(150D, table.Single(Function(r) r.id_cuentas = Interes).haber)

            ' The two installment entries come back ordered by vencimiento, 02-01 before 03-01,
            ' although they were inserted the other way round.
            Assert.Equal(2, adapter.FillByCuotasAyEco(table, ayuda))
            Assert.Equal({#2037-02-01#, #2037-03-01#}, table.Select(Function(r) r.vencimiento))
            Assert.All(table, Sub(r) Assert.Equal(560D, r.debe))
            Assert.All(table, Sub(r) Assert.Equal(ent, r.id_entidad))

            ' GetData includes all five entries. Isid_ayu_ecoNull is checked first so journal rows
            ' without a loan do not throw on id_ayu_eco.
            Assert.Equal(5, adapter.GetData().Where(Function(r) Not r.Isid_ayu_ecoNull() AndAlso r.id_ayu_eco = ayuda).Count())
        Finally
            ' Journal entries go first, then the caja row, then the accounts they refer to.
            TestDb.Exec("DELETE FROM libro_diario WHERE id_ayu_eco = ?p0", ayuda)
            TestDb.Exec("DELETE FROM caja WHERE id_cuentas = ?p0", cajaCta)
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas IN (?p0, ?p1)", cajaCta, cuotaCta)
        End Try
    End Sub

    <Fact>
    Public Sub VistaAyuEcon_FillByDniNyaAndDates()
        Dim adapter As New AyEcoDSTableAdapters.Vista_Ayu_econTableAdapter()
        Dim dni = CUInt(NewKey())
        Dim nya = "Vista j67 " & NewKey()
        Dim ent = NewEntidad(dni, nya)
        Dim tipo = NewTipo("Vista j67", 11300021, 41300021)
        Dim nro = "0999-" & NewKey()
        Dim ayuda = NewAyuda(1, #2037-09-10#, tipo, 800D, nro)
        Try
            For i = 1 To 2
                ' Two journal entries for the same loan; FillByDNI still returns one row, so the
                ' view gives a row per loan.
                TestDb.Exec("INSERT INTO libro_diario (id_suc, id_cuentas, id_entidad, fecha, vencimiento, debe, id_ayu_eco) VALUES (1, 11300021, ?p0, '2037-09-10', '2037-10-10', 400, ?p1)", ent, ayuda)
            Next
            Dim table As New AyEcoDS.Vista_Ayu_econDataTable()
            ' The dates filter on the loan's fecha_p of 2037-09-10. The loan is found for
            ' September and not for October, although the entries fall due on 2037-10-10.
            Assert.Equal(1, adapter.FillByDNI(table, CInt(dni), #2037-09-01#, #2037-09-30#))
            Dim row = table.Single()
            Assert.Equal(ayuda, row.id_ayu_eco)
            Assert.Equal(nya, row.nya)
            Assert.Equal(800D, row.importe)
            Assert.Equal("Vista j67", row.descr)
            Assert.Equal(2.25D, row.porc_int_saldo)
            Assert.Equal(CUShort(tipo), row.id_t_ayu_eco)
            Assert.Equal(nro, row.nro_ayuda)
            Assert.Equal(0, adapter.FillByDNI(table, CInt(dni), #2037-10-01#, #2037-10-30#))
            Assert.Equal(1, adapter.FillByDniNya(table, CInt(dni), "Vista j67%", #2037-09-01#, #2037-09-30#))
            Assert.Equal(0, adapter.FillByDniNya(table, CInt(dni), "Otro%", #2037-09-01#, #2037-09-30#))
            ' A one-day window, 09-10 to 09-10, still finds the loan, so both ends are inclusive.
            Assert.Equal(1, adapter.FillByNya(table, nya, #2037-09-10#, #2037-09-10#))
            ' FillByLimitado is only checked for containing this DNI and for holding no row
            ' outside the given day.
            adapter.FillByLimitado(table, #2037-09-10#, #2037-09-10#)
            Assert.Contains(table, Function(r) r.dni = dni)
            Assert.DoesNotContain(table, Function(r) r.fecha_p <> #2037-09-10#)
            Assert.Single(adapter.GetData(), Function(r) r.nro_ayuda = nro)
        Finally
            TestDb.Exec("DELETE FROM libro_diario WHERE id_ayu_eco = ?p0", ayuda)
            TestDb.Exec("DELETE FROM ayu_econo WHERE id_ayu_eco = ?p0", ayuda)
            TestDb.Exec("DELETE FROM t_ayu_eco WHERE id_t_ayu_eco = ?p0", tipo)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
        End Try
    End Sub
End Class
