' ReportesDataSet, second half of its adapters: each report read back from rows of the test's own (year 2043).
Public Class ReportesDataSet2Tests
    Implements IDisposable

    ''' <summary>
    ''' Account number that the cash-sheet tests post to and that the cheque type points at.
    ''' Cuenta(Caja) makes sure the chart has this account before any description is read from it.
    ''' </summary>
    Private Const Caja As Integer = 11110000
    ''' <summary>
    ''' Parent account passed to OwnCuenta by the member and instalment tests (MovProveedIndir,
    ''' ResumenEstadoSocio, descuento), so their own accounts hang under it.
    ''' </summary>
    Private Const Socios As Integer = 11320000

    ' DELETE statements for the rows that the test made, run when it ends.
    Private ReadOnly made As New List(Of KeyValuePair(Of String, Object))

    ' Inserts a row, records it for deletion by its first column, and returns LAST_INSERT_ID().
    Private Function Ins(table As String, cols As String, ParamArray values() As Object) As Long
        ' Builds one numbered marker per value, so three values give "?p0, ?p1, ?p2". They are
        ' matched to args in the same order.
        Dim marks = String.Join(", ", Enumerable.Range(0, values.Length).Select(Function(i) "?p" & i))
        ' A Nothing value becomes DBNull.Value, so optional arguments such as cuil, cupo,
        ' comprobante or proveedor are written as SQL NULL rather than failing.
        Dim args = values.Select(Function(v) If(v, DBNull.Value)).ToArray()
        ' The INSERT and the SELECT go in one Exec call, so the id read back belongs to this same
        ' session's insert.
        Dim id = TestDb.Exec($"INSERT INTO {table} ({cols}) VALUES ({marks}); SELECT LAST_INSERT_ID()", args)
        ' The cleanup key is whatever column is listed first, with the first value. "id_cuentas,
        ' descripcion, id_madre" gives "DELETE FROM cuentas WHERE id_cuentas = ?p0". A first
        ' column that is not unique deletes every row sharing that value. Examples are
        ' productos_stk by id_prod, remito_linea by id_remito and libro_diario by id_suc.
        made.Add(New KeyValuePair(Of String, Object)($"DELETE FROM {table} WHERE {cols.Split(","c)(0)} = ?p0", args(0)))
        Return CLng(id)
    End Function

    ''' <summary>
    ''' Runs the recorded deletes newest first. Rows that point at earlier ones (socios at entidad,
    ''' lines at invoices) go before the rows they reference.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Counting down also means a later delete that finds no row, because an earlier one
        ' already removed it, simply does nothing.
        For i = made.Count - 1 To 0 Step -1
            TestDb.Exec(made(i).Key, made(i).Value)
        Next
    End Sub

    ' A branch of the test's own (id_suc is SMALLINT UNSIGNED, the adapters take it as Short).
    Private Function Suc() As Short
        ' The row is inserted with a placeholder name and renamed once its id is known. Reports
        ' then show "SUC " plus the id, which the Remito, Ventas, VentasDia and SumasySaldos tests
        ' compare against. CShort throws OverflowException once the generated id passes 32767.
        Dim s = CShort(TestDb.Exec("INSERT INTO sucursales (sucursal) VALUES ('SUC'); SELECT LAST_INSERT_ID()"))
        TestDb.Exec("UPDATE sucursales SET sucursal = ?p0 WHERE id_suc = ?p1", "SUC " & s, s)
        ' The branch row is deleted by id, after every row that names it, because Dispose runs in
        ' reverse.
        made.Add(New KeyValuePair(Of String, Object)("DELETE FROM sucursales WHERE id_suc = ?p0", s))
        Return s
    End Function

    ' An account of the chart that the reports name by number; shared, so kept.
    Private Shared Function Cuenta(id As Integer) As String
        ' INSERT IGNORE leaves an existing account untouched and is never recorded for deletion.
        ' The description is therefore read back rather than assumed to be "CUENTA " plus the id,
        ' and tests compare report columns with this returned value.
        TestDb.Exec("INSERT IGNORE INTO cuentas (id_cuentas, descripcion) VALUES (?p0, ?p1)", id, "CUENTA " & id)
        Return CStr(TestDb.Exec("SELECT descripcion FROM cuentas WHERE id_cuentas = ?p0", id))
    End Function

    ''' <summary>
    ''' Creates a fresh account with description "CTA " plus its id, which the ledger reports return
    ''' as descripcion. madre defaults to 0 and is written as id_madre.
    ''' </summary>
    Private Function OwnCuenta(Optional madre As Integer = 0) As Integer
        Dim id = NewKey()
        Ins("cuentas", "id_cuentas, descripcion, id_madre", id, "CTA " & id, madre)
        Return id
    End Function

    ''' <summary>
    ''' Inserts an entidad row with tipo_doc "DNI" and locality 1 and returns its generated
    ''' id_entidad. Cleanup deletes by dni, the first column, so each caller passes a fresh dni.
    ''' </summary>
    Private Function Ent(nya As String, dni As Integer, Optional cuil As String = Nothing) As Long
        Return Ins("entidad", "dni, nya, cuil, tipo_doc, id_localidad", dni, nya, cuil, "DNI", 1)
    End Function

    ''' <summary>
    ''' Creates the entity and then its socios row with bloqueado "N"; the descuento test reads that
    ''' flag back. The return value is the entity id, which is what libro_diario lines take. A
    ''' missing cupo goes in as NULL.
    ''' </summary>
    Private Function Socio(nya As String, dni As Integer, legajo As Integer, Optional cupo As Object = Nothing) As Long
        Dim e = Ent(nya, dni)
        Ins("socios", "id_entidad, legajo, bloqueado, cupo, id_cat_afiliados", e, legajo, "N", cupo, 1)
        Return e
    End Function

    ''' <summary>
    ''' The provider's entity is named "PROV " plus the legajo and gets cuil "30" plus the legajo;
    ''' MayorPorAsociado reports that cuil as dni1. The returned value is the entity id. Callers
    ''' that need id_prov, such as PagoCheque, read it back from proveedores.
    ''' </summary>
    Private Function Prov(fnombre As String, legajo As Integer) As Long
        Dim e = Ent("PROV " & legajo, NewKey(), "30" & legajo)
        Ins("proveedores", "id_entidad, id_prov, legajo_prov, fnombre, financiacion, porcentaje, id_iva", e, NewKey(), legajo, fnombre, "NO", 0D, 1)
        Return e
    End Function

    ''' <summary>
    ''' Writes one journal line whose vencimiento equals fecha, so filters and orderings on either
    ''' date see the same day. Returns id_diario for SetDiario. Cleanup for this table is keyed by
    ''' id_suc.
    ''' </summary>
    Private Function Diario(s As Short, cta As Integer, e As Long, fecha As Date, debe As Decimal, haber As Decimal,
                            Optional comp As String = Nothing, Optional prov As Object = Nothing) As Long
        Return Ins("libro_diario", "id_suc, id_cuentas, id_entidad, fecha, vencimiento, debe, haber, comprobante, proveedor",
                   s, cta, e, fecha, fecha, debe, haber, comp, prov)
    End Function

    ''' <summary>
    ''' Sets a journal column that Diario does not insert, such as id_op, cuota, id_detalle or
    ''' id_factura. The column name is spliced into the SQL text; only the value and the id are
    ''' parameters.
    ''' </summary>
    Private Shared Sub SetDiario(id As Long, col As String, value As Object)
        TestDb.Exec($"UPDATE libro_diario SET {col} = ?p0 WHERE id_diario = ?p1", value, id)
    End Sub


    ' A sold medicine: 2 units on one invoice line of 2043-05-02, and 2 units still in stock at the branch.
    Private Function VentaMedicamento(s As Short, lab As String) As Long
        ' Builds the chain vademecum, then price, then three stock units at branch s, then
        ' invoice, then invoice line, then medicamentos_vendidos. Only the first unit is flagged
        ' vendido and linked to the sale. Returns the registration number so StockReponer can find
        ' the medicine again.
        Dim reg = NewKey()
        Dim tam = Ins("v_tamanos", "descripcion", "TAM " & lab)
        ' List price 200 with a 50 discount on the price row. StockReponer later expects cost 100,
        ' which matches 200 × 50 / 100. For the 8-unit fraction it expects 12.5, which matches 100
        ' / 8.
        Ins("vademecum", "nro_registro, nombre, presentacion, laboratorio, precio, id_tamano", reg, "MED", "x10", lab, 200D, tam)
        Dim precio = Ins("precio_med", "nro_registro, descuento", reg, 50D)
        Dim vendido = Ins("stockmedicamentos", "id_suc, id_precio, fecha_ingr, vendido", s, precio, #2043-04-01#, 1)
        Ins("stockmedicamentos", "id_suc, id_precio, fecha_ingr, vendido", s, precio, #2043-04-01#, 0)
        Ins("stockmedicamentos", "id_suc, id_precio, fecha_ingr, vendido", s, precio, #2043-04-01#, 0)
        Dim e = Ent("CLIENTE " & lab, NewKey())
        ' The invoice number gets a fresh suffix because cleanup deletes facturas by nro_factura.
        Dim f = Ins("facturas", "nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact", "0042-" & NewKey(), "B", #2043-05-02#, "CF", "CONTADO", e, "VENTA")
        ' The line's quantity 2 is what MedicamVendidos and VentasDia report as sold. 150.5 × 2 =
        ' 301 is the subtotal VentasDia checks.
        Dim ln = Ins("ln_factura", "id_factura, descripcion, precio_u, cant", f, "MED x10 " & lab, 150.5D, 2)
        ' Ties the invoice, the sold stock unit and the invoice line together; this row links the
        ' sale to the medicine's stock.
        Ins("medicamentos_vendidos", "id_factura, id_stock_med, id_linea", f, vendido, ln)
        Return reg
    End Function

    <Fact>
    Public Sub MayorPorAsociado_MemberAndProviderLedgers()
        ' Every key is fresh, so filtering report output by name, dni or legajo isolates this
        ' test's rows from anything else in the database.
        Dim s = Suc(), cta = OwnCuenta(), dni = NewKey(), legajo = NewKey(), legProv = NewKey(), opi = NewKey()
        Dim eSoc = Socio("SOCIO " & dni, dni, legajo)
        Dim eProv = Prov("FANTASIA " & legProv, legProv)
        ' Only this March line of the member gets an op_int row. It also names the provider by
        ' legajo and carries comprobante C-1.
        Dim d1 = Diario(s, cta, eSoc, #2043-03-10#, 100D, 0D, "C-1", legProv)
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi, d1)
        Diario(s, cta, eSoc, #2043-04-10#, 0D, 40D)
        Diario(s, cta, eProv, #2043-03-12#, 0D, 30D, "P-1")
        Dim ta As New ReportesDataSetTableAdapters.MayorPorAsociadoTableAdapter()

        ' The unfiltered query is expected to give just one of the member's two lines: the one
        ' linked to op_int opi.
        Dim all = Rows(Of ReportesDataSet.MayorPorAsociadoRow)(ta.GetData()).Where(Function(r) r.nya = "SOCIO " & dni).ToList()
        Assert.Equal(CUInt(opi), Assert.Single(all).id_op_int)

        Dim t As New ReportesDataSet.MayorPorAsociadoDataTable()
        ' The April line falls outside March, so only the 100 debe line is expected.
        ta.FillByFechasDni(t, dni, #2043-03-01#, #2043-03-31#)
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.MayorPorAsociadoRow)(t))
        Assert.Equal(100D, r1.debe)
        Assert.Equal(CUInt(legajo), r1.legajo)
        ' dni1 carries the member's dni as text.
        Assert.Equal(CStr(dni), r1.dni1)
        Assert.Equal(legProv, r1.proveedor)
        Assert.Equal("C-1", r1.comprobante)

        t.Clear()
        ' Selecting by the provider's legajo returns the provider's own 30 haber line, with
        ' fnombre as nya and the cuil as dni1. The member line that names the provider is not
        ' expected here.
        ta.FillByProveedorMayor(t, legProv, #2043-03-01#, #2043-03-31#)
        Dim r2 = Assert.Single(Rows(Of ReportesDataSet.MayorPorAsociadoRow)(t))
        Assert.Equal("FANTASIA " & legProv, r2.nya)
        Assert.Equal(CUInt(legProv), r2.legajo)
        Assert.Equal("30" & legProv, r2.dni1)
        Assert.Equal(30D, r2.haber)
        ' That provider line has no op_int row, so id_op_int comes back NULL.
        Assert.True(r2.Isid_op_intNull())
    End Sub

    <Fact>
    Public Sub MayorPorCuentaIndividual_AccountLedgerInRange()
        Dim s = Suc(), cta = OwnCuenta(), opi = NewKey()
        Dim e = Ent("MAYOR " & cta, NewKey())
        ' One line carries both debe 100 and haber 25, so its saldo is 100 − 25 = 75. Only this
        ' line gets an op_int row.
        Dim d1 = Diario(s, cta, e, #2043-02-10#, 100D, 25D)
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi, d1)
        Diario(s, cta, e, #2043-02-11#, 0D, 40D)
        Diario(s, cta, e, #2043-03-11#, 9D, 0D)
        Dim ta As New ReportesDataSetTableAdapters.MayorPorCuentaIndividualTableAdapter()

        Dim all = Rows(Of ReportesDataSet.MayorPorCuentaIndividualRow)(ta.GetData()).Where(Function(r) r.descripcion = "CTA " & cta).ToList()
        ' The unfiltered query is expected to give a single row for the account, the op_int line
        ' with saldo 75.
        Assert.Equal(75D, Assert.Single(all).saldo)

        Dim t As New ReportesDataSet.MayorPorCuentaIndividualDataTable()
        ' February only: the March 9 line is excluded, leaving the lines of the 10th and the 11th.
        ta.FillByfechascuentas(t, #2043-02-01#, #2043-02-28#, cta)
        Dim rs = Rows(Of ReportesDataSet.MayorPorCuentaIndividualRow)(t).OrderBy(Function(r) r.vencimiento).ToList()
        Assert.Equal(2, rs.Count)
        Assert.Equal(CUInt(opi), rs(0).id_op_int)
        Assert.Equal("MAYOR " & cta, rs(0).nya)
        Assert.True(rs(1).Isid_op_intNull())
        ' saldo is per line: 0 − 40 = −40, not a running total after the 75.
        Assert.Equal(-40D, rs(1).saldo)
    End Sub

    <Fact>
    Public Sub MedicamVendidos_SoldAndInStockByPrice()
        Dim s = Suc(), lab = "LAB" & NewKey()
        VentaMedicamento(s, lab)
        Dim ta As New ReportesDataSetTableAdapters.MedicamVendidosTableAdapter()

        ' Expects one row for this laboratory: two units sold on the invoice line and two unsold
        ' stock units left.
        Dim r = Rows(Of ReportesDataSet.MedicamVendidosRow)(ta.GetData()).Single(Function(x) x.laboratorio = lab)
        Assert.Equal(#2043-05-02#, r.fecha)
        Assert.Equal("MED x10 " & lab, r.descripcion)
        Assert.Equal("TAM " & lab, r.tamano)
        Assert.Equal(2D, r.cant_vendido)
        Assert.Equal(2L, r.cant_stock)

        Dim t As New ReportesDataSet.MedicamVendidosDataTable()
        ta.FillByFechas(t, #2043-05-01#, #2043-05-31#)
        Assert.Contains(Rows(Of ReportesDataSet.MedicamVendidosRow)(t), Function(x) x.laboratorio = lab AndAlso x.cant_vendido = 2D)
        ' The invoice is dated May 2, so a June range must not return the medicine.
        Assert.DoesNotContain(Rows(Of ReportesDataSet.MedicamVendidosRow)(ta.GetDataBy(#2043-06-01#, #2043-06-30#)), Function(x) x.laboratorio = lab)
    End Sub

    <Fact>
    Public Sub MovProveedIndir_ProviderInstalmentsInRange()
        Dim s = Suc(), cta = OwnCuenta(Socios), legProv = NewKey(), dni = NewKey()
        Prov("INDIR " & legProv, legProv)
        Dim eSoc = Socio("DEUDOR " & dni, dni, NewKey())
        ' Purchase order total 600 in 3 instalments. ImporteProv later reports this total, while
        ' ImporteDeu reports the 200 of each journal line.
        Dim oc = Ins("ordencompra", "id_suc, nro_orden, fecha, vencimiento, cuota, nro_cuotas, total, id_prov, id_entidad", s, NewKey(), #2043-06-01#, #2043-06-10#, 1, 3, 600D, 1, eSoc)
        Dim d1 = Diario(s, cta, eSoc, #2043-06-10#, 200D, 0D, "OC-1", legProv)
        ' The June line gets the order link and instalment 1 of 3. The July line below gets only
        ' the order link.
        SetDiario(d1, "id_op", oc) : SetDiario(d1, "cuota", 1) : SetDiario(d1, "nro_cuotas", 3)
        Dim d2 = Diario(s, cta, eSoc, #2043-07-10#, 200D, 0D, "OC-1", legProv)
        SetDiario(d2, "id_op", oc)
        Dim ta As New ReportesDataSetTableAdapters.MovProveedIndirTableAdapter()

        ' Both lines of the order are expected from the unfiltered query.
        Assert.Equal(2, Rows(Of ReportesDataSet.MovProveedIndirRow)(ta.GetData()).Where(Function(r) r.fnombre = "INDIR " & legProv).Count())

        Dim t As New ReportesDataSet.MovProveedIndirDataTable()
        ' The June range leaves out the July line, so a single row is expected.
        ta.FillByFechasProveedor(t, #2043-06-01#, #2043-06-30#, CUInt(legProv))
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.MovProveedIndirRow)(t))
        Assert.Equal("DEUDOR " & dni, r1.nya)
        Assert.Equal(CUInt(dni), r1.dni)
        Assert.Equal(200D, r1.ImporteDeu)
        Assert.Equal(600D, r1.ImporteProv)
        Assert.Equal(1US, r1.cuota)
        Assert.Equal(3S, r1.nro_cuotas)
        Assert.Equal("OC-1", r1.comprobante)
        Assert.Equal(#2043-06-10#, r1.vencimiento)
    End Sub

    <Fact>
    Public Sub OperacionInterna_LinesOfOneOperationAndMax()
        Dim s = Suc(), cta = OwnCuenta(), opi = NewKey()
        Dim eB = Ent("OPB " & opi, NewKey()), eA = Ent("OPA " & opi, NewKey())
        ' OPB's line is the earliest and names provider 77. OPA's line below gets instalment 2 of
        ' 4 and no provider.
        Dim d1 = Diario(s, cta, eB, #2043-01-10#, 50D, 0D, "X-1", 77)
        Dim d2 = Diario(s, cta, eA, #2043-01-11#, 0D, 50D, "X-2")
        SetDiario(d2, "cuota", 2) : SetDiario(d2, "nro_cuotas", 4)
        Dim d3 = Diario(s, cta, eA, #2043-01-12#, 1D, 0D)
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi, d1)
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi, d2)
        ' The third line belongs to operation opi − 1 in the same branch. It is counted by GetData
        ' but not by FillByopint, and it keeps the maximum at opi.
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi - 1, d3)
        Dim ta As New ReportesDataSetTableAdapters.OperacionInternaTableAdapter()

        Assert.Equal(3, Rows(Of ReportesDataSet.OperacionInternaRow)(ta.GetData()).Where(Function(r) r.id_cuentas = CUInt(cta)).Count())

        Dim t As New ReportesDataSet.OperacionInternaDataTable()
        ta.FillByopint(t, opi, s)
        Dim rs = Rows(Of ReportesDataSet.OperacionInternaRow)(t)
        ' The rows are expected as OPA then OPB, even though OPB's line is dated first, so the
        ' result is not in date order.
        Assert.Equal({"OPA " & opi, "OPB " & opi}, rs.Select(Function(r) r.nya))
        Assert.Equal(2US, rs(0).cuota)
        Assert.Equal(4S, rs(0).nro_cuotas)
        Assert.Equal("X-2", rs(0).comprobante)
        Assert.True(rs(0).IsproveedorNull())
        Assert.Equal(77, rs(1).proveedor)
        Assert.Equal("CTA " & cta, rs(1).descripcion)

        ' The largest op_int id of branch s is opi, since the only other one is opi − 1.
        Assert.Equal(CLng(opi), CLng(ta.MaxOpIntScalarQuery(s)))
    End Sub

    <Fact>
    Public Sub PagoCheque_ChequesOfAPaymentOrder()
        Dim legProv = NewKey(), nro = NewKey()
        Dim provEnt = Prov("CHQ " & legProv, legProv)
        ' Prov returns the entity id, so the order's id_prov is read back from proveedores.
        Dim idProv = CLng(TestDb.Exec("SELECT id_prov FROM proveedores WHERE id_entidad = ?p0", provEnt))
        Dim op = Ins("ordenpago", "nro_orden_pago, fecha, id_prov", nro, #2043-08-01#, idProv)
        ' The cheque type is tied to the Caja account. The cheque row below is what PagoCheque
        ' reports.
        Dim tipo = Ins("cheque_tipo", "descripcion, id_cuentas", "CHEQUE " & nro, Caja)
        Ins("cheque", "id_orden_pago, id_cheque_tipo, fecha, nro_cheque, importe, vencimiento", op, tipo, #2043-08-01#, "N-" & nro, 1234.5D, #2043-09-01#)
        Dim ta As New ReportesDataSetTableAdapters.PagoChequeTableAdapter()

        Dim r0 = Rows(Of ReportesDataSet.PagoChequeRow)(ta.GetData()).Single(Function(r) r.id_orden_pago = CUInt(op))
        Assert.Equal("PROV " & legProv, r0.nya)

        Dim t As New ReportesDataSet.PagoChequeDataTable()
        ' FillBy is given the id returned for the inserted order. FillByPReporte below is given
        ' the order number nro.
        ta.FillBy(t, CInt(op))
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.PagoChequeRow)(t))
        Assert.Equal(CUInt(nro), r1.id_orden_pago)
        Assert.Equal("CHEQUE " & nro, r1.descripcion)
        Assert.Equal(1234.5D, r1.importe)
        Assert.Equal("N-" & nro, r1.nro_cheque)
        Assert.Equal(#2043-09-01#, r1.vencimiento)
        Assert.Equal("PROV " & legProv, r1.nya)

        t.Clear()
        ta.FillByPReporte(t, nro)
        Assert.Equal(#2043-08-01#, Assert.Single(Rows(Of ReportesDataSet.PagoChequeRow)(t)).fecha)
    End Sub

    <Fact>
    Public Sub PlanillaDeCaja2_CashLinesAndBalances()
        ' Besides the Caja lines, one 5 haber line goes to another account of the same branch and
        ' entity, to tell the range query apart from GetData.
        Dim s = Suc(), otra = OwnCuenta(), nombreCaja = Cuenta(Caja)
        Dim e = Ent("CAJA2 " & s, NewKey())
        Dim det = Ins("detalles", "descripcion", "COBRO " & NewKey())
        ' An August 31 opening line of 1000 that only the balance queries should see.
        Diario(s, Caja, e, #2043-08-31#, 1000D, 0D)
        Dim d1 = Diario(s, Caja, e, #2043-09-01#, 500D, 0D, "R-1")
        SetDiario(d1, "id_detalle", det)
        Diario(s, Caja, e, #2043-09-02#, 0D, 200D, "R-2")
        Diario(s, otra, e, #2043-09-02#, 0D, 5D)
        Diario(s, Caja, e, #2043-09-03#, 0D, 7D)
        Dim ta As New ReportesDataSetTableAdapters.PlanillaDeCaja2TableAdapter()

        ' GetData counts all five lines of the entity, including the one on the other account.
        Assert.Equal(5, Rows(Of ReportesDataSet.PlanillaDeCaja2Row)(ta.GetData()).Where(Function(r) r.nya = "CAJA2 " & s).Count())

        Dim t As New ReportesDataSet.PlanillaDeCaja2DataTable()
        ' September 1–2 for branch s returns only R-1 and R-2. Neither the other account's 5 haber
        ' line nor the September 3 line appears.
        ta.FillBy(t, #2043-09-01#, #2043-09-02#, s)
        Dim rs = Rows(Of ReportesDataSet.PlanillaDeCaja2Row)(t)
        Assert.Equal({"R-1", "R-2"}, rs.Select(Function(r) r.comprobante))
        Assert.Equal(CStr(TestDb.Exec("SELECT descripcion FROM detalles WHERE id_detalle = ?p0", det)), rs(0).descripcion)
        ' R-2 has no id_detalle, so its descripcion is NULL.
        Assert.True(rs(1).IsdescripcionNull())
        Assert.Equal(nombreCaja, rs(0).cuenta)
        Assert.Equal(200D, rs(1).haber)

        ' Balance up to September 2: 1000 + 500 − 200 = 1300. The other account's 5 and the
        ' September 3 7 are not counted.
        Assert.Equal(1300D, CDec(ta.SaldoAlDia(#2043-09-02#, s)))
        ' The balance before September 1 covers only the August 31 line: 1000.
        Assert.Equal(1000D, CDec(ta.SaldoAlDiaAnter(#2043-09-01#, s)))
    End Sub

    <Fact>
    Public Sub PlanillaDeCaja_DaySheetOrderedAndBalances()
        Dim s = Suc(), nombreCaja = Cuenta(Caja), opi = NewKey()
        Dim e = Ent("CAJA " & s, NewKey())
        Dim det = Ins("detalles", "descripcion", "COBRO " & NewKey())
        Dim tipo = Ins("gastos_tipo", "descripcion", "LUZ " & NewKey())
        ' The expense row supplies the third line's receipt number "FC-0000000099" and its
        ' expense-type description.
        Dim gasto = Ins("gastos", "id_suc, id_gastos_tipo, fecha, nro_comprobante", s, tipo, #2043-10-01#, "FC-0000000099")
        Diario(s, Caja, e, #2043-09-30#, 1000D, 0D)
        ' Debe 300 with a full "0001-00000042" number, a detail and an op_int row. Of the entity's
        ' four lines, GetData is expected to return only this one.
        Dim d1 = Diario(s, Caja, e, #2043-10-01#, 300D, 0D, "0001-00000042")
        SetDiario(d1, "id_detalle", det)
        Ins("op_int", "id_suc, id_op_int, id_diario", s, opi, d1)
        Dim d2 = Diario(s, Caja, e, #2043-10-01#, 0D, 120D)
        SetDiario(d2, "id_gasto", gasto)
        Dim d3 = Diario(s, Caja, e, #2043-10-01#, 0D, 50D, "0001-00000007")
        ' id_ayu_eco 1 is set on the 50 haber line; that line then appears in the day sheet with
        ' the entity's name in nya2.
        SetDiario(d3, "id_ayu_eco", 1)
        Dim ta As New ReportesDataSetTableAdapters.PlanillaDeCajaTableAdapter()

        Dim r0 = Rows(Of ReportesDataSet.PlanillaDeCajaRow)(ta.GetData()).Single(Function(r) Not r.IsnyaNull() AndAlso r.nya = "CAJA " & s)
        Assert.Equal("0001-00000042", r0.comprobante)

        Dim t As New ReportesDataSet.PlanillaDeCajaDataTable()
        ta.FillBy(t, #2043-10-01#, #2043-10-01#, s)
        ' Ordering by haber puts the lines as 0, 50 and 120: the receipt, the 50 haber line, then
        ' the expense.
        Dim rs = Rows(Of ReportesDataSet.PlanillaDeCajaRow)(t).OrderBy(Function(r) r.haber).ToList()
        ' Expected numbers are the last eight characters of each source: "0001-00000042" gives
        ' "00000042" and "FC-0000000099" gives "00000099". The expense line's number comes from
        ' gastos, not from libro_diario.
        Assert.Equal({"00000042", "00000007", "00000099"}, rs.Select(Function(r) r.comprobante))
        Assert.Equal(CStr(TestDb.Exec("SELECT descripcion FROM detalles WHERE id_detalle = ?p0", det)), rs(0).descripcion)
        Assert.Equal(CStr(TestDb.Exec("SELECT descripcion FROM gastos_tipo WHERE id_gastos_tipo = ?p0", tipo)), rs(2).descripcion)
        Assert.Equal(120D, rs(2).haber)
        Assert.Equal("CAJA " & s, rs(1).nya2)
        Assert.Equal(nombreCaja, rs(1).cuenta)

        ' Balance through October 1: 1000 + 300 − 120 − 50 = 1130.
        Assert.Equal(1130D, ta.SaldoAlDia(#2043-10-01#, s).Value)
        Assert.Equal(1000D, ta.SaldoAlDiaAnter(#2043-10-01#, s).Value)
        ' The branch belongs to this test, so nothing precedes September 30 and the earlier
        ' balance is 0, not NULL.
        Assert.Equal(0D, ta.SaldoAlDiaAnter(#2043-09-30#, s).Value)
    End Sub

    <Fact>
    Public Sub ReciboCaja_ReceiptByNumber()
        Dim num = "R-" & NewKey()
        Dim e = Ent("RECIBO " & num, NewKey())
        ' Cleanup deletes the receipt by num_recibo, so the number carries a fresh key.
        Ins("recibos", "num_recibo, fecha, importe, descripcion, id_entidad", num, #2043-02-03#, 88.8D, "CUOTA", e)
        Dim ta As New ReportesDataSetTableAdapters.ReciboCajaTableAdapter()

        Assert.Contains(Rows(Of ReportesDataSet.ReciboCajaRow)(ta.GetData()), Function(r) r.num_recibo = num)

        Dim t As New ReportesDataSet.ReciboCajaDataTable()
        ta.FillBy(t, num)
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.ReciboCajaRow)(t))
        Assert.Equal("RECIBO " & num, r1.nya)
        Assert.Equal("CUOTA", r1.descripcion)
        Assert.Equal(#2043-02-03#, r1.fecha)
        Assert.Equal(88.8D, r1.importe)
    End Sub

    <Fact>
    Public Sub Remito_LinesGroupedByProduct()
        Dim s = Suc(), cod = NewKey()
        ' The remito row is inserted with this id explicitly, so the id returned by Ins for it is
        ' not used.
        Const idRemito As UInteger = 11899UI ' the remito that the adapter's Fill names
        Dim dep = Ins("depositos", "descripcion, id_suc", "DEP " & cod, s)
        Dim prod = Ins("productos", "codigo, descrip, marca, cod_bar", cod, "JABON", "X", "779" & cod)
        Dim k1 = Ins("productos_stk", "id_prod, costo, precio", prod, 6.5D, 10D)
        ' Two stock units of the same product, one per remito line below. The report groups them
        ' into one row with cant 2.
        Dim k2 = Ins("productos_stk", "id_prod, costo, precio", prod, 6.5D, 10D)
        Ins("remito", "id_remito, num_remito, fecha, identif_dep, destino", idRemito, "RM-" & cod, #2043-03-03#, dep, s)
        Ins("remito_linea", "id_remito, descripcion, id", idRemito, "JABON X", k1)
        Ins("remito_linea", "id_remito, descripcion, id", idRemito, "JABON X", k2)
        Dim ta As New ReportesDataSetTableAdapters.RemitoTableAdapter()

        ' Exactly one row is expected from GetData for the fixed remito.
        Assert.Equal(2L, Assert.Single(Rows(Of ReportesDataSet.RemitoRow)(ta.GetData())).cant)

        Dim t As New ReportesDataSet.RemitoDataTable()
        ta.FillByIdRemito(t, idRemito)
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.RemitoRow)(t))
        Assert.Equal("RM-" & cod, r1.num_remito)
        Assert.Equal(2L, r1.cant)
        Assert.Equal(10D, r1.precio)
        Assert.Equal(6.5D, r1.costo)
        Assert.Equal("JABON X", r1.descripcion)
        ' descripcion1 is the deposit's description. destino shows the branch name set by Suc.
        Assert.Equal("DEP " & cod, r1.descripcion1)
        Assert.Equal("SUC " & s, r1.destino)
        Assert.Equal("779" & cod, r1.cod_bar)
        Assert.Equal(CUShort(dep), r1.identif_dep)
    End Sub

    <Fact>
    Public Sub Reservas_BookingsOfAHouse()
        Dim k = NewKey(), dni = NewKey()
        Dim casa = Ins("casa_docente", "nombre, tel, dom", "CASA " & k, "011-555", "CALLE 1")
        Dim hab = Ins("habitaciones", "id_casa, nro_hab, piso, camas", casa, "12B", 1, 3)
        Dim e = Ent("HUESPED " & k, dni)
        Const cols = "id_casa, comprobante, id_entidad, id_habitaciones, fecha_entrada, fecha_salida, hora_entrada, hora_salida, cant_personas, comentario, prioridad, cancelado"
        ' Five bookings of one room: normal, cancelled, reprogrammed (its comentario differs from
        ' "Normal"), cancelled without a room, and a normal one in December. hora_entrada and
        ' hora_salida carry full date-times.
        Dim r1 = Ins("reserva", cols, casa, "RS" & k, e, hab, #2043-11-05#, #2043-11-08#, New Date(2043, 11, 5, 14, 0, 0), New Date(2043, 11, 8, 10, 0, 0), 2, "Normal", 0, 0)
        Ins("reserva", cols, casa, "RC" & k, e, hab, #2043-11-06#, #2043-11-07#, New Date(2043, 11, 6, 14, 0, 0), New Date(2043, 11, 7, 10, 0, 0), 1, "Normal", 0, 1)
        Ins("reserva", cols, casa, "RR" & k, e, hab, #2043-11-07#, #2043-11-09#, New Date(2043, 11, 7, 14, 0, 0), New Date(2043, 11, 9, 10, 0, 0), 3, "Reprogramado del 1/11", 0, 0)
        ' Nothing for the room goes in as NULL id_habitaciones; the cancel and number lookups
        ' below check that NULL.
        Dim rn = Ins("reserva", cols, casa, "RN" & k, e, Nothing, #2043-11-10#, #2043-11-11#, New Date(2043, 11, 10, 14, 0, 0), New Date(2043, 11, 11, 10, 0, 0), 1, "Normal", 0, 1)
        Ins("reserva", cols, casa, "RX" & k, e, hab, #2043-12-07#, #2043-12-09#, New Date(2043, 12, 7, 14, 0, 0), New Date(2043, 12, 9, 10, 0, 0), 3, "Normal", 0, 0)
        Dim ta As New ReportesDataSetTableAdapters.ReservasTableAdapter()

        Dim r0 = Rows(Of ReportesDataSet.ReservasRow)(ta.GetData()).Single(Function(r) r.id_turnos = CUInt(r1))
        Assert.Equal("CASA " & k, r0.casa_docente)
        ' 23.23 is the importe the report is expected to give this booking; nothing inserted here
        ' sets it.
        Assert.Equal(23.23D, r0.importe)

        Dim t As New ReportesDataSet.ReservasDataTable()
        ta.FillByFechasCasa(t, CInt(casa), #2043-11-01#, #2043-11-30#)
        ' Three of the four November bookings are expected; December's RX is outside the range.
        Assert.Equal(3, t.Count)
        Dim rf = Rows(Of ReportesDataSet.ReservasRow)(t).Single(Function(x) x.id_turnos = CUInt(r1))
        Assert.Equal(CUInt(dni), rf.dni)
        Assert.Equal("12B", rf.nro_hab)
        Assert.Equal(CByte(1), rf.piso)
        Assert.Equal(3S, rf.camas)
        Assert.Equal("011-555", rf.tel)
        Assert.Equal(2US, rf.cant_personas)
        Assert.Equal(New Date(2043, 11, 5, 14, 0, 0), rf.hora_entrada)
        Assert.Equal(#2043-11-08#, rf.fecha_salida)

        t.Clear()
        ' This overload takes the house as Short, the others as Integer. Only the two cancelled
        ' bookings are expected.
        ta.FillByFEchasCasaCancel(t, CShort(casa), #2043-11-01#, #2043-11-30#)
        Dim rc = Rows(Of ReportesDataSet.ReservasRow)(t).OrderBy(Function(x) x.comprobante).ToList()
        Assert.Equal({"RC" & k, "RN" & k}, rc.Select(Function(x) x.comprobante))
        ' The room-less cancelled booking still comes back, with nro_hab NULL.
        Assert.True(rc(1).IsNull(t.nro_habColumn))
        Assert.Equal(CUShort(casa), rc(1).id_casa)
        t.Clear()
        ta.FillByFechasCasaReprog(t, CInt(casa), #2043-11-01#, #2043-11-30#)
        ' Only the reprogrammed booking, with 3 people, is expected; RX also has 3 people but
        ' falls in December.
        Assert.Equal(3US, Assert.Single(Rows(Of ReportesDataSet.ReservasRow)(t)).cant_personas)
        t.Clear()
        ta.FillByNroComprobanteReserva(t, "RS" & k)
        Assert.Equal(CUInt(r1), Assert.Single(Rows(Of ReportesDataSet.ReservasRow)(t)).id_turnos)
        t.Clear()
        ta.FillByNroComprobanteReserva(t, "RN" & k)
        Assert.Equal(CUInt(rn), Assert.Single(Rows(Of ReportesDataSet.ReservasRow)(t)).id_turnos)
        Assert.True(t(0).IsNull(t.id_habitacionesColumn))
        t.Clear()
        ta.FillByReserva(t, CInt(r1))
        Assert.Equal("HUESPED " & k, Assert.Single(Rows(Of ReportesDataSet.ReservasRow)(t)).nya)
    End Sub

    <Fact>
    Public Sub ResumenEstadoSocio_MonthlyTotalsOfAMember()
        ' The account hangs under Socios. The April line is there to fall outside the
        ' February–March range.
        Dim s = Suc(), cta = OwnCuenta(Socios), dni = NewKey(), legajo = NewKey()
        Dim e = Socio("RESUMEN " & dni, dni, legajo)
        Diario(s, cta, e, #2043-02-10#, 100D, 0D)
        Diario(s, cta, e, #2043-02-20#, 0D, 40D)
        Diario(s, cta, e, #2043-03-10#, 70D, 0D)
        Diario(s, cta, e, #2043-04-10#, 5D, 0D)
        Dim ta As New ReportesDataSetTableAdapters.ResumenEstadoSocioTableAdapter()

        Dim all As New ReportesDataSet.ResumenEstadoSocioDataTable()
        ta.Fill(all)
        ' Only a bound of 1 to 12 rows is asserted for the unfiltered fill.
        Assert.InRange(all.Count, 1, 12)

        Dim t As New ReportesDataSet.ResumenEstadoSocioDataTable()
        ta.FillByFechasSocio(t, #2043-02-01#, #2043-03-31#, dni)
        Dim rs = Rows(Of ReportesDataSet.ResumenEstadoSocioRow)(t).OrderBy(Function(r) r.vencimiento).ToList()
        Assert.Equal(2, rs.Count)
        Assert.Equal(CUInt(legajo), rs(0).legajo)
        Assert.Equal(CUInt(dni), rs(0).dni)
        ' February adds up as debe 100, haber 40, saldo 100 − 40 = 60.
        Assert.Equal({100D, 40D, 60D}, {rs(0).debe, rs(0).haber, rs(0).saldo})
        ' March's saldo is 70 alone, not 60 + 70, so each row is balanced on its own.
        Assert.Equal({70D, 0D, 70D}, {rs(1).debe, rs(1).haber, rs(1).saldo})
    End Sub

    <Fact>
    Public Sub StockReponer_UnsoldStockByBranch()
        Dim s = Suc(), s2 = Suc(), lab = "LAB" & NewKey(), cod = NewKey()
        Dim reg = VentaMedicamento(s, lab), frac = NewKey()
        ' A single unsold unit of the same medicine at the second branch. The price id read by
        ' Exec is passed through as it comes.
        Ins("stockmedicamentos", "id_suc, id_precio, fecha_ingr, vendido", s2, TestDb.Exec("SELECT id_precio FROM precio_med WHERE nro_registro = ?p0", reg), #2043-04-01#, 0)
        Ins("vadem_fraccionados", "nro_registro_frac, nro_registro, nombre, presentacion, unidades", frac, reg, "FRAC", "x1", 8)
        ' The inner Ins runs first and creates the fraction's own price row; its id becomes the
        ' stock unit's id_precio.
        Ins("stockmedicamentos", "id_suc, id_precio, fecha_ingr, vendido", s, Ins("precio_med", "nro_registro, descuento", frac, 50D), #2043-04-01#, 0)
        Dim prod = Ins("productos", "codigo, descrip, marca", cod, "PROD " & cod, "MARCA")
        ' Each unit gets its own productos_stk row and an INGRESO movement; units 1–3 go to branch
        ' s and unit 4 to s2.
        For i = 1 To 4 ' the fourth unit is at the other branch
            Dim k = Ins("productos_stk", "id_prod, costo, precio", prod, 7.456D, 10D)
            Ins("movimientos", "id_suc, fecha, hora, estado, id, identif_dep", If(i < 4, s, s2), #2043-01-02#, "10:00", "INGRESO", k, 1)
        Next
        Dim moved = Ins("productos_stk", "id_prod, costo, precio", prod, 7.456D, 10D)
        ' A fifth unit at branch s moved with TRANSLADO; the expected product count of 3 leaves it
        ' out.
        Ins("movimientos", "id_suc, fecha, hora, estado, id, identif_dep", s, #2043-01-02#, "10:00", "TRANSLADO", moved, 1)
        Dim ta As New ReportesDataSetTableAdapters.StockReponerTableAdapter()

        Dim all = Rows(Of ReportesDataSet.StockReponerRow)(ta.GetData())
        Dim med = all.Single(Function(r) r.nro_registro = CUInt(reg) AndAlso r.id_suc = CUShort(s))
        ' Of the three units at s, one is sold, so 2 remain. descrip joins nombre and presentacion
        ' with two spaces.
        Assert.Equal(2L, med.cant)
        Assert.Equal(100D, med.costo)
        Assert.Equal("MEDICAMENTO", med.categ)
        Assert.Equal("MED  x10", med.descrip)
        Dim fr = all.Single(Function(r) r.nro_registro = CUInt(frac))
        Assert.Equal(1L, fr.cant)
        Assert.Equal(12.5D, fr.costo)
        Assert.Equal("FRAC  x1", fr.descrip)

        Dim bySuc = Rows(Of ReportesDataSet.StockReponerRow)(ta.GetDataBySuc(s))
        Assert.Equal(3, bySuc.Count)
        Dim p = bySuc.Single(Function(r) r.categ = "PRODUCTO")
        Assert.Equal(CUInt(prod), p.nro_registro)
        Assert.Equal(3L, p.cant)
        ' Cost 7.456 is expected as 7.46, rounded to two decimals.
        Assert.Equal(7.46D, p.costo)
        Assert.Equal("PROD " & cod & " - MARCA", p.descrip)
        Assert.Equal(CUShort(s), p.id_suc)
        Dim other = Rows(Of ReportesDataSet.StockReponerRow)(ta.GetDataBySuc(s2))
        ' Branch s2 holds one unit each of the medicine and the product.
        Assert.Equal({1L, 1L}, {other.Single(Function(r) r.categ = "MEDICAMENTO").cant, other.Single(Function(r) r.categ = "PRODUCTO").cant})

        Dim t As New ReportesDataSet.StockReponerDataTable()
        ta.FillBySuc(t, s)
        Assert.Equal(3, t.Count)
        t.Clear()
        ' With limit 2 the medicine (cant 2) and the fraction (cant 1) are returned, but not the
        ' product (cant 3).
        ta.FillBySucCant(t, s, 2D)
        Assert.Equal({CUInt(reg), CUInt(frac)}.OrderBy(Function(n) n), Rows(Of ReportesDataSet.StockReponerRow)(t).Select(Function(r) r.nro_registro).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub SumasySaldos_TotalsByAccountAndBranch()
        Dim s = Suc(), s2 = Suc(), cta = OwnCuenta()
        Dim e = Ent("SUMAS " & cta, NewKey())
        ' Branch s gets 100 debe and 30 haber in July plus 1000 debe on August 1; branch s2 gets
        ' 10 debe in July.
        Diario(s, cta, e, #2043-07-05#, 100D, 0D)
        Diario(s, cta, e, #2043-07-20#, 0D, 30D)
        Diario(s2, cta, e, #2043-07-10#, 10D, 0D)
        Diario(s, cta, e, #2043-08-01#, 1000D, 0D)
        Dim ta As New ReportesDataSetTableAdapters.SumasySaldosTableAdapter()

        Dim all As New ReportesDataSet.SumasySaldosDataTable()
        ta.Fill(all)
        Dim mine = Rows(Of ReportesDataSet.SumasySaldosRow)(all).Where(Function(r) r.cuenta = CUInt(cta)).ToList()
        Assert.Equal(2, mine.Count)
        ' The unfiltered fill gives one row per branch. Branch s totals 100 − 30 + 1000 = 1070.
        Assert.Equal(1070D, mine.Single(Function(r) r.sucursal = "SUC " & s).saldo)

        Dim t As New ReportesDataSet.SumasySaldosDataTable()
        ta.FillByfechas(t, #2043-07-01#, #2043-07-31#)
        Dim r1 = Rows(Of ReportesDataSet.SumasySaldosRow)(t).Single(Function(r) r.cuenta = CUInt(cta))
        ' July across both branches: debe 100 + 10 = 110, haber 30, saldo 80.
        Assert.Equal({110D, 30D, 80D}, {r1.debe, r1.haber, r1.saldo})
        Assert.Equal("CTA " & cta, r1.descripcion)

        t.Clear()
        ta.FillByfechassuc(t, #2043-07-01#, #2043-07-31#, s)
        Dim r2 = Rows(Of ReportesDataSet.SumasySaldosRow)(t).Single(Function(r) r.cuenta = CUInt(cta))
        ' July at branch s only: 100 − 30 = 70.
        Assert.Equal({100D, 30D, 70D}, {r2.debe, r2.haber, r2.saldo})
        Assert.Equal("SUC " & s, r2.sucursal)
    End Sub

    <Fact>
    Public Sub VentasDia_MedicineSalesOfABranch()
        Dim s = Suc(), lab = "LAB" & NewKey()
        VentaMedicamento(s, lab)
        Dim ta As New ReportesDataSetTableAdapters.VentasDiaTableAdapter()

        Assert.Contains(Rows(Of ReportesDataSet.VentasDiaRow)(ta.GetData()), Function(r) r.descripcion = "MED x10 " & lab)

        Dim t As New ReportesDataSet.VentasDiaDataTable()
        ta.FillByFechasSuc(t, #2043-05-01#, #2043-05-31#, s)
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.VentasDiaRow)(t))
        Assert.Equal(#2043-05-02#, r1.fecha)
        Assert.Equal(150.5D, r1.precio_u1)
        Assert.Equal(CByte(2), r1.cant1)
        ' subtotal1 is 150.5 × 2 = 301. cant1 is a Byte, so the assert compares with CByte(2).
        Assert.Equal(301D, r1.subtotal1)
        Assert.Equal("SUC " & s, r1.sucursal)
    End Sub

    <Fact>
    Public Sub VentasFarmacia_SalesOfADelegation()
        Dim dni = NewKey(), nro = "0097-" & NewKey()
        Dim e = Ent("FARMACIA " & dni, dni)
        Dim f = Ins("facturas", "nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact", nro, "B", #2043-04-04#, "CF", "CTA CTE", e, "VENTA")
        Ins("ln_factura", "id_factura, descripcion, precio_u, cant", f, "CREMA", 12.25D, 3)
        ' The entity's annulled invoice and its 0098 invoice have no lines. The single row for
        ' this dni below must come from the 0097 VENTA invoice.
        Ins("facturas", "nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact", "0097-A" & dni, "B", #2043-04-05#, "CF", "CTA CTE", e, "ANULADO")
        Ins("facturas", "nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact", "0098-" & dni, "B", #2043-04-05#, "CF", "CTA CTE", e, "VENTA")
        Dim ta As New ReportesDataSetTableAdapters.VentasFarmaciaTableAdapter()

        Assert.Contains(Rows(Of ReportesDataSet.VentasFarmaciaRow)(ta.GetData()), Function(r) r.nro_factura = nro)

        Dim t As New ReportesDataSet.VentasFarmaciaDataTable()
        ' 97 is the delegation argument; the expected invoice's number starts with "0097-".
        ta.FillByFechasDelegacion(t, #2043-04-01#, #2043-04-30#, 97)
        Dim r1 = Rows(Of ReportesDataSet.VentasFarmaciaRow)(t).Single(Function(r) r.dni = CUInt(dni))
        Assert.Equal(nro, r1.nro_factura)
        Assert.Equal(CUInt(f), r1.id_factura)
        Assert.Equal("FARMACIA " & dni, r1.nya)
        Assert.Equal("CREMA", r1.descripcion)
        Assert.Equal(12.25D, r1.precio_u)
        Assert.Equal(3UI, r1.cant)
        Assert.Equal("CTA CTE", r1.contado)
    End Sub

    <Fact>
    Public Sub Ventas_InvoicesInRangeByMemberAndBranch()
        Dim s = Suc(), dniA = NewKey(), dniB = NewKey()
        Dim eA = Ent("VENTA A " & dniA, dniA), eB = Ent("VENTA B " & dniB, dniB)
        Const fcols = "nro_factura, tipo, fecha, iva, contado, id_entidad, tipofact"
        Dim fA = Ins("facturas", fcols, "0042-" & dniA, "B", #2043-06-15#, "CF", "CONTADO", eA, "VENTA")
        Dim fB = Ins("facturas", fcols, "0042-" & dniB, "B", #2043-06-15#, "CF", "CTA CTE", eB, "ANULADO")
        ' Both lines of comprobante 777 link to invoice fA, so its total is 100 − 30 = 70. The 555
        ' line links to the annulled invoice fB.
        Dim lines = {Diario(s, 11320001, eA, #2043-06-15#, 100D, 0D, "0042-00000777"),
                     Diario(s, 11320001, eA, #2043-06-15#, 0D, 30D, "0042-00000777"),
                     Diario(s, Caja, eB, #2043-06-15#, 20D, 0D, "0042-00000555")}
        For i = 0 To 2
            SetDiario(lines(i), "id_factura", If(i < 2, fA, fB))
            ' The 777 haber line gets detail 2; the other two lines get detail 17.
            SetDiario(lines(i), "id_detalle", If(i = 1, 2, 17))
        Next
        Diario(s, 11320001, eA, #2043-06-15#, 500D, 0D, "0042-00000888") ' no invoice: not a sale
        ' This line has an invoice but its id_detalle stays NULL. Neither it nor the 888 line is
        ' expected in the results.
        SetDiario(Diario(s, 11320001, eA, #2043-06-15#, 600D, 0D, "0042-00000999"), "id_factura", fA) ' no sale detail
        Dim ta As New ReportesDataSetTableAdapters.VentasTableAdapter()

        Dim t As New ReportesDataSet.VentasDataTable()
        ta.FillByFechas(t, #2043-06-15#, #2043-06-15#)
        Dim rs = Rows(Of ReportesDataSet.VentasRow)(t).Where(Function(r) r.sucursal = "SUC " & s).OrderBy(Function(r) r.comprobante).ToList()
        ' comprobante comes back as the number after the hyphen: "0042-00000777" gives 777.
        Assert.Equal({555L, 777L}, rs.Select(Function(r) r.comprobante))
        Assert.Equal({"A", ""}, rs.Select(Function(r) r.tipofact))
        ' 555 totals its single 20; 777 totals 100 − 30 = 70.
        Assert.Equal({20D, 70D}, rs.Select(Function(r) r.total))
        Assert.Equal(777L, rs(1).comp2)
        Assert.Equal(CUInt(dniA), rs(1).dni)

        t.Clear()
        ta.FillByFechasDni(t, #2043-06-01#, #2043-06-30#, dniA)
        Dim rA = Assert.Single(Rows(Of ReportesDataSet.VentasRow)(t))
        Assert.Equal("VENTA A " & dniA, rA.nya)
        Assert.Equal(70D, rA.total)

        t.Clear()
        ta.FillByFechasSucursal(t, #2043-06-01#, #2043-06-30#, s)
        ' The same two comprobantes come back with tipofact "A" and "C" from this query.
        Assert.Equal({"A", "C"}, Rows(Of ReportesDataSet.VentasRow)(t).OrderBy(Function(r) r.comprobante).Select(Function(r) r.tipofact))

        ' Fill is the designer's fixed query: invoice 271552 at branch 1.
        Ins("sucursales", "id_suc, sucursal", 1, "SUC 1")
        ' The invoice is inserted with explicit id 271552, which with branch 1 is what Fill's
        ' fixed query names.
        Ins("facturas", "id_factura, " & fcols, 271552, "0001-271552", "B", #2043-06-15#, "CF", "CONTADO", eA, "VENTA")
        Dim l1 = Diario(1, 11320001, eA, #2043-06-15#, 45D, 0D, "0001-00271552")
        SetDiario(l1, "id_factura", 271552)
        SetDiario(l1, "id_detalle", 17)
        t.Clear()
        ta.Fill(t)
        ' Fill is expected to give only this one row, the 45 debe line.
        Dim r1 = Assert.Single(Rows(Of ReportesDataSet.VentasRow)(t))
        Assert.Equal({"VENTA A " & dniA, "SUC 1"}, {r1.nya, r1.sucursal})
        Assert.Equal(45D, r1.total)
    End Sub

    <Fact>
    Public Sub VistaPreviaLibroDiario_TemporaryEntryLines()
        Dim cta = OwnCuenta()
        Dim e = Ent("PREVIA " & cta, NewKey())
        ' The May 20 row is inserted before the May 10 row, yet the report is expected to list May
        ' 10 first.
        Ins("libro_diario_tmp", "id_cuentas, id_entidad, debe, haber, vencimiento", cta, e, 0D, 45D, #2043-05-20#)
        Ins("libro_diario_tmp", "id_cuentas, id_entidad, debe, haber, vencimiento", cta, e, 45D, 0D, #2043-05-10#)
        Dim t As New ReportesDataSet.VistaPreviaLibroDiarioDataTable()
        ' Fill is called on a new adapter in one statement, without keeping the adapter.
        Call New ReportesDataSetTableAdapters.VistaPreviaLibroDiarioTableAdapter().Fill(t)

        Dim rs = Rows(Of ReportesDataSet.VistaPreviaLibroDiarioRow)(t).Where(Function(r) r.id_cuentas = CUInt(cta)).ToList()
        Assert.Equal({45D, 0D}, rs.Select(Function(r) r.debe))
        Assert.Equal({#2043-05-10#, #2043-05-20#}, rs.Select(Function(r) r.vencimiento))
        Assert.Equal("CTA " & cta, rs(0).descripcion)
        Assert.Equal("PREVIA " & cta, rs(1).nya)
    End Sub

    <Fact>
    Public Sub Descuento_MembersToDiscount()
        Dim s = Suc(), cta = OwnCuenta(Socios), dA = NewKey(), dB = NewKey(), dC = NewKey(), legA = NewKey()
        Cuenta(Caja)
        ' Member A has cupo 1000, B has 100 and C has 1000. B's 500 line is larger than its cupo.
        Dim eA = Socio("DESC A " & dA, dA, legA, 1000D), eB = Socio("DESC B " & dB, dB, NewKey(), 100D), eC = Socio("DESC C " & dC, dC, NewKey(), 1000D)
        Diario(s, cta, eA, #2043-12-01#, 300D, 0D)
        ' A December 20 line that lies after the date given to FillByfecha.
        Diario(s, cta, eA, #2043-12-20#, 999D, 0D)
        Diario(s, cta, eB, #2043-12-01#, 500D, 0D)
        Diario(s, cta, eC, #2043-12-01#, 50D, 0D)
        ' A line of A on the Caja account. GetData reports saldo 80 for A, the amount of this
        ' line, not of A's lines on cta.
        Diario(s, Caja, eA, #2043-12-01#, 80D, 0D)
        Dim ta As New ReportesDataSetTableAdapters.descuentoTableAdapter()

        Dim r0 = Rows(Of ReportesDataSet.descuentoRow)(ta.GetData()).Single(Function(r) r.dni = CUInt(dA))
        Assert.Equal(80D, r0.saldo)
        Assert.Equal("N", r0.bloqueado)

        Dim t As New ReportesDataSet.descuentoDataTable()
        ' With 500, 100 and December 10, only A is expected, with saldo 300. The 999 of December
        ' 20 is not counted, and neither B (500 against cupo 100) nor C (50) appears.
        ta.FillByfecha(t, 500D, 100D, #2043-12-10#)
        Dim mine = Rows(Of ReportesDataSet.descuentoRow)(t).Where(Function(r) {CUInt(dA), CUInt(dB), CUInt(dC)}.Contains(r.dni)).ToList()
        Dim rA = Assert.Single(mine)
        Assert.Equal(CUInt(dA), rA.dni)
        Assert.Equal(300D, rA.saldo)
        Assert.Equal(1000D, rA.cupo)
        Assert.Equal(CUInt(legA), rA.legajo)
    End Sub
End Class
