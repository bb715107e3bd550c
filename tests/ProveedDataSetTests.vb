''' <summary>
''' Exercises the generated ProveedDataSet table adapters against a live database through their
''' inserts, fills, scalar queries, updates and deletes. Most tests build rows with NewStock, which
''' chains province, town, branch, depot, supplier, product, stock unit and movement so that each
''' foreign key points at a row created just before it. Each test then compares adapter results with
''' those known values and with rows read back through TestDb.Exec. Cleanup runs in Finally blocks,
''' through Drop or explicit deletes in child-before-parent order, so a failed assertion still
''' removes the rows. Tests that read last_insert_id() open the adapter's connection first, so the
''' insert and the query run in one session.
''' </summary>
Public Class ProveedDataSetTests
    ' The rows of one stock item in a branch of the test's own: province, town, branch, depot,
    ' supplier (entidad + proveedores), product, stock unit and its INGRESO movement (year 2040).
    Private Class Stock
        ''' <summary>
        ''' Prov, Loc, Suc and Dep hold the ids NewId returns for rows inserted without a key. Ent,
        ''' IdProv, Legajo, Prod and Stk are NewKey values written explicitly. Rubro is fixed at
        ''' 2040 and stored as the product's codigo.
        ''' </summary>
        Public Prov, Loc, Suc, Dep, Ent, IdProv, Legajo, Prod, Stk, Rubro As Integer
        ''' <summary>
        ''' Both strings embed the product key, so fills by barcode or description match only this
        ''' fixture's product; for example, Prod 123 gives "J1123" and "J10 prod 123".
        ''' </summary>
        Public CodBar, Descrip As String
    End Class

    ''' <summary>
    ''' Parents are inserted before children, and each NewId call receives the id of the row created
    ''' just before it, so reordering these steps breaks the foreign keys. The entidad row reuses
    ''' Ent as its dni. The single INGRESO movement places the unit in the branch's first depot, and
    ''' the branch-stock fills tested below rely on it.
    ''' </summary>
    Private Shared Function NewStock() As Stock
        Dim s As New Stock With {.Ent = NewKey(), .IdProv = NewKey(), .Legajo = NewKey(), .Prod = NewKey(), .Stk = NewKey(), .Rubro = 2040}
        s.CodBar = "J1" & s.Prod
        s.Descrip = "J10 prod " & s.Prod
        s.Prov = NewId("INSERT INTO provincias (nom_provincia, id_pais) VALUES ('J10 Prov', 1)")
        s.Loc = NewId("INSERT INTO localidades (nombre, cp, id_provincia) VALUES ('J10 Loc', 4000, ?p0)", s.Prov)
        ' The branch name carries the product key, so FillBySucu and FillBySucursal can single out
        ' this branch.
        s.Suc = NewId("INSERT INTO sucursales (sucursal, direccion, telefono, id_localidad) VALUES (?p0, 'Calle 1', '555', ?p1)", "J10 Suc " & s.Prod, s.Loc)
        s.Dep = NewId("INSERT INTO depositos (descripcion, id_suc) VALUES ('J10 Dep', ?p0)", s.Suc)
        TestDb.Exec("INSERT INTO entidad (id_entidad, nya, dni, id_localidad, dom, telefono, iva) VALUES (?p0, 'J10 Proveedor', ?p1, ?p2, 'Dom 1', '444', 'RI')", s.Ent, s.Ent, s.Loc)
        TestDb.Exec("INSERT INTO proveedores (id_prov, condimpgan, legajo_prov, financiacion, porcentaje, id_entidad, id_iva) VALUES (?p0, 'SI', ?p1, 'NO', 0, ?p2, 1)", s.IdProv, s.Legajo, s.Ent)
        ' aux is "X" plus the product key, the value that FillByCodigoBarra is later searched
        ' with; codigo takes Rubro, 2040.
        TestDb.Exec("INSERT INTO productos (id_prod, descrip, marca, cod_bar, codigo, aux) VALUES (?p0, ?p1, 'MarcaJ10', ?p2, ?p3, ?p4)", s.Prod, s.Descrip, s.CodBar, s.Rubro, "X" & s.Prod)
        ' costo 10.5 and precio 20.25 are the figures the branch views assert later; vendido 0
        ' leaves the unit unsold.
        TestDb.Exec("INSERT INTO productos_stk (id, costo, precio, id_prod, vendido, id_prov) VALUES (?p0, 10.5, 20.25, ?p1, 0, ?p2)", s.Stk, s.Prod, s.IdProv)
        AddMov(s, s.Stk, "INGRESO", "10:00")
        Return s
    End Function

    ''' <summary>
    ''' Every movement has the same date, branch and depot, so only hora tells successive movements
    ''' of one unit apart; the tests give later states later hours.
    ''' </summary>
    Private Shared Sub AddMov(s As Stock, id As Integer, estado As String, hora As String)
        TestDb.Exec("INSERT INTO movimientos (fecha, hora, estado, id, id_suc, identif_dep) VALUES ('2040-01-02', ?p0, ?p1, ?p2, ?p3, ?p4)", hora, estado, id, s.Suc, s.Dep)
    End Sub

    ''' <summary>
    ''' Deletes in the reverse order of NewStock. Movements and depots are deleted by branch, so
    ''' extra ones a test adds (a second depot, later movements) go too. Units are deleted by
    ''' product, which covers extra units of Prod.
    ''' </summary>
    Private Shared Sub Drop(s As Stock)
        TestDb.Exec("DELETE FROM movimientos WHERE id_suc = ?p0", s.Suc)
        TestDb.Exec("DELETE FROM productos_stk WHERE id_prod = ?p0", s.Prod)
        TestDb.Exec("DELETE FROM productos WHERE id_prod = ?p0", s.Prod)
        TestDb.Exec("DELETE FROM proveedores WHERE id_prov = ?p0", s.IdProv)
        TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", s.Ent)
        TestDb.Exec("DELETE FROM depositos WHERE id_suc = ?p0", s.Suc)
        TestDb.Exec("DELETE FROM sucursales WHERE id_suc = ?p0", s.Suc)
        TestDb.Exec("DELETE FROM localidades WHERE id_localidad = ?p0", s.Loc)
        TestDb.Exec("DELETE FROM provincias WHERE id_provincia = ?p0", s.Prov)
    End Sub

    <Fact>
    Public Sub Sucursales_InsertUpdateAndFills()
        Dim adapter As New ProveedDataSetTableAdapters.sucursalesTableAdapter()
        Dim s = NewStock()
        Dim name = "J10 Nueva " & s.Prod
        Try
            ' Insert reports one affected row; the new branch is then located among all GetData
            ' rows by its name, which contains the product key.
            Assert.Equal(1, adapter.Insert(name, "Av 2", "666", CUShort(s.Loc)))
            Dim row = adapter.GetData().Cast(Of ProveedDataSet.sucursalesRow)().Single(Function(r) r.sucursal = name)
            Assert.Equal("Av 2", row.direccion)
            Assert.Equal("666", row.telefono)
            Assert.Equal(CUShort(s.Loc), row.id_localidad)

            Dim t As New ProveedDataSet.sucursalesDataTable()
            ' FillBySucu matches the exact branch name, and its extra localidad and provincia
            ' columns come back with the fixture's town and province names.
            Assert.Equal(1, adapter.FillBySucu(t, "J10 Suc " & s.Prod))
            Assert.Equal(CUShort(s.Suc), t.Cast(Of ProveedDataSet.sucursalesRow)().Single().id_suc)
            Assert.Equal("J10 Loc", CStr(t.Rows(0)("localidad")))
            Assert.Equal("J10 Prov", CStr(t.Rows(0)("provincia")))
            t.Clear()
            ' The pattern "J10 %" plus the key matches both the fixture branch ("J10 Suc …") and
            ' the new one ("J10 Nueva …"), so the names are sorted before the comparison.
            adapter.FillBySucursal(t, "J10 %" & s.Prod)
            Assert.Equal({name, "J10 Suc " & s.Prod}, t.Cast(Of ProveedDataSet.sucursalesRow)().Select(Function(r) r.sucursal).OrderBy(Function(x) x).ToArray())
            t.Clear()
            ' FillByNotSuc must leave out the branch it is given while still returning the branch
            ' inserted above.
            adapter.FillByNotSuc(t, CShort(s.Suc))
            Dim ids = t.Cast(Of ProveedDataSet.sucursalesRow)().Select(Function(r) r.id_suc).ToList()
            Assert.DoesNotContain(CUShort(s.Suc), ids)
            Assert.Contains(row.id_suc, ids)
            t.Clear()
            adapter.FillBySucuTodas(t)
            Assert.Contains(t.Cast(Of ProveedDataSet.sucursalesRow)(), Function(r) r.id_suc = 69US AndAlso r.sucursal = "TODAS")
            Assert.Contains(t.Cast(Of ProveedDataSet.sucursalesRow)(), Function(r) r.id_suc = row.id_suc)

            ' Update inserts the table's new rows
            Dim t2 As New ProveedDataSet.sucursalesDataTable()
            ' The row is in Added state, so Update sends it through the adapter's insert command;
            ' the COUNT query then proves exactly one such row exists.
            Dim nr = t2.NewsucursalesRow()
            nr.id_suc = 0US : nr.sucursal = name & "b" : nr.id_localidad = CUShort(s.Loc)
            t2.AddsucursalesRow(nr)
            Assert.Equal(1, adapter.Update(t2))
            Assert.Equal(1L, CLng(TestDb.Exec("SELECT COUNT(*) FROM sucursales WHERE sucursal = ?p0", name & "b")))
        Finally
            ' The LIKE pattern removes both the row from Insert and the "b" row from Update, and
            ' it must run before Drop deletes the town they reference.
            TestDb.Exec("DELETE FROM sucursales WHERE sucursal LIKE ?p0", name & "%")
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub Entidad_FillByIDAndGetData()
        Dim adapter As New ProveedDataSetTableAdapters.entidadTableAdapter()
        Dim id = NewKey()
        ' id serves as both id_entidad and dni, so FillByID can be checked field by field,
        ' including the date column fechnac.
        TestDb.Exec("INSERT INTO entidad (id_entidad, cuil, nya, dom, telefono, fechnac, dni, mail, id_localidad) VALUES (?p0, '20-1-3', 'J10 Ent', 'Dom', '123', '2040-03-04', ?p1, 'a@b.c', 1)", id, id)
        Try
            Dim t As New ProveedDataSet.entidadDataTable()
            Assert.Equal(1, adapter.FillByID(t, id))
            Dim r = t.Cast(Of ProveedDataSet.entidadRow)().Single()
            Assert.Equal("J10 Ent", r.nya)
            Assert.Equal("20-1-3", r.cuil)
            Assert.Equal(#2040-03-04#, r.fechnac)
            Assert.Equal(id, r.dni)
            Assert.Equal("a@b.c", r.mail)
            Assert.Contains(adapter.GetData().Cast(Of ProveedDataSet.entidadRow)(), Function(x) x.id_entidad = id AndAlso x.dom = "Dom")
        Finally
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", id)
        End Try
    End Sub

    <Fact>
    Public Sub Proveedores_FillByIDAndLegajo()
        Dim adapter As New ProveedDataSetTableAdapters.proveedoresTableAdapter()
        Dim s = NewStock()
        Try
            Dim t As New ProveedDataSet.proveedoresDataTable()
            ' FillByID returns the supplier joined with its entidad, town and province; the
            ' expected values ("J10 Proveedor", "RI", the town and province names) all come from
            ' NewStock.
            Assert.Equal(1, adapter.FillByID(t, s.IdProv))
            Dim r = t.Cast(Of ProveedDataSet.proveedoresRow)().Single()
            Assert.Equal("J10 Proveedor", r.nya)
            Assert.Equal("J10 Loc", r.Localidad)
            Assert.Equal("J10 Prov", r.Provincia)
            Assert.Equal(CUInt(s.Legajo), r.legajo_prov)
            Assert.Equal(CUInt(s.Ent), r.id_entidad)
            Assert.Equal("RI", r.iva)
            Dim t2 As New ProveedDataSet.proveedoresDataTable()
            ' FillBylegajo must find the same supplier by legajo_prov alone.
            Assert.Equal(1, adapter.FillBylegajo(t2, s.Legajo))
            Assert.Equal(CUInt(s.IdProv), t2.Cast(Of ProveedDataSet.proveedoresRow)().Single().id_prov)
            Assert.Contains(adapter.GetData().Cast(Of ProveedDataSet.proveedoresRow)(), Function(x) x.id_prov = CUInt(s.IdProv))
        Finally
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub Facturas_InsertScalarsAndUpdate()
        Dim adapter As New ProveedDataSetTableAdapters.facturasTableAdapter()
        ' Keeping ent below 100000000 makes ToString("00000000") produce exactly eight digits; for
        ' example, a key of 1234567 gives nro "2040-01234567".
        Dim ent = CUInt(NewKey() Mod 100000000)
        Dim nro = "2040-" & ent.ToString("00000000")
        Try
            Assert.Equal(1, adapter.Insert(nro, "B", #2040-05-06#, "CF", "CONTADO", ent, 3S))
            Dim id = CUInt(TestDb.Exec("SELECT id_factura FROM facturas WHERE nro_factura = ?p0", nro))
            ' ExisteYaScalarQuery yields 1 for the stored number and 0 for the same number with an
            ' extra digit appended.
            Assert.Equal(1L, adapter.ExisteYaScalarQuery(nro))
            Assert.Equal(0L, adapter.ExisteYaScalarQuery(nro & "9"))
            ' NroFacturaScalarQuery is expected to return only the eight digits after the "2040-"
            ' prefix.
            Assert.Equal(ent.ToString("00000000"), CStr(adapter.NroFacturaScalarQuery(id)))
            ' The expected next number for prefix 2040 is ent plus one; for example, ent 1234567
            ' gives 1234568.
            Assert.Equal(CLng(ent) + 1, adapter.ScalarQueryUltNroFact(2040S))

            ' In the row class the key column is id_factura1, while the SQL in this file names it
            ' id_factura.
            Dim r = adapter.GetData().Cast(Of ProveedDataSet.facturasRow)().Single(Function(x) x.id_factura1 = id)
            Assert.Equal(nro, r.nro_factura)
            Assert.Equal(#2040-05-06#, r.fecha)
            Assert.Equal("CONTADO", r.contado)
            Assert.Equal(CByte(3), r.cuotas)
            Dim t As New ProveedDataSet.facturasDataTable()
            adapter.FillByUltimo(t)
            ' FillByUltimo yields a single row whose id is at least that of the invoice just
            ' inserted.
            Assert.True(t.Cast(Of ProveedDataSet.facturasRow)().Single().id_factura1 >= id)

            ' The parameter form of Update takes all the new values, with the id last; the row
            ' form below writes back the iva changed on the row loaded earlier.
            Assert.Equal(1, adapter.Update(nro, "A", #2040-05-07#, "RI", "CTA CTE", ent, id))
            Assert.Equal("A", CStr(TestDb.Exec("SELECT tipo FROM facturas WHERE id_factura = ?p0", id)))
            r.iva = "EX"
            Assert.Equal(1, adapter.Update(r))
            Assert.Equal("EX", CStr(TestDb.Exec("SELECT iva FROM facturas WHERE id_factura = ?p0", id)))
        Finally
            TestDb.Exec("DELETE FROM facturas WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    <Fact>
    Public Sub Facturas_LastInsertAndMaxIdOfBranch()
        Dim adapter As New ProveedDataSetTableAdapters.facturasTableAdapter()
        Dim s = NewStock()
        ' The invoice is stored under the fixture's entidad, so the cleanup by ent finds it.
        Dim ent = CUInt(s.Ent)
        Try
            adapter.Connection.Open() ' last_insert_id() is the session's: Insert and the query share it
            ' Passing Nothing for cuotas stores NULL, which IscuotasNull confirms after the Fill.
            adapter.Insert("2040-1", "B", #2040-05-06#, "CF", "CONTADO", ent, Nothing)
            Dim id = CUInt(TestDb.Exec("SELECT id_factura FROM facturas WHERE id_entidad = ?p0", ent))
            Assert.Equal(CLng(id), adapter.LastInsertIDScalarQuery())
            adapter.Connection.Close()
            Dim t As New ProveedDataSet.facturasDataTable()
            adapter.Fill(t)
            Assert.True(t.Cast(Of ProveedDataSet.facturasRow)().Single(Function(x) x.id_factura1 = id).IscuotasNull())
            ' The vendidos row links the invoice to the fixture unit, whose INGRESO is in s.Suc;
            ' the assertion expects ScalarQueryMaxIdFact for that branch to return this invoice.
            TestDb.Exec("INSERT INTO vendidos (id_factura, id_linea, id) VALUES (?p0, 1, ?p1)", id, s.Stk)
            Assert.Equal(CLng(id), CLng(adapter.ScalarQueryMaxIdFact(s.Suc)))
        Finally
            ' The vendidos row is deleted before the invoice and the fixture it references.
            TestDb.Exec("DELETE FROM vendidos WHERE id = ?p0", s.Stk)
            TestDb.Exec("DELETE FROM facturas WHERE id_entidad = ?p0", ent)
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub Movimientos_InsertFillsUpdateDelete()
        ' This runs before NewStock, so both movements of this test, the fixture's INGRESO and the
        ' adapter's TRANSLADO, get ids of at least 40000.
        TestDb.Exec("ALTER TABLE movimientos AUTO_INCREMENT = 40000") ' ids above the 16-bit range
        Dim adapter As New ProveedDataSetTableAdapters.movimientosTableAdapter()
        Dim s = NewStock()
        Try
            adapter.Connection.Open() ' last_insert_id() is the session's: Insert and the query share it
            Assert.Equal(1, adapter.Insert(#2040-01-03#, "11:00", "TRANSLADO", CUInt(s.Stk), CShort(s.Suc), 7S))
            Dim last = CInt(adapter.LastInsertIDScalarQuery())
            adapter.Connection.Close()
            ' first is the fixture's INGRESO and last is the adapter's TRANSLADO; together they
            ' bound the range used by FillByBetweenMovs and DeleteQueryBetweenMovs.
            Dim first = CInt(TestDb.Exec("SELECT MIN(id_movimiento) FROM movimientos WHERE id = ?p0", s.Stk))
            Assert.Equal(CLng(last), CLng(TestDb.Exec("SELECT MAX(id_movimiento) FROM movimientos WHERE id = ?p0", s.Stk)))
            Assert.True(adapter.UltimoScalarQuery() >= last)
            ' The expected depot is 7, from the newer TRANSLADO, and not the INGRESO's depot
            ' s.Dep.
            Assert.Equal(CType(7US, UShort?), adapter.ScalarQueryIDepot(CShort(s.Suc), CUInt(s.Stk)))

            Dim t As New ProveedDataSet.movimientosDataTable()
            adapter.FillByBetweenMovs(t, first, last)
            Assert.Equal({"INGRESO", "TRANSLADO"}, t.Cast(Of ProveedDataSet.movimientosRow)().Where(Function(r) r.id = CUInt(s.Stk)).OrderBy(Function(r) r.id_movimiento).Select(Function(r) r.estado).ToArray())
            t.Clear()
            ' For the branch, FillByMovDProdDSuc is expected to return a single row for the unit,
            ' and that row shows INGRESO even though a TRANSLADO now exists.
            adapter.FillByMovDProdDSuc(t, s.Suc)
            Assert.Equal("INGRESO", t.Cast(Of ProveedDataSet.movimientosRow)().Single(Function(r) r.id = CUInt(s.Stk)).estado)
            t.Clear()
            ' FillByUltimoMovs must give one row for the unit: the TRANSLADO, with its own date
            ' and depot.
            adapter.FillByUltimoMovs(t)
            Dim u = t.Cast(Of ProveedDataSet.movimientosRow)().Single(Function(r) r.id = CUInt(s.Stk))
            Assert.Equal("TRANSLADO", u.estado)
            Assert.Equal(#2040-01-03#, u.fecha)
            Assert.Equal(7S, u.identif_dep)
            Assert.Contains(adapter.GetData().Cast(Of ProveedDataSet.movimientosRow)(), Function(r) r.id_movimiento = CUInt(first))

            Assert.Equal(1, adapter.Update(#2040-01-04#, "12:00", "RECIBIDO", CUInt(s.Stk), CShort(s.Suc), 8S, last))
            Assert.Equal("RECIBIDO", CStr(TestDb.Exec("SELECT estado FROM movimientos WHERE id_movimiento = ?p0", last)))
            ' u came from FillByUltimoMovs, so writing it back through the row Update changes the
            ' same movement, last.
            u.hora = "13:00"
            Assert.Equal(1, adapter.Update(u))
            Assert.Equal("13:00", CStr(TestDb.Exec("SELECT hora FROM movimientos WHERE id_movimiento = ?p0", last)))
            ' Delete removes last, then DeleteQueryBetweenMovs(first, first) removes only the
            ' INGRESO, leaving the unit with no movements.
            Assert.Equal(1, adapter.Delete(last))
            Assert.Equal(1, adapter.DeleteQueryBetweenMovs(first, first))
            Assert.Equal(0L, CLng(TestDb.Exec("SELECT COUNT(*) FROM movimientos WHERE id = ?p0", s.Stk)))
        Finally
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub Productos_FillsScalarsAndUpdate()
        Dim adapter As New ProveedDataSetTableAdapters.productosTableAdapter()
        Dim s = NewStock()
        Try
            Dim t As New ProveedDataSet.productosDataTable()
            Assert.Equal(1, adapter.FillByID(t, s.Prod))
            Dim r = t.Cast(Of ProveedDataSet.productosRow)().Single()
            Assert.Equal(s.Descrip, r.descrip)
            Assert.Equal("MarcaJ10", r.marca)
            Assert.Equal(s.CodBar, r.cod_bar)
            Assert.Equal(s.Rubro, r.codigo)
            ' Runs one fill into a fresh table and returns the product ids, so each fill is
            ' checked on its own.
            Dim ids = Function(fill As Action(Of ProveedDataSet.productosDataTable)) As UInteger()
                          Dim x As New ProveedDataSet.productosDataTable()
                          fill(x)
                          Return x.Cast(Of ProveedDataSet.productosRow)().Select(Function(p) p.id_prod).ToArray()
                      End Function
            Assert.Equal({CUInt(s.Prod)}, ids(Sub(x) adapter.FillByCodBar(x, s.CodBar)))
            ' FillByCons1 filters by both description and rubro: the same description with rubro 1
            ' returns nothing.
            Assert.Equal({CUInt(s.Prod)}, ids(Sub(x) adapter.FillByCons1(x, s.Descrip, CShort(s.Rubro))))
            Assert.Empty(ids(Sub(x) adapter.FillByCons1(x, s.Descrip, 1S)))
            Assert.Equal({CUInt(s.Prod)}, ids(Sub(x) adapter.FillByDescrip(x, s.Descrip)))
            ' Before the unit has any TRANSLADO movement, the transfer fill is empty; after AddMov
            ' it returns the product.
            Assert.Empty(ids(Sub(x) adapter.FillByTransladoCodbar(x, s.CodBar)))
            AddMov(s, s.Stk, "TRANSLADO", "11:00")
            Assert.Equal({CUInt(s.Prod)}, ids(Sub(x) adapter.FillByTransladoCodbar(x, s.CodBar)))
            Assert.Contains(CUInt(s.Prod), ids(Sub(x) adapter.Fill(x)))

            Assert.Equal(1L, adapter.ScalarQueryExists(s.CodBar))
            ' MAX(id_prod) is taken over the whole table: ScalarQueryUltID must equal it, and
            ' ScalarQueryIdMax must be one more, as ULong?.
            Dim max = CUInt(TestDb.Exec("SELECT MAX(id_prod) FROM productos"))
            Assert.Equal(CType(max, UInteger?), adapter.ScalarQueryUltID())
            Assert.Equal(CType(max + 1UL, ULong?), adapter.ScalarQueryIdMax())
            ' ScalarQueryUltBarCode with prefix "J1" is expected to return the numeric tail plus
            ' one; for example, CodBar "J1500" gives 501.0.
            Assert.Equal(CType(CDbl(s.Prod) + 1, Double?), adapter.ScalarQueryUltBarCode("J1"))

            r.marca = "OtraJ10"
            Assert.Equal(1, adapter.Update(r))
            Assert.Equal("OtraJ10", CStr(TestDb.Exec("SELECT marca FROM productos WHERE id_prod = ?p0", s.Prod)))
            ' The new row joins the table that holds r. Since r's change was accepted by the
            ' previous Update, Update(t) sends only this added row and reports 1.
            Dim n = t.NewproductosRow()
            n.id_prod = 0UI : n.descrip = s.Descrip & "n" : n.marca = "M" : n.cod_bar = s.CodBar & "n" : n.codigo = s.Rubro
            t.AddproductosRow(n)
            Assert.Equal(1, adapter.Update(t))
            Assert.Equal(s.Descrip & "n", CStr(TestDb.Exec("SELECT descrip FROM productos WHERE cod_bar = ?p0", s.CodBar & "n")))
        Finally
            ' The added product is deleted by its barcode, because Drop removes only the fixture's
            ' product id.
            TestDb.Exec("DELETE FROM productos WHERE cod_bar = ?p0", s.CodBar & "n")
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub ProductosStk_InsertFillsQueriesDelete()
        Dim adapter As New ProveedDataSetTableAdapters.productos_stkTableAdapter()
        Dim s = NewStock()
        Dim s2 = NewStock()
        Try
            ' a second unit of the product, entered through the adapter, moved to the branch
            adapter.Connection.Open() ' last_insert_id() is the session's: Insert and the query share it
            Assert.Equal(1, adapter.Insert(11D, 22D, s.Prod, False, s.IdProv, 0, 0))
            Dim id2 = CUInt(adapter.LastInsertIDScalarQuery())
            adapter.Connection.Close()
            ' The unit inserted through the adapter counts for the branch only after this INGRESO
            ' movement.
            AddMov(s, CInt(id2), "INGRESO", "10:30")
            ' Keeps only rows of the fixture product and sorts their ids, so other rows in the
            ' table do not affect the comparisons.
            Dim ids = Function(fill As Action(Of ProveedDataSet.productos_stkDataTable)) As UInteger()
                          Dim x As New ProveedDataSet.productos_stkDataTable()
                          fill(x)
                          Return x.Cast(Of ProveedDataSet.productos_stkRow)().Where(Function(p) p.id_prod = CUInt(s.Prod)).Select(Function(p) p.id).OrderBy(Function(v) v).ToArray()
                      End Function
            Dim both = {CUInt(s.Stk), id2}.OrderBy(Function(v) v).ToArray()
            Assert.Equal(both, ids(Sub(x) adapter.Fill(x)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByIdProd(x, s.Prod)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByIdSuc(x, s.Suc)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByProd_In_Suc_Codbar(x, s.Suc, s.CodBar)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByProd_In_Suc_Descr(x, s.Suc, s.Descrip)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByProd_In_Suc_Idprod(x, CShort(s.Suc), s.Prod)))
            Assert.Equal(both, ids(Sub(x) adapter.FillByProd_Ingreso(x, s.Prod)))
            ' FillByIdSuc2 groups the branch's units into one row per product, so the two units
            ' give a single row whose cant is 2.
            Assert.Equal(1, ids(Sub(x) adapter.FillByIdSuc2(x, s.Suc)).Length)
            Dim t As New ProveedDataSet.productos_stkDataTable()
            adapter.FillByIdSuc2(t, s.Suc)
            Assert.Equal(2L, CLng(t.Rows(0)("cant")))
            ' a unit of the product only at another branch, whose own product's only unit is sold
            Dim id3 = NewKey()
            TestDb.Exec("INSERT INTO productos_stk (id, costo, precio, id_prod, vendido, id_prov) VALUES (?p0, 10.5, 20.25, ?p1, 0, ?p2)", id3, s.Prod, s.IdProv)
            AddMov(s2, id3, "INGRESO", "10:00")
            ' s2's own unit is marked sold; FillByProd_IN_Suc for s.Suc must still count 2 units
            ' of s.Prod, leaving out id3 at s2's branch, and must show no row for s2's product.
            TestDb.Exec("UPDATE productos_stk SET vendido = 1 WHERE id = ?p0", s2.Stk)
            t = New ProveedDataSet.productos_stkDataTable()
            adapter.FillByProd_IN_Suc(t, CShort(s.Suc))
            Assert.Equal(2L, CLng(Rows(Of ProveedDataSet.productos_stkRow)(t).Single(Function(r) r.id_prod = CUInt(s.Prod))("Cant")))
            Assert.DoesNotContain(Rows(Of ProveedDataSet.productos_stkRow)(t), Function(r) r.id_prod = CUInt(s2.Prod))
            ' id3 is deleted here so the later counts of s.Prod's units (2 after the price update,
            ' 1 after the Delete) see only s.Stk and id2.
            TestDb.Exec("DELETE FROM productos_stk WHERE id = ?p0", id3)
            ' PrimerProdScalarQuery is expected to return the lower id of the product's two units
            ' in the branch.
            Assert.Equal(CType(CUInt(Math.Min(s.Stk, id2)), UInteger?), adapter.PrimerProdScalarQuery(CUInt(s.Prod), CUShort(s.Suc)))
            Assert.Equal(CLng(s.Prod), CLng(adapter.ScalarQueryIdProd(CInt(id2))))

            ' the unit moved out (TRANSLADO) leaves the branch's stock
            AddMov(s, CInt(id2), "TRANSLADO", "12:00")
            ' After id2's TRANSLADO, only s.Stk remains in the branch for this product.
            Assert.Equal({CUInt(s.Stk)}, ids(Sub(x) adapter.FillByProd_In_Suc_Idprod(x, CShort(s.Suc), s.Prod)))
            ' received, then sent on again: still one row for the unit
            AddMov(s, CInt(id2), "RECIBIDO", "13:00")
            AddMov(s, CInt(id2), "TRANSLADO", "14:00")
            Assert.Equal({id2}, ids(Sub(x) adapter.FillByProd_Translado(x, s.Prod)))
            Assert.Equal({id2}, ids(Sub(x) adapter.FillByTranslado(x)))

            ' PrecioUpdateQuery changes one unit; UpdateQueryPrecios then sets the price of every
            ' unit of the product, so both rows end at 40.
            Assert.Equal(1, adapter.PrecioUpdateQuery(30D, id2))
            Assert.Equal(30D, CDec(TestDb.Exec("SELECT precio FROM productos_stk WHERE id = ?p0", id2)))
            adapter.UpdateQueryPrecios(40D, s.Prod)
            Assert.Equal(2L, CLng(TestDb.Exec("SELECT COUNT(*) FROM productos_stk WHERE id_prod = ?p0 AND precio = 40", s.Prod)))
            ' VenderUpdateQuery marks s.Stk sold, so FillByIdProd returns only id2; the parameter
            ' Update then clears vendido again.
            Assert.Equal(1, adapter.VenderUpdateQuery(s.Stk))
            Assert.Equal({id2}, ids(Sub(x) adapter.FillByIdProd(x, s.Prod)))
            Assert.Equal(1, adapter.Update(False, CUInt(s.Stk)))
            Assert.False(CBool(TestDb.Exec("SELECT vendido FROM productos_stk WHERE id = ?p0", s.Stk)))
            ' id2 keeps costo 11 from its Insert and has precio 40 from the bulk price update.
            Dim row = adapter.GetData().Cast(Of ProveedDataSet.productos_stkRow)().Single(Function(r) r.id = id2)
            Assert.Equal(40D, row.precio)
            Assert.Equal(11D, row.costo)
            row.vendido = True
            Assert.Equal(1, adapter.Update(row))
            Assert.True(CBool(TestDb.Exec("SELECT vendido FROM productos_stk WHERE id = ?p0", id2)))
            Assert.Equal(1, adapter.Delete(CInt(id2)))
            ' After id2 is deleted, only s.Stk remains for the product.
            Assert.Equal(1L, CLng(TestDb.Exec("SELECT COUNT(*) FROM productos_stk WHERE id_prod = ?p0", s.Prod)))
        Finally
            Drop(s2)
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub ProdStkxSuc_UnitsOfBranchByFilters()
        Dim adapter As New ProveedDataSetTableAdapters.ProdStkxSucTableAdapter()
        Dim s = NewStock()
        Try
            Dim id2 = NewKey()
            TestDb.Exec("INSERT INTO productos_stk (id, costo, precio, id_prod, vendido, id_prov) VALUES (?p0, 10.5, 20.25, ?p1, 0, ?p2)", id2, s.Prod, s.IdProv)
            ' A RECIBIDO movement also places the unit in the branch: together with s.Stk's
            ' INGRESO, the grouped row is expected to show unidades 2.
            AddMov(s, id2, "RECIBIDO", "10:00")
            ' Sums unidades over the rows of the fixture product, so a query that splits the
            ' product into several rows still yields one total.
            Dim units = Function(fill As Action(Of ProveedDataSet.ProdStkxSucDataTable)) As Long
                            Dim x As New ProveedDataSet.ProdStkxSucDataTable()
                            fill(x)
                            Return x.Cast(Of ProveedDataSet.ProdStkxSucRow)().Where(Function(p) p.id_prod = CUInt(s.Prod)).Sum(Function(p) p.unidades)
                        End Function
            ' GetData for the branch must return one row combining the product, unit prices,
            ' supplier id, aux, branch name and depot name.
            Dim r = adapter.GetData(s.Suc).Cast(Of ProveedDataSet.ProdStkxSucRow)().Single()
            Assert.Equal(2L, r.unidades)
            Assert.Equal(s.Descrip, r.descrip)
            Assert.Equal(20.25D, r.precio)
            Assert.Equal(10.5D, r.costo)
            Assert.Equal(CUInt(s.IdProv), r.id_prov)
            Assert.Equal("X" & s.Prod, r.aux)
            Assert.Equal("J10 Suc " & s.Prod, r.sucursal)
            Assert.Equal("J10 Dep", r.deposito)
            Assert.Equal(2L, units(Sub(x) adapter.FillByCodBarRubro(x, s.Suc, s.CodBar, s.Rubro)))
            ' Rubro 1 does not match codigo 2040, so no units come back.
            Assert.Equal(0L, units(Sub(x) adapter.FillByCodBarRubro(x, s.Suc, s.CodBar, 1)))
            ' FillByCodigoBarra takes the branch as a string and searches the aux value "X" plus
            ' the key, not cod_bar.
            Assert.Equal(2L, units(Sub(x) adapter.FillByCodigoBarra(x, CStr(s.Suc), "X" & s.Prod)))
            Assert.Equal(2L, units(Sub(x) adapter.FillByDescripcion(x, CStr(s.Suc), "J10 prod " & s.Prod)))
            ' "%" as the first argument matches any branch, so the product's units are still
            ' found.
            Assert.Equal(2L, units(Sub(x) adapter.FillByDescripRubro(x, "%", s.Descrip, s.Rubro)))
            Assert.Equal(2L, units(Sub(x) adapter.FillByLimitado(x, s.Suc)))
            ' a sold unit and one moved away are not in stock
            TestDb.Exec("UPDATE productos_stk SET vendido = 1 WHERE id = ?p0", s.Stk)
            AddMov(s, id2, "TRANSLADO", "11:00")
            ' With s.Stk sold and id2 moved out, the branch holds no units of the product.
            Assert.Equal(0L, units(Sub(x) adapter.FillByLimitado(x, s.Suc)))
            Assert.Equal(0L, units(Sub(x) adapter.FillByDescripcion(x, CStr(s.Suc), s.Descrip)))
        Finally
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub RemitoLinea_InsertFillsScalarDelete()
        Dim adapter As New ProveedDataSetTableAdapters.remito_lineaTableAdapter()
        Dim s = NewStock()
        Dim remId = NewKey()
        Try
            Dim id2 = NewKey()
            TestDb.Exec("INSERT INTO productos_stk (id, costo, precio, id_prod, vendido, id_prov) VALUES (?p0, 10.5, 20.25, ?p1, 0, ?p2)", id2, s.Prod, s.IdProv)
            ' Each Insert adds one line to the remito, given the remito id, a description and a
            ' unit id; both lines share the same description.
            Assert.Equal(1, adapter.Insert(remId, s.Descrip, s.Stk))
            Assert.Equal(1, adapter.Insert(remId, s.Descrip, id2))
            Dim t As New ProveedDataSet.remito_lineaDataTable()
            Assert.Equal(2, adapter.FillByID(t, remId))
            Assert.Equal({CUInt(s.Stk), CUInt(id2)}.OrderBy(Function(v) v), t.Cast(Of ProveedDataSet.remito_lineaRow)().Select(Function(r) r.id).OrderBy(Function(v) v))
            Dim c As New ProveedDataSet.remito_lineaDataTable()
            ' FillByCant summarises the remito in one row: cant 2, and Monto 40.5, the two units'
            ' precio of 20.25 added together.
            Assert.Equal(1, adapter.FillByCant(c, remId))
            Assert.Equal(2L, CLng(c.Rows(0)("cant")))
            Assert.Equal(40.5D, CDec(c.Rows(0)("Monto")))
            ' GetDataByID2 groups the lines by their shared description, so cantidad is 2.
            Dim c2 = adapter.GetDataByID2(remId)
            Assert.Equal(2L, CLng(c2.Rows(0)("cantidad")))
            c2.Clear()
            Assert.Equal(1, adapter.FillByID2(c2, remId))
            Assert.Contains(adapter.GetData().Cast(Of ProveedDataSet.remito_lineaRow)(), Function(r) r.id_remito = CUInt(remId))
            ' ScalarQueryTipoRem for s.Stk is expected to return INGRESO, the state of that unit's
            ' only movement.
            Assert.Equal("INGRESO", CStr(adapter.ScalarQueryTipoRem(CUInt(s.Stk))))

            ' Delete removes one line; Update inserts the table's new lines and deletes its deleted ones
            Dim lines = t.Cast(Of ProveedDataSet.remito_lineaRow)().OrderBy(Function(r) r.id_linea).ToArray()
            ' Delete removes the first line in the database, but t still holds it as Unchanged, so
            ' Update(t) sends only the added row and the deleted lines(1): two commands, leaving
            ' "otra" as the only line.
            Assert.Equal(1, adapter.Delete(remId, CInt(lines(0).id_linea)))
            Dim n = t.Newremito_lineaRow()
            n.id_remito = CUInt(remId) : n.id_linea = 0UI : n.descripcion = "otra"
            t.Addremito_lineaRow(n)
            lines(1).Delete()
            Assert.Equal(2, adapter.Update(t))
            ' GROUP_CONCAT returns exactly "otra" only when that is the only line left for the
            ' remito.
            Assert.Equal("otra", CStr(TestDb.Exec("SELECT GROUP_CONCAT(descripcion) FROM remito_linea WHERE id_remito = ?p0", remId)))
        Finally
            TestDb.Exec("DELETE FROM remito_linea WHERE id_remito = ?p0", remId)
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub RptRemito_HeaderLinesAndPendingTransfers()
        Dim s = NewStock()
        Dim remId = NewKey()
        Try
            ' the branch has a second depot, from which the remito is sent
            Dim dep2 = NewId("INSERT INTO depositos (descripcion, id_suc) VALUES ('J10 Dep2', ?p0)", s.Suc)
            ' dep2 is the sending depot and s.Dep is destino, so the header shows "J10 Dep2" and
            ' FillByTransladoSuc is queried with s.Dep.
            TestDb.Exec("INSERT INTO remito (id_remito, num_remito, fecha, entregado, identif_dep, destino, id_suc) VALUES (?p0, 'R-2040', '2040-02-03', 0, ?p1, ?p2, ?p3)", remId, dep2, s.Dep, s.Suc)
            ' Two lines share "uno", so the line report is expected to group them as uno:2 and
            ' dos:1.
            TestDb.Exec("INSERT INTO remito_linea (id_remito, descripcion, id) VALUES (?p0, 'uno', 1), (?p0, 'uno', 2), (?p0, 'dos', 3)", remId)
            Dim adapter As New ProveedDataSetTableAdapters.rpt_remitoTableAdapter()
            Dim header = adapter.GetData().Cast(Of ProveedDataSet.rpt_remitoRow)().Single(Function(r) r.id_remito = CUInt(remId))
            Assert.Equal("R-2040", header.num_remito)
            Assert.Equal(#2040-02-03#, header.fecha)
            Assert.Equal("J10 Suc " & s.Prod, header.sucursal)
            Assert.Equal("Calle 1", header.direccion)
            Assert.Equal("J10 Dep2", header.deposito)
            Dim t As New ProveedDataSet.rpt_remitoDataTable()
            ' FillByTransladoSuc finds the remito for its destination depot while entregado is 0;
            ' once it is set to 1, the same call finds none.
            Assert.Equal(1, adapter.FillByTransladoSuc(t, CUShort(s.Dep)))
            TestDb.Exec("UPDATE remito SET entregado = 1 WHERE id_remito = ?p0", remId)
            t.Clear()
            Assert.Equal(0, adapter.FillByTransladoSuc(t, CUShort(s.Dep)))

            Dim lines = New ProveedDataSetTableAdapters.rpt_remito_lineaTableAdapter().GetData(remId).Cast(Of ProveedDataSet.rpt_remito_lineaRow)()
            Assert.Equal({"dos:1", "uno:2"}, lines.Select(Function(l) l.descripcion & ":" & l.cant).OrderBy(Function(x) x).ToArray())
        Finally
            ' The lines are deleted before the remito, and both before Drop removes the branch and
            ' depots they reference.
            TestDb.Exec("DELETE FROM remito_linea WHERE id_remito = ?p0", remId)
            TestDb.Exec("DELETE FROM remito WHERE id_remito = ?p0", remId)
            Drop(s)
        End Try
    End Sub

    <Fact>
    Public Sub ViewProdStk_ProductsOfBranch()
        Dim adapter As New ProveedDataSetTableAdapters.view_prod_stkTableAdapter()
        Dim s = NewStock()
        Try
            ' GetData for the branch must return exactly one row, for the fixture unit, showing
            ' the supplier's name and the product's codigo as idrubro.
            Dim r = adapter.GetData(CShort(s.Suc)).Cast(Of ProveedDataSet.view_prod_stkRow)().Single()
            Assert.Equal(CUInt(s.Stk), r.id)
            Assert.Equal(s.Descrip, r.descrip)
            Assert.Equal(s.CodBar, r.cod_bar)
            Assert.Equal(CUShort(s.Rubro), r.idrubro)
            Assert.Equal("J10 Proveedor", r.nombre_proveedor)
            Assert.Equal(20.25D, r.precio)
            Dim t As New ProveedDataSet.view_prod_stkDataTable()
            ' A brand match alone is enough to return the row even though the description "nada"
            ' does not match; with both set to "nada", nothing is returned.
            Assert.Equal(1, adapter.FillByDescrMarca(t, CShort(s.Suc), "nada", "MarcaJ10"))
            t.Clear()
            Assert.Equal(0, adapter.FillByDescrMarca(t, CShort(s.Suc), "nada", "nada"))
        Finally
            Drop(s)
        End Try
    End Sub
End Class
