''' <summary>
''' Exercises the OrdenCompraDS table adapters against a live database, covering member entidad
''' rows, IVA rates, options, purchase orders, the provider statement from ordencompra1, and
''' providers. Each test makes its own rows, through TestDb.Exec or through the adapter under test,
''' and keys them with NewKey values so that its queries can pick them out among whatever rows the
''' database already holds. Each test removes its rows in a Finally block. The helpers NewMember and
''' NewProvider give the tests their member and provider rows. DeleteMember removes ca_aut rows
''' first, then socios, then entidad, matching the order in which they hang together.
''' </summary>
Public Class OrdenCompraDSTests
    ' A member of the test's own: entidad and socios rows; returns id_entidad.
    Private Shared Function NewMember(dni As Integer, legajo As Integer, cupo As Decimal, Optional sexo As String = "M") As UInteger
        ' The INSERT and SELECT LAST_INSERT_ID() run as one batch, and the scalar that TestDb.Exec
        ' returns is taken as the new id_entidad. Locality 1 must already exist for the insert to
        ' succeed.
        Dim id = CUInt(TestDb.Exec("INSERT INTO entidad (nya, sexo, dni, id_localidad, tipo_doc) VALUES (?p0, ?p1, ?p2, 1, 'DNI'); SELECT LAST_INSERT_ID()", "Socio " & dni, sexo, dni))
        ' Every member gets bloqueado 'N' and category 1. The cupo passed in is the value that
        ' ScalarQueryCupo later has to read back.
        TestDb.Exec("INSERT INTO socios (legajo, bloqueado, cupo, id_entidad, id_cat_afiliados) VALUES (?p0, 'N', ?p1, ?p2, 1)", legajo, cupo, id)
        Return id
    End Function

    ''' <summary>
    ''' Deletes ca_aut rows found through the member's socios rows, then the socios rows, then the
    ''' entidad. A member without rows in some table simply deletes nothing there.
    ''' </summary>
    Private Shared Sub DeleteMember(id As UInteger)
        TestDb.Exec("DELETE FROM ca_aut WHERE id_socio IN (SELECT id_socio FROM socios WHERE id_entidad = ?p0)", id)
        TestDb.Exec("DELETE FROM socios WHERE id_entidad = ?p0", id)
        TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", id)
    End Sub

    ' A provider of the test's own (its own legajo_prov and id_entidad); returns id_prov.
    Private Shared Function NewProvider(legajo As Integer, Optional bloqueado As Integer = 0) As UInteger
        ' The provider's id_entidad is a fresh NewKey value, and no entidad row is made for it.
        ' Passing bloqueado 1 gives the blocked provider that the category query must leave out.
        Return CUInt(TestDb.Exec("INSERT INTO proveedores (fnombre, condimpgan, legajo_prov, financiacion, porcentaje, bloqueado, id_entidad, id_iva) VALUES (?p0, 'SI', ?p1, 'NO', 2.5, ?p2, ?p3, 1); SELECT LAST_INSERT_ID()", "Prov " & legajo, legajo, bloqueado, NewKey()))
    End Function

    ''' <summary>
    ''' Checks the member entidad queries: the lookups by DNI and by id, the id scalar, the last
    ''' authorised credit and the cupo. A second member with Null sexo, no credit and cupo 0 covers
    ''' the Null and empty cases.
    ''' </summary>
    <Fact>
    Public Sub Entidad_MemberQueriesCreditAndCupo()
        Dim dni = NewKey(), legajo = NewKey()
        Dim id = NewMember(dni, legajo, 1234.5D)
        Dim otherDni = NewKey()
        ' sexo:=Nothing is sent to the database as Null, giving a member whose sexo the query must
        ' list as Null.
        Dim other = NewMember(otherDni, NewKey(), 0D, sexo:=Nothing)
        Try
            Dim idSocio = TestDb.Exec("SELECT id_socio FROM socios WHERE id_entidad = ?p0", id)
            ' Three credits are added. The expected 250.75 belongs to the row with the latest
            ' fechahora, 2038-02-05, not to the row inserted last, which carries 80.
            TestDb.Exec("INSERT INTO ca_aut (id_socio, fechahora, importe) VALUES (?p0, '2038-01-05 10:00', 100), (?p0, '2038-02-05 10:00', 250.75), (?p0, '2038-01-20 10:00', 80)", idSocio)
            Dim adapter As New OrdenCompraDSTableAdapters.entidadTableAdapter()

            ' GetData loads the whole table. Single fails if the member's id is missing or appears
            ' more than once.
            Dim row = adapter.GetData().Cast(Of OrdenCompraDS.entidadRow)().Single(Function(r) r.id_entidad = id)
            Assert.Equal(CUInt(dni), row.dni)
            ' The entidad row carries legajo, which comes from the member's socios row.
            Assert.Equal(CUInt(legajo), row.legajo)
            Assert.Equal("Socio " & dni, row.nya)
            Assert.Equal("DNI", row.tipo_doc)
            Assert.True(row.IsfechnacNull())

            Dim t As New OrdenCompraDS.entidadDataTable()
            ' The same DataTable is refilled several times. Single holds after each refill only if
            ' every Fill replaces the table's rows rather than adding to them.
            adapter.FillByDniTipo(t, dni)
            Assert.Equal(CUInt(legajo), t.Cast(Of OrdenCompraDS.entidadRow)().Single().legajo)
            adapter.FillByEntidadID(t, CInt(id))
            Assert.Equal(CUInt(dni), t.Cast(Of OrdenCompraDS.entidadRow)().Single().dni)
            ' A member whose sexo is Null is listed all the same.
            adapter.FillByDniTipo(t, otherDni)
            Assert.True(t.Cast(Of OrdenCompraDS.entidadRow)().Single().IsNull(t.sexoColumn))

            ' The scalar comes back as an Object, so both sides go through CLng to compare. dni +
            ' 1 is expected to match no row, and then the scalar comes back Nothing.
            Assert.Equal(CLng(id), CLng(adapter.IdEntidadScalarQuery(dni)))
            Assert.Null(adapter.IdEntidadScalarQuery(dni + 1))

            ' The credit authorised last counts; a member with none gets 1.
            Assert.Equal(250.75D, adapter.ScalarQueryCA(id).Value)
            ' ScalarQueryCA returns a nullable Decimal, and .Value would throw if it were empty.
            ' The 1 for a member with no ca_aut rows must therefore come from the query itself.
            Assert.Equal(1D, adapter.ScalarQueryCA(other).Value)

            Assert.Equal(1234.5D, CDec(adapter.ScalarQueryCupo(id)))
            ' A cupo of 0 reads back as 0, not as Null.
            Assert.Equal(0D, CDec(adapter.ScalarQueryCupo(other)))
        Finally
            ' Both members are removed even after a failed assertion. The ca_aut rows go with the
            ' first member through DeleteMember.
            DeleteMember(id)
            DeleteMember(other)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one rate through Insert and another through Update on a new DataTable row, then reads
    ''' the rates back by description and by id.
    ''' </summary>
    <Fact>
    Public Sub Iva_InsertUpdateAndRate()
        Dim adapter As New OrdenCompraDSTableAdapters.ivaTableAdapter()
        Dim name = "IVA" & NewKey()
        Try
            ' The rate is passed as the string "10.5" and must read back as the Decimal 10.5.
            Assert.Equal(1, adapter.Insert(name, "10.5"))
            ' Rows whose descript is Null are skipped before the comparison, because reading
            ' descript on such a row throws.
            Dim row = adapter.GetData().Cast(Of OrdenCompraDS.ivaRow)().Single(Function(r) Not r.IsdescriptNull() AndAlso r.descript = name)
            Assert.Equal(10.5D, row.importe)
            Assert.Equal(10.5D, CDec(adapter.ScalarQueryIva(CInt(row.id_iva))))

            Dim t As New OrdenCompraDS.ivaDataTable()
            t.AddivaRow(0UI, name & "b", 27D)
            ' Update sends only the one Added row, so it reports 1.
            Assert.Equal(1, adapter.Update(t))
            ' Fill reloads the table, so the importe checked is the stored value, not the one held
            ' in the new row.
            adapter.Fill(t)
            Assert.Equal(27D, t.Cast(Of OrdenCompraDS.ivaRow)().Single(Function(r) Not r.IsdescriptNull() AndAlso r.descript = name & "b").importe)
        Finally
            ' Both descriptions are deleted, which also covers a run that stopped between the two
            ' inserts.
            TestDb.Exec("DELETE FROM iva WHERE descript IN (?p0, ?p1)", name, name & "b")
        End Try
    End Sub

    ''' <summary>
    ''' Checks that options 1, 2 and 3 exist and that the two named scalars read ids 1 and 2, then
    ''' adds two options of the test's own.
    ''' </summary>
    <Fact>
    Public Sub Opciones_FixedOptionsAndNewOnes()
        Dim adapter As New OrdenCompraDSTableAdapters.opcionesTableAdapter()
        Dim name = "OPC" & NewKey()
        Try
            Dim rows = adapter.GetData().Cast(Of OrdenCompraDS.opcionesRow)().ToList()
            ' Assert.Subset passes when {1, 2, 3} is contained in the ids read, so other options
            ' may be present as well.
            Assert.Subset(rows.Select(Function(r) CInt(r.id_opciones)).ToHashSet(), {1, 2, 3}.ToHashSet())
            Assert.Equal(CStr(TestDb.Exec("SELECT valor FROM opciones WHERE id_opciones = 1")), adapter.ScalarQueryDiaVencimiento())
            Assert.Equal(CStr(TestDb.Exec("SELECT valor FROM opciones WHERE id_opciones = 2")), adapter.ScalarQueryDescPerfu())
            ' Different values show that the two scalars read different rows.
            Assert.NotEqual(adapter.ScalarQueryDiaVencimiento(), adapter.ScalarQueryDescPerfu())

            Assert.Equal(1, adapter.Insert(name, "x1"))
            Dim t As New OrdenCompraDS.opcionesDataTable()
            t.AddopcionesRow(0US, name & "b", "x2")
            Assert.Equal(1, adapter.Update(t))
            adapter.Fill(t)
            ' Picks only the test's rows by their prefix and sorts them by descripcion, so name
            ' comes before name & "b" and the values line up as x1, x2.
            Dim mine = t.Cast(Of OrdenCompraDS.opcionesRow)().Where(Function(r) r.descripcion.StartsWith(name)).OrderBy(Function(r) r.descripcion).ToList()
            Assert.Equal({"x1", "x2"}, mine.Select(Function(r) r.valor))
            ' New options must get ids above 3, clear of the fixed ones.
            Assert.True(mine.All(Function(r) r.id_opciones > 3))
        Finally
            ' The condition id_opciones > 3 keeps the delete away from the fixed options even if a
            ' description happened to match.
            TestDb.Exec("DELETE FROM opciones WHERE descripcion IN (?p0, ?p1) AND id_opciones > 3", name, name & "b")
        End Try
    End Sub

    ''' <summary>
    ''' Covers ordencompra: insert with the last id, lookups, the unpaid-before-a-date query, the
    ''' next order number per branch, and Update on a new row.
    ''' </summary>
    <Fact>
    Public Sub Ordencompra_InsertQueriesAndScalars()
        Dim legajo = NewKey()
        Dim prov = NewProvider(legajo)
        Dim member = CUInt(NewKey())
        ' Gives a branch from 1000 to 30999 for a non-negative key, which fits in UShort. For
        ' example, key 12345678 gives 12345678 Mod 30000 = 15678, plus 1000 = 16678.
        Dim suc = CUShort(NewKey() Mod 30000 + 1000)
        Dim nro = CUInt(NewKey())
        Dim adapter As New OrdenCompraDSTableAdapters.ordencompraTableAdapter()
        Try
            ' The connection is opened by hand so that Insert and LastInsertIDScalarQuery run on
            ' one session, since LAST_INSERT_ID belongs to the connection that made the insert.
            adapter.Connection.Open()
            ' member is a bare NewKey value with no entidad row behind it. Cuota 1 of 3, total
            ' 150.25 and altaecom True are all read back below.
            Assert.Equal(1, adapter.Insert(nro, #2038-01-10#, #2038-02-10#, 1S, 3S, 150.25D, True, suc, prov, member))
            Dim idOp = CUInt(adapter.LastInsertIDScalarQuery().Value)
            adapter.Connection.Close()
            ' Cross-checks the scalar against the row found by nro_orden through TestDb.
            Assert.Equal(CLng(idOp), CLng(TestDb.Exec("SELECT id_op FROM ordencompra WHERE nro_orden = ?p0", nro)))

            Dim row = adapter.GetData().Cast(Of OrdenCompraDS.ordencompraRow)().Single(Function(r) r.id_op = idOp)
            Assert.Equal(nro, row.nro_orden)
            Assert.Equal(#2038-01-10#, row.fecha)
            Assert.Equal(#2038-02-10#, row.vencimiento)
            Assert.Equal(1, CInt(row.cuota))
            Assert.Equal(3, CInt(row.nro_cuotas))
            Assert.Equal(150.25D, row.total)
            Assert.True(row.altaecom)
            Assert.Equal(suc, row.id_suc)
            Assert.Equal(member, row.id_entidad)

            Dim t As New OrdenCompraDS.ordencompraDataTable()
            adapter.FillByID(t, CInt(idOp))
            Assert.Equal(nro, t.Cast(Of OrdenCompraDS.ordencompraRow)().Single().nro_orden)
            ' FillByNroOrden matches on number, branch and provider together. The same number at
            ' branch suc + 1 finds nothing.
            adapter.FillByNroOrden(t, nro, suc, prov)
            Assert.Equal(idOp, t.Cast(Of OrdenCompraDS.ordencompraRow)().Single().id_op)
            adapter.FillByNroOrden(t, nro, CUShort(suc + 1), prov)
            Assert.Empty(t)

            ' Orders not yet paid that fall due before the date.
            adapter.FillByProveedor(t, CInt(prov), #2038-02-11#)
            Assert.Equal({idOp}, t.Cast(Of OrdenCompraDS.ordencompraRow)().Select(Function(r) r.id_op))
            ' A vencimiento of 2038-02-10 is not before 2038-02-10, so the same day as the cut-off
            ' gives no rows.
            adapter.FillByProveedor(t, CInt(prov), #2038-02-10#)
            Assert.Empty(t)
            ' Any link row marks the order as paid. The id_orden_pago used here is a bare key with
            ' no ordenpago row.
            TestDb.Exec("INSERT INTO ordenpago_ordencompra (id_orden_pago, id_op) VALUES (?p0, ?p1)", NewKey(), idOp)
            adapter.FillByProveedor(t, CInt(prov), #2038-02-11#)
            Assert.Empty(t)

            Assert.Equal(CLng(legajo), CLng(adapter.LegajoProvScalarQuery(prov)))
            Assert.Equal(CLng(member), CLng(adapter.ScalarIdEntidad(idOp)))
            Assert.Equal(CLng(TestDb.Exec("SELECT id_entidad FROM proveedores WHERE id_prov = ?p0", prov)), CLng(adapter.ScalarQueryIdEntiProv(prov)))
            ' The next number for a branch is the highest nro_orden there plus one: nro + 1 after
            ' the single order, and 1 for a branch that has none.
            Assert.Equal(CLng(nro) + 1, CLng(adapter.NroOrdenScalarQuery(CShort(suc))))
            Assert.Equal(1L, CLng(adapter.NroOrdenScalarQuery(CShort(suc + 1))))

            ' The row is added to the table that still holds FillByProveedor's empty result, so
            ' Update inserts just this row.
            t.AddordencompraRow(0UI, nro + 1UI, #2038-03-01#, #2038-04-01#, 2, 4, 10D, False, suc, prov, member)
            Assert.Equal(1, adapter.Update(t))
            ' The order numbered nro + 1 raises the branch's next number to nro + 2.
            Assert.Equal(CLng(nro) + 2, CLng(adapter.NroOrdenScalarQuery(CShort(suc))))
        Finally
            ' Deletes the links, then the orders, then the provider, all found by prov. This also
            ' removes the row that Update added.
            TestDb.Exec("DELETE FROM ordenpago_ordencompra WHERE id_op IN (SELECT id_op FROM ordencompra WHERE id_prov = ?p0)", prov)
            TestDb.Exec("DELETE FROM ordencompra WHERE id_prov = ?p0", prov)
            TestDb.Exec("DELETE FROM proveedores WHERE id_prov = ?p0", prov)
        End Try
    End Sub

    ''' <summary>
    ''' Covers ordencompra1, whose FillByProveedor lists a provider's open orders, its expenses and
    ''' its purchase invoices, each with its own tipo and cuenta.
    ''' </summary>
    <Fact>
    Public Sub Ordencompra1_ProviderDebtsOrdersExpensesAndPurchases()
        Dim prov = NewProvider(NewKey())
        ' Invoices carry no id_prov, so the provider's id_entidad is what ties them to the
        ' provider.
        Dim provEnt = CUInt(TestDb.Exec("SELECT id_entidad FROM proveedores WHERE id_prov = ?p0", prov))
        Dim suc = CUShort(NewKey() Mod 30000 + 1000)
        Dim nro = CUInt(NewKey())
        Dim tipo = CShort(TestDb.Exec("INSERT INTO gastos_tipo (descripcion) VALUES ('test'); SELECT LAST_INSERT_ID()"))
        Dim adapter As New OrdenCompraDSTableAdapters.ordencompra1TableAdapter()
        Try
            ' total is given as the string "99.90" and altaecom as 0. The value 77 is a bare
            ' id_entidad.
            Assert.Equal(1, adapter.Insert(nro, #2038-01-10#, #2038-02-10#, 1, 3, "99.90", 0, suc, prov, 77UI))
            Dim annulled = New OrdenCompraDS.ordencompra1DataTable()
            annulled.Addordencompra1Row(0UI, nro + 1UI, #2038-01-10#, #2038-02-10#, 1, 1, 5D, False, suc, prov, 77UI, Nothing, "ORDEN", 0UI)
            Assert.Equal(1, adapter.Update(annulled))
            ' With anulado = 1, the order numbered nro + 1 must stay out of the statement, which
            ' returns a single ORDEN row.
            TestDb.Exec("UPDATE ordencompra SET anulado = 1 WHERE id_prov = ?p0 AND nro_orden = ?p1", prov, nro + 1UI)

            Dim row = adapter.GetData().Cast(Of OrdenCompraDS.ordencompra1Row)().Single(Function(r) r.id_prov = prov AndAlso r.nro_orden = nro)
            Assert.Equal("ORDEN", row.tipo)
            Assert.Equal(21100002UI, row.cuenta)
            Assert.True(row.IsdescripcionNull())
            Assert.Equal(99.9D, row.total)
            Assert.Equal(3S, row.nro_cuotas)
            Assert.False(row.altaecom)

            ' Two expenses are added: 'luz' with liquidar 0 and 'agua' with liquidar 1. Only 'luz'
            ' is expected in the statement.
            TestDb.Exec("INSERT INTO gastos (id_gastos_tipo, id_suc, id_prov, fecha, nro_comprobante, descripcion, importe, liquidar) VALUES (?p0, ?p1, ?p2, '2038-01-15', '0003-00004567', 'luz', 40.5, 0), (?p0, ?p1, ?p2, '2038-01-16', '0003-00004568', 'agua', 9, 1)", tipo, suc, prov)
            ' A purchase invoice for the provider's entidad with two lines. Its total, 10.5 × 2 +
            ' 3 × 1 = 24, is what the FACTURA row must report.
            Dim fact = TestDb.Exec("INSERT INTO facturas (nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact, liquidar) VALUES ('0002-00000789', 'A', '2038-01-20', 'RI', 'CONTADO', ?p0, 'COMPRA', 0); SELECT LAST_INSERT_ID()", provEnt)
            TestDb.Exec("INSERT INTO ln_factura (id_factura, descripcion, precio_u, cant) VALUES (?p0, 'a', 10.5, 2), (?p0, 'b', 3, 1)", fact)

            Dim t As New OrdenCompraDS.ordencompra1DataTable()
            adapter.FillByProveedor(t, CInt(prov), #2038-02-10#)
            ' Sorting by cuenta puts the rows in the order FACTURA 21100001, ORDEN 21100002, GASTO
            ' 21100007, so the lists can be compared position by position.
            Dim rows = t.Cast(Of OrdenCompraDS.ordencompra1Row)().OrderBy(Function(r) r.cuenta).ToList()
            Assert.Equal({"FACTURA", "ORDEN", "GASTO"}, rows.Select(Function(r) r.tipo))
            Assert.Equal({21100001UI, 21100002UI, 21100007UI}, rows.Select(Function(r) r.cuenta))
            ' For an invoice or expense, nro_orden holds the number after the dash of the voucher:
            ' 789 from '0002-00000789' and 4567 from '0003-00004567'. The order keeps its own nro.
            Assert.Equal({789UI, nro, 4567UI}, rows.Select(Function(r) r.nro_orden))
            Assert.Equal({24D, 99.9D, 40.5D}, rows.Select(Function(r) r.total))
            Assert.Equal("PAGO COMPRAS PROVEEDURIA DIRECTA", rows(0).descripcion)
            Assert.Equal(provEnt, rows(0).id_entidad)
            Assert.Equal("luz", rows(2).descripcion)
            ' For an expense, vencimiento carries the expense's fecha.
            Assert.Equal(#2038-01-15#, rows(2).vencimiento)

            ' One day earlier, the order due 2038-02-10 falls outside the cut-off. Only its
            ' absence is checked here.
            adapter.FillByProveedor(t, CInt(prov), #2038-02-09#)
            Assert.DoesNotContain("ORDEN", t.Cast(Of OrdenCompraDS.ordencompra1Row)().Select(Function(r) r.tipo))
        Finally
            ' Cleanup removes invoice lines, invoices, expenses, the expense type, the orders and
            ' finally the provider.
            TestDb.Exec("DELETE FROM ln_factura WHERE id_factura IN (SELECT id_factura FROM facturas WHERE id_entidad = ?p0)", provEnt)
            TestDb.Exec("DELETE FROM facturas WHERE id_entidad = ?p0", provEnt)
            TestDb.Exec("DELETE FROM gastos WHERE id_prov = ?p0", prov)
            TestDb.Exec("DELETE FROM gastos_tipo WHERE id_gastos_tipo = ?p0", tipo)
            TestDb.Exec("DELETE FROM ordencompra WHERE id_prov = ?p0", prov)
            TestDb.Exec("DELETE FROM proveedores WHERE id_prov = ?p0", prov)
        End Try
    End Sub

    ''' <summary>
    ''' Covers proveedores: Update on a new row, lookup by legajo, the category and payment-pending
    ''' queries, and the percentage and id scalars.
    ''' </summary>
    <Fact>
    Public Sub Proveedores_UpdateQueriesAndScalars()
        Dim adapter As New OrdenCompraDSTableAdapters.proveedoresTableAdapter()
        Dim legajo = NewKey(), cat = NewKey()
        Dim t As New OrdenCompraDS.proveedoresDataTable()
        t.AddproveedoresRow(0UI, "NO", CUInt(legajo), "CTA30", "901-2", CUInt(NewKey()), 1UI, "Prov " & legajo, 3.75D)
        Assert.Equal(1, adapter.Update(t))
        Dim blocked = NewProvider(NewKey(), bloqueado:=1)
        Dim paid = NewProvider(NewKey())
        Dim opPending = NewKey(), opPaid = NewKey()
        ' prov is set inside Try from the row found by legajo. Finally deletes by legajo, so
        ' cleanup does not depend on prov.
        Dim prov As UInteger
        Try
            Dim row = adapter.GetData().Cast(Of OrdenCompraDS.proveedoresRow)().Single(Function(r) r.legajo_prov = CUInt(legajo))
            prov = row.id_prov
            Assert.Equal("Prov " & legajo, row.fnombre)
            Assert.Equal("CTA30", row.financiacion)
            Assert.Equal("901-2", row.dgr)
            Assert.Equal(3.75D, row.porcentaje)

            ' FillByProv looks up by legajo, not by id_prov.
            adapter.FillByProv(t, legajo)
            Assert.Equal(prov, t.Cast(Of OrdenCompraDS.proveedoresRow)().Single().id_prov)

            ' Providers of a category, not blocked.
            Dim blockedLegajo = CInt(TestDb.Exec("SELECT legajo_prov FROM proveedores WHERE id_prov = ?p0", blocked))
            ' Both the test's provider and the blocked provider are put in the category. Only the
            ' unblocked one may be found by legajo and category together.
            TestDb.Exec("INSERT INTO provee_categorias_provee (id_categoria, id_prov) VALUES (?p0, ?p1), (?p0, ?p2)", cat, prov, blocked)
            adapter.FillByProv2(t, legajo, cat)
            Assert.Equal(prov, t.Cast(Of OrdenCompraDS.proveedoresRow)().Single().id_prov)
            adapter.FillByProv2(t, legajo, cat + 1)
            Assert.Empty(t)
            adapter.FillByProv2(t, blockedLegajo, cat)
            Assert.Empty(t)

            ' Providers with a payment order that has no cheque yet.
            TestDb.Exec("INSERT INTO ordenpago (id_orden_pago, fecha, id_prov) VALUES (?p0, '2038-01-05', ?p1), (?p2, '2038-01-06', ?p3)", opPending, prov, opPaid, paid)
            TestDb.Exec("INSERT INTO cheque (id_orden_pago, id_cheque_tipo, fecha) VALUES (?p0, 1, '2038-01-07')", opPaid)
            adapter.FillByLiquidacion(t)
            Dim ids = t.Cast(Of OrdenCompraDS.proveedoresRow)().Select(Function(r) r.id_prov).ToList()
            Assert.Contains(prov, ids)
            Assert.DoesNotContain(paid, ids)

            ' ScalarPorcent is a nullable Decimal that is empty for an unknown legajo.
            ' IdProvScalarQuery returns the id as a string, or Nothing when no provider matches.
            Assert.Equal(3.75D, adapter.ScalarPorcent(legajo).Value)
            Assert.False(adapter.ScalarPorcent(legajo + 1).HasValue)
            Assert.Equal(CStr(prov), adapter.IdProvScalarQuery(legajo))
            Assert.Null(adapter.IdProvScalarQuery(legajo + 1))
        Finally
            TestDb.Exec("DELETE FROM cheque WHERE id_orden_pago = ?p0", opPaid)
            TestDb.Exec("DELETE FROM ordenpago WHERE id_orden_pago IN (?p0, ?p1)", opPending, opPaid)
            TestDb.Exec("DELETE FROM provee_categorias_provee WHERE id_categoria = ?p0", cat)
            ' A single delete clears the test's provider by legajo and the two helper providers by
            ' id.
            TestDb.Exec("DELETE FROM proveedores WHERE legajo_prov = ?p0 OR id_prov IN (?p1, ?p2)", legajo, blocked, paid)
        End Try
    End Sub
End Class
