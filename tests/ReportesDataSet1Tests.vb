' ReportesDataSet, first half of its adapters: each report run on rows of the test's own (dates in 2042).
Public Class ReportesDataSet1Tests
    Implements IDisposable

    ''' <summary>
    ''' Delete actions registered by Row, one per inserted row. Dispose runs them newest first, so a
    ''' row that points at an earlier row is removed before the row it points at.
    ''' </summary>
    Private ReadOnly undo As New List(Of Action)

    ' Inserts a row: name, value pairs, the first pair the key that deletes it again (value Nothing: auto-increment).
    Private Function Row(table As String, ParamArray cv() As Object) As Long
        ' Columns and values are collected in step, so the value at index i is bound to
        ' placeholder ?p{i}.
        Dim cols As New List(Of String), vals As New List(Of Object)
        ' When a key is given, pairs are read from index 0. A Nothing key skips the first pair so
        ' the database assigns the id. Example: Row("t", "id", Nothing, "a", 5) gives cols {a} and
        ' vals {5}.
        For i = If(cv(1) Is Nothing, 2, 0) To cv.Length - 1 Step 2
            cols.Add(CStr(cv(i))) : vals.Add(cv(i + 1))
        Next
        ' With three values this builds "?p0,?p1,?p2", in the same order as cols.
        Dim marks = String.Join(",", Enumerable.Range(0, vals.Count).Select(Function(i) "?p" & i))
        ' The insert and LAST_INSERT_ID run as one command, so the id read back is the one this
        ' insert generated. Table and column names are spliced into the text; only the values
        ' travel as parameters.
        Dim id = Exec($"INSERT INTO {table} ({String.Join(",", cols)}) VALUES ({marks}); SELECT LAST_INSERT_ID()", vals.ToArray())
        ' A given key wins. Otherwise the generated id becomes the key, both for the undo and for
        ' the return value.
        Dim key As Object = If(cv(1), id)
        ' The undo is added only after the insert returned, so a failed insert registers nothing.
        ' It deletes every row whose first column equals the key. When two rows share a key, as
        ' the movimientos rows of one stock unit do, the first undo to run removes both and the
        ' other finds nothing.
        undo.Add(Sub() Exec($"DELETE FROM {table} WHERE {cv(0)} = ?p0", key))
        ' Every caller passes numeric keys. The returned id is what tests feed into later rows and
        ' compare with report columns.
        Return CLng(key)
    End Function

    ''' <summary>
    ''' xUnit disposes the class after each test, so each test's rows are gone before the next test
    ''' builds its own.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The loop walks backwards through the insert order: movimientos before their
        ' productos_stk unit, lines before their invoice. If one delete throws, the loop stops and
        ' the rows registered before it stay.
        For i = undo.Count - 1 To 0 Step -1
            undo(i)()
        Next
    End Sub

    ''' <summary>
    ''' Reads one stored text value so assertions compare against what the database holds (branch
    ''' names, CUIL, options) instead of repeating it.
    ''' </summary>
    Private Shared Function Texto(sql As String, ParamArray values() As Object) As String
        Return CStr(Exec(sql, values))
    End Function

    ''' <summary>
    ''' The id is auto-assigned; the NewKey suffix gives every branch a name of its own.
    ''' </summary>
    Private Function Suc() As Long
        Return Row("sucursales", "id_suc", Nothing, "sucursal", "J12 SUC " & NewKey())
    End Function

    ''' <summary>
    ''' The same key k is written to both id_entidad and dni. That is why tests compare report dni
    ''' columns with the entity id and pass the id to fills by DNI.
    ''' </summary>
    Private Function Ent(nya As String, Optional loc As Long = 0) As Long
        Dim k = NewKey()
        ' cuil keeps the low eight digits of k, so k = 1234 gives "20-00001234-1". loc stays 0
        ' when a test needs no locality.
        Return Row("entidad", "id_entidad", k, "nya", nya, "dni", k, "id_localidad", loc, "cuil", "20-" & (k Mod 100000000).ToString("D8") & "-1",
                   "sexo", "MASCULINO", "tipo_doc", "DNI", "dom", "CALLE " & k)
    End Function

    Private Function Cuenta(descripcion As String, madre As Long, Optional acobrar As Object = Nothing) As Long
        ' The id comes from NewKey and the parent account goes into id_madre. Only the subsidy
        ' test passes acobrar, pointing a type's account at its receivable account.
        Return Row("cuentas", "id_cuentas", NewKey(), "descripcion", descripcion, "id_madre", madre, "acobrar", acobrar)
    End Function

    ''' <summary>
    ''' Both fecha and vencimiento get venc, so reports filtering on either column see the same day.
    ''' </summary>
    Private Function Diario(suc As Long, cuenta As Long, ent As Long, venc As Date, debe As Decimal, haber As Decimal, ParamArray more() As Object) As Long
        Return Row("libro_diario", New Object() {"id_diario", Nothing, "id_suc", suc, "id_cuentas", cuenta, "id_entidad", ent, "fecha", venc,
                   "vencimiento", venc, "debe", debe, "haber", haber}.Concat(more).ToArray())
    End Function

    ''' <summary>
    ''' Creates a member with fixed join and end dates, bloqueado "N" and cargo "DOCENTE", which
    ''' DatosSocio asserts. cat 0 means no category. It returns id_socio, not legajo, so tests read
    ''' legajo back with Exec.
    ''' </summary>
    Private Function NuevoSocio(ent As Long, Optional cat As Long = 0) As Long
        Return Row("socios", "id_socio", Nothing, "legajo", NewKey(), "bloqueado", "N", "cargo", "DOCENTE", "caja_aho", "CA 123",
                   "fecha_ing", #1/2/2042#, "cesesupl", #12/31/2042#, "id_entidad", ent, "id_cat_afiliados", cat)
    End Function

    ''' <summary>
    ''' Type "B", the IVA text and "CONTADO" are the same for every invoice; Fac and ComprasFarmacia
    ''' assert contado. cuotas defaults to 1.
    ''' </summary>
    Private Function Factura(nro As String, fecha As Date, ent As Long, tipofact As String, Optional cuotas As Integer = 1) As Long
        Return Row("facturas", "id_factura", Nothing, "nro_factura", nro, "tipo", "B", "fecha", fecha, "iva", "CONSUMIDOR FINAL",
                   "contado", "CONTADO", "id_entidad", ent, "cuotas", cuotas, "tipofact", tipofact)
    End Function

    ''' <summary>
    ''' Returns id_linea, which tests use to tie stock units and sold medicines to a specific line.
    ''' </summary>
    Private Function Linea(factura As Long, descripcion As String, precio As Decimal, cant As Integer) As Long
        Return Row("ln_factura", "id_linea", Nothing, "id_factura", factura, "descripcion", descripcion, "precio_u", precio, "cant", cant)
    End Function

    ''' <summary>
    ''' legajo_prov is a fresh NewKey. The supplier tests read it back to filter reports by
    ''' supplier.
    ''' </summary>
    Private Function Proveedor(nombre As String, ent As Long) As Long
        Return Row("proveedores", "id_prov", Nothing, "fnombre", nombre, "legajo_prov", NewKey(), "financiacion", "NO", "porcentaje", 0,
                   "id_entidad", ent, "id_iva", 1)
    End Function

    ''' <summary>
    ''' Every call creates its own country, province and locality. cp is always 3300, which
    ''' DatosSocio checks as 3300US.
    ''' </summary>
    Private Function Localidad(nombre As String, provincia As String) As Long
        Dim pais = Row("pais", "id_pais", Nothing, "nom_pais", "ARGENTINA")
        Dim prov = Row("provincias", "id_provincia", Nothing, "nom_provincia", provincia, "id_pais", pais)
        Return Row("localidades", "id_localidad", Nothing, "nombre", nombre, "cp", 3300, "id_provincia", prov)
    End Function

    ' The text a Code 128 font prints as the barcode of s: Start B, s, checksum, Stop.
    Private Shared Function C128(s As String) As String
        ' Start B has value 104 and seeds the weighted checksum.
        Dim sum = 104
        ' Each character adds its position times its Code B value (code point minus 32). For s =
        ' "1" the sum is 104 + 1 * (49 - 32) = 121.
        For i = 1 To s.Length
            sum += i * (AscW(s(i - 1)) - 32)
        Next
        ' Continuing the example, 121 Mod 103 = 18.
        Dim v = sum Mod 103
        ' A value below 95 maps to code point v + 32 (18 gives "2"); higher values map to v + 100.
        ' The text is then wrapped in the start and stop characters.
        Return ChrW(204) & s & ChrW(If(v < 95, v + 32, v + 100)) & ChrW(206)
    End Function

    Private Shared Function NroFactura(suc As Integer) As (Nro As String, Num As Integer)
        ' The number part is the low eight digits of a fresh key. suc 7 with n = 42 gives
        ' "0007-00000042" and Num 42, the bare number some fills take.
        Dim n = NewKey() Mod 100000000
        Return (suc.ToString("D4") & "-" & n.ToString("D8"), n)
    End Function

    ''' <summary>
    ''' Builds one product with four stock units, each with its own movement history. It checks the
    ''' age report's count, date and months, and the months threshold of FillByMeses.
    ''' </summary>
    <Fact>
    Public Sub Antiguedad_ProductsWhoseUnsoldStockLastMovedLongAgo()
        Dim suc = Me.Suc()
        Dim prod = Row("productos", "id_prod", Nothing, "descrip", "J12 YERBA", "marca", "PLAYADITO", "codigo", 0)
        ' Two unsold units last entered in 1942 count; a sold one and one whose last movement is a transfer don't.
        For Each u In {(0, "INGRESO"), (0, "INGRESO"), (1, "INGRESO"), (0, "TRANSLADO")}
            ' vendido 1 marks the third unit as sold.
            Dim id = Row("productos_stk", "id", Nothing, "costo", 1D, "precio", 2D, "id_prod", prod, "vendido", u.Item1)
            ' Every unit gets an INGRESO movement keyed by the unit id. The fourth unit also gets
            ' a later TRANSLADO, so its last movement is no longer the entry.
            Row("movimientos", "id", id, "fecha", #1/5/1942#, "hora", "10:00", "estado", "INGRESO", "id_suc", suc, "identif_dep", 0)
            ' This second row reuses the unit id as its key, so its undo and the INGRESO's undo
            ' target the same rows.
            If u.Item2 = "TRANSLADO" Then Row("movimientos", "id", id, "fecha", #1/6/1942#, "hora", "10:00", "estado", u.Item2, "id_suc", suc, "identif_dep", 0)
        Next
        Dim adapter As New ReportesDataSetTableAdapters.AntiguedadTableAdapter()
        ' The expected age is elapsed days over 30, rounded to four places and computed from
        ' today, as the report computes it.
        Dim meses = Math.Round(CDec((Date.Today - #1/5/1942#).Days) / 30D, 4)

        Dim r = adapter.GetData().Cast(Of ReportesDataSet.AntiguedadRow)().Single(Function(x) x.id_prod = prod)
        Assert.Equal("J12 YERBA - PLAYADITO", r.descrip)
        ' cant is 2: only the two unsold units whose last movement is the entry are counted.
        Assert.Equal(2L, r.cant)
        Assert.Equal(#1/5/1942#, r.fecha)
        Assert.Equal(meses, r.Meses)

        Dim t As New ReportesDataSet.AntiguedadDataTable()
        ' The threshold is passed as text. One month below the product's age keeps it and one
        ' month above drops it, so the fill keeps rows at least that many months old.
        adapter.FillByMeses(t, CStr(meses - 1))
        Assert.Contains(t.Cast(Of ReportesDataSet.AntiguedadRow)(), Function(x) x.id_prod = prod)
        adapter.FillByMeses(t, CStr(meses + 1))
        Assert.DoesNotContain(t.Cast(Of ReportesDataSet.AntiguedadRow)(), Function(x) x.id_prod = prod)
    End Sub

    ''' <summary>
    ''' Inserts three authorizations sharing an op range: the target, one at the same branch outside
    ''' March, and one at another branch inside March.
    ''' </summary>
    <Fact>
    Public Sub AutorizacionDescuento_ByDatesBranchAndId()
        Dim suc = Me.Suc(), otra = Me.Suc()
        Dim ent = Me.Ent("J12 AUTORIZADO")
        Dim op = NewKey()
        Dim id = Row("autorizacion_desc", "id_autorizacion", Nothing, "fecha", #3/10/2042#, "monto", 1500.5D, "detalle", "ORTODONCIA",
                     "ent_autorizante", "DR J12", "id_op_int", op, "id_suc", suc, "id_entidad", ent)
        Row("autorizacion_desc", "id_autorizacion", Nothing, "fecha", #5/1/2042#, "monto", 1D, "ent_autorizante", "X", "id_op_int", op + 1, "id_suc", suc, "id_entidad", ent)
        Row("autorizacion_desc", "id_autorizacion", Nothing, "fecha", #3/11/2042#, "monto", 2D, "ent_autorizante", "Y", "id_op_int", op + 2, "id_suc", otra, "id_entidad", ent)
        Dim adapter As New ReportesDataSetTableAdapters.AutorizacionDescuentoTableAdapter()
        Dim t As New ReportesDataSet.AutorizacionDescuentoDataTable()

        Dim all = adapter.GetData().Cast(Of ReportesDataSet.AutorizacionDescuentoRow)().Single(Function(x) x.id_op_int = op)
        ' The inserts set no cuotas column, and the report returns an empty string for it.
        Assert.Equal("", all.cuotas)
        Assert.Equal(1500.5D, all.monto)

        adapter.FillByIdAutDesc(t, CInt(id))
        Dim r = t.Cast(Of ReportesDataSet.AutorizacionDescuentoRow)().Single()
        Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), r.sucursal)
        Assert.Equal(#3/10/2042#, r.fecha)
        Assert.Equal("J12 AUTORIZADO", r.autorizado)
        Assert.Equal(1500.5D, r.monto)
        Assert.Equal("ORTODONCIA", r.detalle)
        Assert.Equal(CUInt(op), r.id_op_int)
        Assert.Equal("DR J12", r.ent_autorizante)

        ' Without a branch, the March range returns the target and the other-branch row but not
        ' the May one. The Where keeps only this test's ids, since the table can hold other rows.
        adapter.FillByFechas(t, #3/1/2042#, #3/31/2042#)
        Assert.Equal({CUInt(op), CUInt(op + 2)}, t.Cast(Of ReportesDataSet.AutorizacionDescuentoRow)().Where(Function(x) x.id_op_int >= op AndAlso x.id_op_int <= op + 2).Select(Function(x) x.id_op_int).OrderBy(Function(x) x))
        ' Adding the branch leaves only the target row.
        adapter.FillByFechasSuc(t, CShort(suc), #3/1/2042#, #3/31/2042#)
        Assert.Equal(CUInt(op), t.Cast(Of ReportesDataSet.AutorizacionDescuentoRow)().Single().id_op_int)
    End Sub

    ''' <summary>
    ''' A child registered under a member gets a card that combines the member's data with the
    ''' child's own entity, locality and barcode.
    ''' </summary>
    <Fact>
    Public Sub Carnet_FamilyMemberCardWithBarcode()
        Dim socio = Ent("J12 TITULAR", Localidad("J12 OBERA", "MISIONES"))
        Dim hijo = Ent("J12 HIJO", Localidad("J12 POSADAS", "MISIONES 2"))
        ' NuevoSocio returns id_socio, so the legajo the card shows is read back from socios.
        Dim legajo = Exec("SELECT legajo FROM socios WHERE id_socio = ?p0", NuevoSocio(socio))
        ' The familiar row, keyed by the child's entity, names the member's entity in parentesco.
        Row("familiar", "id_entidad", hijo, "parentesco", socio, "tip_parentesco", "HIJO")
        Dim adapter As New ReportesDataSetTableAdapters.CarnetTableAdapter()
        Dim t As New ReportesDataSet.CarnetDataTable()

        ' Filled by the child's id, the card puts the member in nya, id_entidad, nombre and
        ' nom_provincia, and the child in the soc_ columns with the child's own locality.
        adapter.FillByidentidad(t, CInt(hijo))
        Dim r = t.Cast(Of ReportesDataSet.CarnetRow)().Single()
        Assert.Equal("J12 TITULAR", r.nya)
        Assert.Equal(CUInt(socio), r.id_entidad)
        Assert.Equal("J12 OBERA", r.nombre)
        Assert.Equal("MISIONES", r.nom_provincia)
        Assert.Equal("J12 HIJO", r.soc_nya)
        Assert.Equal(CUInt(hijo), r.soc_dni)
        Assert.Equal("J12 POSADAS", r.soc_localidad)
        Assert.Equal("MISIONES 2", r.soc_prov)
        Assert.Equal(CUInt(legajo), r.soc_legajo)
        Assert.Equal("HIJO", r.tip_parentesco)
        ' presi comes from opciones row 3 and is read back rather than repeated.
        Assert.Equal(Texto("SELECT valor FROM opciones WHERE id_opciones = 3"), r.presi)
        ' The barcode text is the Code 128 form of the child's id written in decimal.
        Assert.Equal(C128(CStr(hijo)), r.barras)
        Assert.Contains(adapter.GetData().Cast(Of ReportesDataSet.CarnetRow)(), Function(x) x.soc_dni = hijo)
    End Sub

    ''' <summary>
    ''' One familiar row per child yields one card per child under the same member, told apart by
    ''' soc_dni.
    ''' </summary>
    <Fact>
    Public Sub Carnet_MemberWithTwoFamilyMembersGetsTwoCards()
        Dim loc = Localidad("J12 OBERA", "MISIONES")
        Dim socio = Ent("J12 TITULAR", loc)
        NuevoSocio(socio)
        Dim hijos = {Ent("J12 HIJA", loc), Ent("J12 HIJO", loc)}
        For Each h In hijos
            Row("familiar", "id_entidad", h, "parentesco", socio, "tip_parentesco", "HIJO")
        Next
        ' Cards are grouped by the member's entity id, which matches id_entidad on every card.
        Dim cards = New ReportesDataSetTableAdapters.CarnetTableAdapter().GetData().Cast(Of ReportesDataSet.CarnetRow)().Where(Function(x) x.id_entidad = socio)
        Assert.Equal(hijos.Select(Function(h) CUInt(h)).OrderBy(Function(h) h), cards.Select(Function(x) x.soc_dni).OrderBy(Function(h) h))
    End Sub

    ''' <summary>
    ''' Two purchase invoices from one supplier are booked at the same branch on different accounts.
    ''' Only the first invoice's lines appear in the branch and month fill.
    ''' </summary>
    <Fact>
    Public Sub ComprasFarmacia_PurchasesOnSupplierAccountsOfABranch()
        Dim suc = Me.Suc()
        Dim prov = Ent("J12 DROGUERIA")
        Dim nro = NroFactura(1).Nro
        Dim f = Factura(nro, #4/2/2042#, prov, "COMPRA")
        Dim l1 = Linea(f, "J12 AMOXICILINA", 12.5D, 4)
        Linea(f, "J12 IBUPROFENO", 3D, 10)
        ' The first invoice is booked on account 21100004 with a haber of 80.
        Diario(suc, 21100004, prov, #4/2/2042#, 0D, 80D, "id_factura", f)
        Dim otra = Factura(NroFactura(1).Nro, #4/3/2042#, prov, "COMPRA")
        Linea(otra, "J12 OTRA", 1D, 1)
        ' The second invoice is booked on another account, so FillByFechas leaves it out.
        Diario(suc, 21100099, prov, #4/3/2042#, 0D, 1D, "id_factura", otra)
        Dim adapter As New ReportesDataSetTableAdapters.ComprasFarmaciaTableAdapter()
        Dim t As New ReportesDataSet.ComprasFarmaciaDataTable()

        ' The month and branch fill returns both lines of the first invoice and none of the
        ' second.
        adapter.FillByFechas(t, #4/1/2042#, #4/30/2042#, CInt(suc))
        Assert.Equal({"J12 AMOXICILINA", "J12 IBUPROFENO"}, t.Cast(Of ReportesDataSet.ComprasFarmaciaRow)().Select(Function(x) x.descripcion).OrderBy(Function(x) x))
        Dim r = t.Cast(Of ReportesDataSet.ComprasFarmaciaRow)().Single(Function(x) x.id_linea = l1)
        Assert.Equal(CUInt(f), r.id_factura)
        Assert.Equal(#4/2/2042#, r.fecha)
        Assert.Equal(nro, r.nro_factura)
        Assert.Equal(CUInt(prov), r.dni)
        Assert.Equal("J12 DROGUERIA", r.nya)
        Assert.Equal(12.5D, r.precio_u)
        Assert.Equal(4UI, r.cant)
        Assert.Equal("CONTADO", r.contado)
        Assert.Equal(21100004UI, r.id_cuentas)
        ' GetData is not limited that way: it returns three rows for the supplier, both lines of
        ' the first invoice plus the second invoice's line.
        Assert.Equal(3, adapter.GetData().Cast(Of ReportesDataSet.ComprasFarmaciaRow)().Count(Function(x) x.dni = prov))
    End Sub

    ''' <summary>
    ''' A purchase and a sale of the same entity are booked at one branch. The branch, supplier and
    ''' unfiltered fills all return only the purchase, with its total.
    ''' </summary>
    <Fact>
    Public Sub Compras_PurchaseInvoicesByBranchAndSupplier()
        Dim suc = Me.Suc()
        Dim e = Ent("J12 PROVEEDOR SA")
        ' The supplier's legajo is read back because FillByFechasProveedor filters on it.
        Dim legajo = CInt(Exec("SELECT legajo_prov FROM proveedores WHERE id_prov = ?p0", Proveedor("J12 MAYORISTA", e)))
        Dim nro = NroFactura(2).Nro
        Dim f = Factura(nro, #5/3/2042#, e, "COMPRA")
        Linea(f, "A", 10D, 3)
        Linea(f, "B", 5D, 2)
        ' A haber of 40 equals the line sum 3 * 10 + 2 * 5.
        Diario(suc, 21100001, e, #5/3/2042#, 0D, 40D, "id_factura", f)
        Dim venta = Factura(NroFactura(2).Nro, #5/4/2042#, e, "VENTA")
        Linea(venta, "C", 7D, 1)
        ' The sale is booked on another account, and FillByFechasDelegacion returns only the
        ' purchase.
        Diario(suc, 11320001, e, #5/4/2042#, 7D, 0D, "id_factura", venta)
        Dim adapter As New ReportesDataSetTableAdapters.ComprasTableAdapter()
        Dim t As New ReportesDataSet.ComprasDataTable()

        adapter.FillByFechasDelegacion(t, #5/1/2042#, #5/31/2042#, CShort(suc))
        ' Single holds because the report gives one row per invoice, not one per line.
        Dim r = t.Cast(Of ReportesDataSet.ComprasRow)().Single()
        Assert.Equal(#5/3/2042#, r.fecha)
        Assert.Equal(nro, r.nro_factura)
        Assert.Equal(CUInt(e), r.dni)
        Assert.Equal(40D, r.total)
        Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), r.sucursal)
        ' fnombre is the supplier name from proveedores, not the entity's nya.
        Assert.Equal("J12 MAYORISTA", r.fnombre)
        Assert.Equal(Texto("SELECT cuil FROM entidad WHERE id_entidad = ?p0", e), r.cuil)

        adapter.FillByFechasProveedor(t, #5/1/2042#, #5/31/2042#, legajo)
        Assert.Equal(nro, t.Cast(Of ReportesDataSet.ComprasRow)().Single().nro_factura)
        adapter.Fill(t)
        Assert.Equal(40D, t.Cast(Of ReportesDataSet.ComprasRow)().Single(Function(x) x.nro_factura = nro).total)
    End Sub

    ''' <summary>
    ''' Two instalments of one purchase order and an entry pointing at no order are booked at one
    ''' branch. The report sums instalments per voucher next to the order total.
    ''' </summary>
    <Fact>
    Public Sub CtrolOrdenesCompra_OrderInstalmentsAgainstOrderTotals()
        Dim suc = Me.Suc()
        Dim e = Ent("J12 AFILIADO")
        Dim prov = Proveedor("J12 COMERCIO", Ent("J12 COMERCIO SRL"))
        ' The order total of 900 is split into 2 cuotas.
        Dim oc = Row("ordencompra", "id_op", Nothing, "nro_orden", NewKey(), "fecha", #6/10/2042#, "vencimiento", #7/10/2042#, "cuota", 1,
                     "nro_cuotas", 2, "total", 900D, "id_suc", suc, "id_prov", prov, "id_entidad", e)
        Dim comp = "J12-" & NewKey()
        ' Both instalments of 300 share one comprobante and the order id.
        Diario(suc, 11320007, e, #6/10/2042#, 300D, 0D, "id_detalle", 5, "proveedor", 4321, "id_op", oc, "comprobante", comp, "cuota", 1, "nro_cuotas", 2)
        Diario(suc, 11320007, e, #6/10/2042#, 300D, 0D, "id_detalle", 5, "proveedor", 4321, "id_op", oc, "comprobante", comp, "cuota", 2, "nro_cuotas", 2)
        ' The third entry points at order id oc + 1, which has no row, and carries another
        ' proveedor.
        Diario(suc, 11320007, e, #6/10/2042#, 50D, 0D, "id_detalle", 5, "proveedor", 11004618, "id_op", oc + 1, "comprobante", comp & "X")
        Dim adapter As New ReportesDataSetTableAdapters.CtrolOrdenesCompraTableAdapter()
        Dim t As New ReportesDataSet.CtrolOrdenesCompraDataTable()

        ' Single by comprobante works because the two instalments collapse into one row: monto is
        ' 300 + 300 = 600, while total is the order's 900.
        Dim r = adapter.GetData().Cast(Of ReportesDataSet.CtrolOrdenesCompraRow)().Single(Function(x) x.comprobante = comp)
        Assert.Equal("J12 AFILIADO", r.nya)
        Assert.Equal(CUInt(e), r.dni)
        Assert.Equal(4321, r.proveedor)
        Assert.Equal(600D, r.monto)
        Assert.Equal(900D, r.total)
        Assert.Equal(CUInt(oc), r.id_op)
        Assert.Equal(2S, r.nro_cuotas)
        Assert.Equal(#6/10/2042#, r.vencimiento)

        ' The branch and month fill also lists the entry with no order, whose id_op comes back as
        ' 0.
        adapter.FillByFechasDeleg(t, #6/1/2042#, #6/30/2042#, CShort(suc))
        Assert.Equal({comp, comp & "X"}, t.Cast(Of ReportesDataSet.CtrolOrdenesCompraRow)().Select(Function(x) x.comprobante).OrderBy(Function(x) x))
        Assert.Equal(600D, t.Cast(Of ReportesDataSet.CtrolOrdenesCompraRow)().Single(Function(x) x.comprobante = comp).monto)
        Assert.Equal(0UI, t.Cast(Of ReportesDataSet.CtrolOrdenesCompraRow)().Single(Function(x) x.comprobante = comp & "X").id_op)
    End Sub

    ''' <summary>
    ''' A member with a category, one service and a locality is looked up by DNI. Every joined
    ''' column is checked.
    ''' </summary>
    <Fact>
    Public Sub DatosSocio_MemberWithCategoryServiceAndPlace()
        Dim e = Ent("J12 SOCIO", Localidad("J12 APOSTOLES", "MISIONES"))
        Dim cat = Row("cat_socio", "id_cat_afiliados", Nothing, "descripcion", "J12 ACTIVO DE LA CATEGORIA GENERAL")
        Dim socio = NuevoSocio(e, cat)
        ' The service is attached to the member through servicios_socios.
        Dim serv = Row("servicios", "id_servicios", Nothing, "descripcion", "J12 SEPELIO Y SERVICIO DE SALA VELATORIA", "importe", 120D, "porcentaje", 1.5D, "id_cuentas", 0)
        Row("servicios_socios", "id_socio", socio, "id_servicios", serv)
        Dim adapter As New ReportesDataSetTableAdapters.DatosSocioTableAdapter()
        Dim t As New ReportesDataSet.DatosSocioDataTable()

        ' dni equals the entity id, so CInt(e) is the DNI.
        adapter.FillByDNI(t, CInt(e))
        Dim r = t.Cast(Of ReportesDataSet.DatosSocioRow)().Single()
        Assert.Equal("J12 SOCIO", r.nya)
        Assert.Equal(CUInt(e), r.dni)
        Assert.Equal("J12 ACTIVO DE LA CATEGORIA GENERAL", r.descripcion)
        ' descripcion holds the category and descripcion1 the service.
        Assert.Equal("J12 SEPELIO Y SERVICIO DE SALA VELATORIA", r.descripcion1)
        Assert.Equal(120D, r.importe)
        Assert.Equal(1.5D, r.porcentaje)
        Assert.Equal("J12 APOSTOLES", r.nombre)
        Assert.Equal(3300US, r.cp)
        Assert.Equal("ARGENTINA", r.nom_pais)
        ' Both sides are converted to Long because the legajo column type differs from what Exec
        ' returns.
        Assert.Equal(CLng(Exec("SELECT legajo FROM socios WHERE id_socio = ?p0", socio)), CLng(r.legajo))
        Assert.Equal("DOCENTE", r.cargo)
        Assert.Equal("N", r.bloqueado)
        adapter.Fill(t)
        Assert.Contains(t.Cast(Of ReportesDataSet.DatosSocioRow)(), Function(x) x.dni = e)
    End Sub

    ''' <summary>
    ''' Entries of one aid and of the next aid id are booked on the same account and op_int.
    ''' FillByAyuda must keep only the first aid, ordered by due date.
    ''' </summary>
    <Fact>
    Public Sub EstadoAyEconomica_JournalOfOneAid()
        Dim suc = Me.Suc()
        Dim e = Ent("J12 DEUDOR")
        Dim c = Cuenta("J12 AYUDAS", 11320000)
        Dim d = Row("detalles", "id_detalle", Nothing, "descripcion", "J12 CUOTA AYUDA")
        ' Mod 30000 + 1 keeps the aid id between 1 and 30000, so ayuda + 1 still fits a Short.
        Dim ayuda = CShort(NewKey() Mod 30000 + 1)
        Dim op = NewKey()
        ' The later due date is inserted first, so the ascending order checked below comes from
        ' the adapter, not from insertion order.
        For Each v In {#8/10/2042#, #7/10/2042#}
            Dim l = Diario(suc, c, e, v, 100D, 0D, "id_ayu_eco", ayuda, "id_detalle", d)
            ' Both entries are linked to the same op_int number.
            Row("op_int", "id_diario", l, "id_op_int", op, "id_suc", suc)
        Next
        ' Same account, op and detail but the next aid id: FillByAyuda must leave it out, while
        ' Fill counts it.
        Dim otra = Diario(suc, c, e, #7/1/2042#, 5D, 0D, "id_ayu_eco", ayuda + 1, "id_detalle", d)
        Row("op_int", "id_diario", otra, "id_op_int", op, "id_suc", suc)
        Dim adapter As New ReportesDataSetTableAdapters.EstadoAyEconomicaTableAdapter()
        Dim t As New ReportesDataSet.EstadoAyEconomicaDataTable()

        adapter.FillByAyuda(t, ayuda)
        Dim rows = t.Cast(Of ReportesDataSet.EstadoAyEconomicaRow)().Where(Function(x) x.nya = "J12 DEUDOR").ToList()
        Assert.Equal({#7/10/2042#, #8/10/2042#}, rows.Select(Function(x) x.vencimiento))
        Assert.All(rows, Sub(x)
                             Assert.Equal(CUInt(op), x.id_op_int)
                             Assert.Equal(CUInt(c), x.id_cuentas)
                             Assert.Equal("J12 AYUDAS", x.descripcion)
                             Assert.Equal("J12 CUOTA AYUDA", x.descripcion1)
                             Assert.Equal(100D, x.debe)
                             Assert.Equal(0D, x.haber)
                         End Sub)
        adapter.Fill(t)
        ' Fill lists all three entries on account c.
        Assert.Equal(3, t.Cast(Of ReportesDataSet.EstadoAyEconomicaRow)().Count(Function(x) x.id_cuentas = c))
    End Sub

    ''' <summary>
    ''' A member of a category has one February debt and an earlier partly paid entry. The report
    ''' lists the month's debts followed by the previous balance.
    ''' </summary>
    <Fact>
    Public Sub EstadoCateg_DebtsOfACategoryWithPreviousBalance()
        Dim suc = Me.Suc()
        Dim cat = Row("cat_socio", "id_cat_afiliados", Nothing, "descripcion", "J12 JUBILADO")
        Dim e = Ent("J12 JUBILADA")
        NuevoSocio(e, cat)
        Dim c = Cuenta("J12 CUOTA SOCIAL", 11320000)
        Dim comp = "J12-" & NewKey()
        Diario(suc, c, e, #2/10/2042#, 100D, 0D, "comprobante", comp, "cuota", 3, "nro_cuotas", 12)
        ' An entry before the range, with 80 debe and 30 haber, feeds the previous balance.
        Diario(suc, c, e, #1/10/2042#, 80D, 30D)
        Dim adapter As New ReportesDataSetTableAdapters.EstadoCategTableAdapter()
        Dim t As New ReportesDataSet.EstadoCategDataTable()

        adapter.FillByVencimCateg(t, #2/1/2042#, #2/28/2042#, CInt(cat))
        ' The month's debt comes first and SALDO ANTERIOR follows it.
        Assert.Equal({"J12 CUOTA SOCIAL", "SALDO ANTERIOR"}, t.Cast(Of ReportesDataSet.EstadoCategRow)().Select(Function(x) x.descripcion))
        Dim r = t(0)
        Assert.Equal("J12 JUBILADO", r.categoria)
        Assert.Equal("J12 JUBILADA", r.nya)
        Assert.Equal(CUInt(e), r.dni)
        Assert.Equal(3US, r.cuota)
        Assert.Equal(12S, r.nro_cuotas)
        Assert.Equal(100D, r.total)
        Assert.Equal(#2/10/2042#, r.vencimiento)
        Assert.Equal(comp, r.comprobante)
        Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), r.sucursal)
        ' The previous balance is 80 - 30 = 50, dated today.
        Assert.Equal(50D, t(1).total)
        Assert.Equal(Date.Today, t(1).vencimiento)

        ' Fill lists the debts booked at the head office, branch 0.
        If Exec("SELECT COUNT(*) FROM sucursales WHERE id_suc = 0").ToString() = "0" Then
            ' NO_AUTO_VALUE_ON_ZERO makes MySQL store 0 in an auto-increment column instead of
            ' generating a new id.
            Exec("SET SESSION sql_mode = CONCAT(@@sql_mode, ',NO_AUTO_VALUE_ON_ZERO'); INSERT INTO sucursales (id_suc, sucursal) VALUES (0, 'CENTRAL')")
            ' The undo is registered only when this test created the head office row.
            undo.Add(Sub() Exec("DELETE FROM sucursales WHERE id_suc = 0"))
        End If
        Diario(0, c, e, #2/11/2042#, 60D, 0D, "comprobante", comp & "C")
        ' GetData without arguments includes the entry booked at branch 0.
        Assert.Equal(60D, adapter.GetData().Cast(Of ReportesDataSet.EstadoCategRow)().Single(Function(x) x.comprobante = comp & "C").total)
    End Sub

    ''' <summary>
    ''' One member has an aid, an invoice, an order's two instalments and an earlier plain entry.
    ''' The March statement lists them in a fixed order with the operation and cuota data of each
    ''' kind.
    ''' </summary>
    <Fact>
    Public Sub EstadoDeCuenta_StatementOfAMember()
        Dim suc = Me.Suc()
        Dim e = Ent("J12 ASOCIADA")
        ' The dni is read back and passed to FillBy as it came from Exec.
        Dim dni = Exec("SELECT dni FROM entidad WHERE id_entidad = ?p0", e)
        Dim c = Cuenta("J12 DEUDORES", 11320000)
        ' The aid has 6 cuotas, which its statement row reports.
        Dim ayuda = Row("ayu_econo", "id_ayu_eco", Nothing, "id_suc", suc, "fecha_p", #2/20/2042#, "nro_cuota", 6, "id_t_ayu_eco", 1, "importe", 1200D)
        Diario(suc, c, e, #3/10/2042#, 200D, 0D, "id_ayu_eco", ayuda, "cuota", 1)
        Dim d = Row("detalles", "id_detalle", Nothing, "descripcion", "J12 OPTICA")
        Dim nro = NroFactura(3).Nro
        Dim f = Factura(nro, #2/25/2042#, e, "VENTA", 3)
        Diario(suc, c, e, #3/15/2042#, 90D, 0D, "id_factura", f, "id_detalle", d, "cuota", 1)
        ' An unlinked entry before March becomes SALDO ANTERIOR with 70.
        Diario(suc, c, e, #1/10/2042#, 70D, 0D)
        Dim prov = Proveedor("J12 ZAPATERIA", Ent("J12 ZAPATERIA SRL"))
        Dim oc = Row("ordencompra", "id_op", Nothing, "nro_orden", NewKey(), "fecha", #2/1/2042#, "vencimiento", #3/20/2042#, "cuota", 1,
                     "nro_cuotas", 4, "total", 400D, "id_suc", suc, "id_prov", prov, "id_entidad", e)
        ' Instalments 1 and 2 of the order, 100 each.
        Diario(suc, c, e, #3/20/2042#, 100D, 0D, "id_op", oc, "cuota", 1)
        Diario(suc, c, e, #3/25/2042#, 100D, 0D, "id_op", oc, "cuota", 2)
        Dim adapter As New ReportesDataSetTableAdapters.EstadoDeCuentaTableAdapter()
        Dim t As New ReportesDataSet.EstadoDeCuentaDataTable()

        adapter.FillBy(t, #3/1/2042#, #3/31/2042#, dni)
        ' Order of rows: previous balance, the aid entry (shown as "LIBRARIUM"), the invoice entry
        ' named by its detail, then both order instalments named by the supplier.
        Assert.Equal({"SALDO ANTERIOR", "LIBRARIUM", "J12 OPTICA", "J12 ZAPATERIA", "J12 ZAPATERIA"}, t.Cast(Of ReportesDataSet.EstadoDeCuentaRow)().Select(Function(x) x.descripcion))
        Assert.Equal({70D, 200D, 90D, 100D, 100D}, t.Cast(Of ReportesDataSet.EstadoDeCuentaRow)().Select(Function(x) x.importe))
        Assert.Equal(2US, t(4).cuota)
        ' The previous balance row carries no due date, operation or cuota count.
        Assert.True(t(0).IsNull("vencimiento") AndAlso t(0).IsNull("oper") AndAlso t(0).IsNull("cuotas"))
        ' The aid row's oper is the aid id as text and its cuotas come from ayu_econo. The invoice
        ' row shows the invoice number and the invoice's cuotas; order rows show the order's
        ' nro_cuotas.
        Assert.Equal(CStr(ayuda), t(1).oper)
        Assert.Equal(6US, t(1).cuotas)
        Assert.Equal(#3/10/2042#, t(1).vencimiento)
        Assert.Equal(nro, t(2).oper)
        Assert.Equal(3US, t(2).cuotas)
        Assert.Equal(4US, t(3).cuotas)
        Assert.All(t.Cast(Of ReportesDataSet.EstadoDeCuentaRow)().Skip(1).Take(3), Sub(x)
                                  Assert.Equal("J12 ASOCIADA", x.nya)
                                  Assert.Equal(1US, x.cuota)
                                  Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), x.delegacion)
                              End Sub)

        ' The first unfiltered row for this dni is an order instalment, whose oper is empty.
        Dim r = adapter.GetData().Cast(Of ReportesDataSet.EstadoDeCuentaRow)().First(Function(x) x.dni = CUInt(dni))
        Assert.Equal("J12 ZAPATERIA", r.descripcion)
        Assert.Equal("", r.oper)
        Assert.Equal(100D, r.importe)
        Assert.Equal(4US, r.cuotas)
    End Sub

    ''' <summary>
    ''' Three subsidies of one type are booked, one of them partly paid. The date fills return them
    ''' all, only pending ones, or only paid ones.
    ''' </summary>
    <Fact>
    Public Sub EstadoSubsidios_PendingAndPaidSubsidies()
        Dim suc = Me.Suc()
        ' The type's own account gets acobrar pointing at this receivable account, which carries
        ' the entries.
        Dim cobrar = Cuenta("J12 SUBSIDIOS A COBRAR", 11320000)
        Dim tipo = Row("tipos_subsidios", "id_tipo_sub", Nothing, "descripcion", "J12 NACIMIENTO", "importe", 500D,
                       "id_cuentas", Cuenta("J12 SUBSIDIO NACIMIENTO", 0, cobrar))
        ' Both members share a name, so rows are told apart by dni.
        Dim socios As New List(Of Long) From {Ent("J12 PADRE"), Ent("J12 PADRE")}
        ' The first member has two children, each with a subsidy of its own on the same account: one pending, one paid.
        For Each b In {(socios(0), "J12 BEBE", 200D), (socios(1), "J12 BEBE", 300D), (socios(0), "J12 BEBA", 300D)}
            Dim socio = b.Item1, hijo = Ent(b.Item2)
            Row("familiar", "id_entidad", hijo, "parentesco", socio, "tip_parentesco", "HIJO")
            Dim s = Row("subsidios", "id_subsidios", Nothing, "fecha_presentacion", #9/5/2042#, "observaciones", "J12", "id_tipo_sub", tipo,
                        "id_entidad", hijo, "parentesco", socio)
            ' Every subsidy is charged 300. The credit below uses the tuple's amount: 200 leaves
            ' 100 pending on the first BEBE, and 300 settles the other two.
            Diario(suc, cobrar, socio, #9/5/2042#, 300D, 0D, "id_subsidios", s)
            Diario(suc, cobrar, socio, #9/6/2042#, 0D, b.Item3, "id_subsidios", s)
        Next
        ' The expected full list is member 0 twice and member 1 once, sorted.
        Dim todos = socios.Append(socios(0)).OrderBy(Function(x) x).ToList()
        Dim adapter As New ReportesDataSetTableAdapters.EstadoSubsidiosTableAdapter()
        Dim t As New ReportesDataSet.EstadoSubsidiosDataTable()
        ' The lambda reads t at each call, so after every fill it yields the sorted dnis of this
        ' test's members in that fill.
        Dim mine = Function() t.Cast(Of ReportesDataSet.EstadoSubsidiosRow)().Where(Function(x) socios.Contains(x.dni)).Select(Function(x) CLng(x.dni)).OrderBy(Function(x) x).ToList()

        adapter.FillByFechas(t, #9/1/2042#, #9/30/2042#)
        Assert.Equal(todos, mine())
        ' Both dni and beneficiary are needed, because two children are named J12 BEBE.
        Dim r = t.Cast(Of ReportesDataSet.EstadoSubsidiosRow)().Single(Function(x) x.dni = socios(0) AndAlso x.beneficiario = "J12 BEBE")
        Assert.Equal("J12 PADRE", r.asociado)
        Assert.Equal("HIJO", r.tip_parentesco)
        Assert.Equal("J12 BEBE", r.beneficiario)
        Assert.Equal(#9/5/2042#, r.fecha_presentacion)
        Assert.Equal("J12 NACIMIENTO", r.descripcion)
        ' Per subsidy, debe is the 300 charged and haber the 200 paid.
        Assert.Equal(300D, r.debe)
        Assert.Equal(200D, r.haber)
        Assert.Equal("J12", r.observaciones)
        ' Pending returns only the partly paid subsidy.
        adapter.FillByFechas_Pendientes(t, #9/1/2042#, #9/30/2042#)
        Assert.Equal({socios(0)}, mine())
        Assert.Equal(300D, t.Cast(Of ReportesDataSet.EstadoSubsidiosRow)().Single(Function(x) x.dni = socios(0)).debe)
        ' Paid returns the two settled subsidies, one per member.
        adapter.FillByFechasPagado(t, #9/1/2042#, #9/30/2042#)
        Assert.Equal(socios.OrderBy(Function(x) x), mine())
        ' October is after every presentation date, so nothing of this test appears.
        adapter.FillByFechas(t, #10/1/2042#, #10/30/2042#)
        Assert.Empty(mine())
        adapter.Fill(t)
        Assert.Equal(todos, mine())
    End Sub

    ''' <summary>
    ''' A product's label row pairs it with itself, with Code 128 barcodes and a fixed price.
    ''' FillByPrueba is checked against ids 1 to 7.
    ''' </summary>
    <Fact>
    Public Sub Etiqueta_LabelsWithBarcodes()
        Dim cod = "779" & NewKey()
        Dim prod = Row("productos", "id_prod", Nothing, "descrip", "J12 MATE", "marca", "CRIOLLO", "cod_bar", cod, "codigo", 0)
        Dim adapter As New ReportesDataSetTableAdapters.EtiquetaTableAdapter()
        ' GetData pairs products into two-column labels; the filter picks the row where this
        ' product sits in both halves.
        Dim r = adapter.GetData().Cast(Of ReportesDataSet.EtiquetaRow)().Single(Function(x) x.cod_bar = cod AndAlso x.cod_bar2 = cod)
        Assert.Equal("J12 MATE", r.descrip)
        Assert.Equal("CRIOLLO", r.marca2)
        Assert.Equal(C128(cod), r.barras)
        Assert.Equal(C128(cod), r.barras2)
        ' The price is a constant the report returns, not a value from productos.
        Assert.Equal(123123.23D, r.precio)

        ' FillByPrueba pairs the products numbered 1 to 7 only.
        Dim libre = Exec("SELECT MIN(n) FROM (SELECT 1 n UNION SELECT 2 UNION SELECT 3 UNION SELECT 4 UNION SELECT 5 UNION SELECT 6 UNION SELECT 7) k WHERE n NOT IN (SELECT id_prod FROM productos)")
        Dim t As New ReportesDataSet.EtiquetaDataTable()
        ' Inserts a product at that free id with an explicit key, so Row's undo removes it.
        If Not IsDBNull(libre) Then Row("productos", "id_prod", libre, "descrip", "J12 BOMBILLA", "marca", "X", "cod_bar", cod & "7", "codigo", 0)
        adapter.FillByPrueba(t)
        ' This test's own product appears only when its auto-assigned id is below 8.
        Assert.Equal(prod < 8, t.Cast(Of ReportesDataSet.EtiquetaRow)().Any(Function(x) x.cod_bar = cod))
        If Not IsDBNull(libre) Then Assert.Equal(C128(cod & "7"), t.Cast(Of ReportesDataSet.EtiquetaRow)().First(Function(x) x.cod_bar = cod & "7").barras)
    End Sub

    ''' <summary>
    ''' A two-line sale is looked up by the number part of its invoice number. Line and customer
    ''' columns are checked.
    ''' </summary>
    <Fact>
    Public Sub Fac_InvoiceLinesByNumber()
        Dim e = Ent("J12 COMPRADOR")
        NuevoSocio(e)
        Dim n = NroFactura(4)
        Dim f = Factura(n.Nro, #6/2/2042#, e, "VENTA", 2)
        Linea(f, "J12 HELADERA", 900D, 1)
        Linea(f, "J12 FLETE", 50D, 2)
        Dim adapter As New ReportesDataSetTableAdapters.FacTableAdapter()
        Dim t As New ReportesDataSet.FacDataTable()

        ' FillByFactura takes only the eight-digit number part, as unsigned.
        adapter.FillByFactura(t, CUInt(n.Num))
        ' The rows are filtered by entity because invoices of other branches can share the number
        ' part.
        Dim rows = t.Cast(Of ReportesDataSet.FacRow)().Where(Function(x) x.id_entidad = e).OrderBy(Function(x) x.descripcion).ToList()
        Assert.Equal({"J12 FLETE", "J12 HELADERA"}, rows.Select(Function(x) x.descripcion))
        Assert.Equal({50D, 900D}, rows.Select(Function(x) x.precio_u))
        ' cant comes back as Byte.
        Assert.Equal({CByte(2), CByte(1)}, rows.Select(Function(x) x.cant))
        Dim r = rows(0)
        Assert.Equal(n.Nro, r.nro_factura)
        Assert.Equal(#6/2/2042#, r.fecha)
        Assert.Equal("CONTADO", r.contado)
        Assert.Equal(CByte(2), r.cuotas)
        Assert.Equal("VENTA", r.tipofact)
        Assert.Equal("J12 COMPRADOR", r.nya)
        Assert.Equal(CUInt(e), r.dni)
        Assert.Equal("DNI", r.tipo_doc)
        Assert.Equal(2, adapter.GetData().Cast(Of ReportesDataSet.FacRow)().Count(Function(x) x.id_entidad = e))
    End Sub

    ''' <summary>
    ''' A sale is looked up by number and branch, with a barcode only on the line tied to a stock
    ''' unit. A purchase is looked up by number and supplier legajo.
    ''' </summary>
    <Fact>
    Public Sub Factura_SaleByBranchAndNumberPurchaseBySupplier()
        Dim e = Ent("J12 CLIENTE")
        NuevoSocio(e)
        Dim n = NroFactura(7)
        Dim f = Factura(n.Nro, #6/3/2042#, e, "VENTA")
        Dim l1 = Linea(f, "J12 TELEVISOR", 700D, 1)
        Linea(f, "J12 SOPORTE", 30D, 1)
        Dim prod = Row("productos", "id_prod", Nothing, "descrip", "J12 TV", "marca", "X", "cod_bar", "J12" & n.Num, "codigo", 0)
        ' Only the TV line has a stock unit tied to it through id_factura and id_linea, which
        ' supplies its cod_bar.
        Row("productos_stk", "id", Nothing, "costo", 1D, "precio", 700D, "id_prod", prod, "vendido", 1, "id_factura", f, "id_linea", l1)
        Dim adapter As New ReportesDataSetTableAdapters.FacturaTableAdapter()
        Dim t As New ReportesDataSet.FacturaDataTable()

        ' Number and branch are passed as text. The same number with branch "8" finds nothing.
        adapter.FillByFactura(t, CStr(n.Num), "7")
        Assert.Equal({"J12 SOPORTE", "J12 TELEVISOR"}, t.Cast(Of ReportesDataSet.FacturaRow)().Select(Function(x) x.descripcion).OrderBy(Function(x) x))
        Assert.Equal("J12" & n.Num, t.Cast(Of ReportesDataSet.FacturaRow)().Single(Function(x) x.descripcion = "J12 TELEVISOR").cod_bar)
        ' The SOPORTE line has no stock unit, so its cod_bar is null.
        Assert.True(t.Cast(Of ReportesDataSet.FacturaRow)().Single(Function(x) x.descripcion = "J12 SOPORTE").Iscod_barNull())
        Assert.Equal("J12 CLIENTE", t(0).nya)
        adapter.FillByFactura(t, CStr(n.Num), "8")
        Assert.Empty(t.Cast(Of ReportesDataSet.FacturaRow)())

        Dim pe = Ent("J12 DISTRIBUIDORA SA")
        Dim legajo = CInt(Exec("SELECT legajo_prov FROM proveedores WHERE id_prov = ?p0", Proveedor("J12 DISTRIBUIDORA", pe)))
        Dim c = NroFactura(7)
        Linea(Factura(c.Nro, #6/4/2042#, pe, "COMPRA"), "J12 LOTE", 5000D, 1)
        ' The purchase is found by number and legajo. nya then holds the supplier's fnombre, not
        ' the entity's name.
        adapter.FillByFechasprov(t, CStr(c.Num), legajo)
        Dim r = t.Cast(Of ReportesDataSet.FacturaRow)().Single()
        Assert.Equal("J12 DISTRIBUIDORA", r.nya)
        Assert.Equal("COMPRA", r.tipofact)
        Assert.Equal(5000D, r.precio_u)
        ' GetData returns both lines of the sale for the customer.
        Assert.Equal(2, adapter.GetData().Cast(Of ReportesDataSet.FacturaRow)().Count(Function(x) x.id_entidad = e))
    End Sub

    ''' <summary>
    ''' A medicine with two stock units and two same-day sales. Both fills list one grouped entry
    ''' and one row per sale.
    ''' </summary>
    <Fact>
    Public Sub FichaMedicamento_StockEntriesAndSalesOfAMedicine()
        Dim suc = Me.Suc()
        Dim reg = NewKey()
        Row("vademecum", "nro_registro", reg, "nombre", "J12 IBUPROFENO", "presentacion", "400 MG X 10", "laboratorio", "LAB",
            "precio", 100D, "fecha", #6/1/2042#, "unidades", 10)
        Dim pm = Row("precio_med", "id_precio", Nothing, "nro_registro", reg, "bonificacion", 10D)
        ' Both units share a price and an entry day, so they group into one entry row.
        Dim stock = {Row("stockmedicamentos", "id_stock_med", Nothing, "id_precio", pm, "id_suc", suc, "fecha_ingr", #10/2/2042#),
                     Row("stockmedicamentos", "id_stock_med", Nothing, "id_precio", pm, "id_suc", suc, "fecha_ingr", #10/2/2042#)}
        Dim n = NroFactura(1).Nro
        Dim f = Factura(n, #10/5/2042#, Ent("J12 PACIENTE"), "VENTA")
        ' Each unit is sold on its own invoice through a line priced 90 or 95.
        Row("medicamentos_vendidos", "id_stock_med", stock(0), "id_factura", f, "id_linea", Linea(f, "J12 IBUPROFENO VENTA", 90D, 1))
        ' A second invoice of the same day is a row of its own, with its number and amount.
        Dim n2 = NroFactura(1).Nro
        Dim f2 = Factura(n2, #10/5/2042#, Ent("J12 PACIENTE"), "VENTA")
        Row("medicamentos_vendidos", "id_stock_med", stock(1), "id_factura", f2, "id_linea", Linea(f2, "J12 IBUPROFENO VENTA", 95D, 1))
        Dim adapter As New ReportesDataSetTableAdapters.FichaMedicamentoTableAdapter()
        Dim t As New ReportesDataSet.FichaMedicamentoDataTable()

        ' Fill and FillByRegistroFechas over October must give the same rows for this branch and
        ' registry.
        For Each fill In {Sub() adapter.Fill(t, CInt(suc), reg), Sub() adapter.FillByRegistroFechas(t, CInt(suc), reg, #10/1/2042#, #10/31/2042#)}
            fill()
            ' Sorting by fecha and then precio fixes the order of the two same-day sales.
            Dim rows = t.Cast(Of ReportesDataSet.FichaMedicamentoRow)().OrderBy(Function(x) x.fecha).ThenBy(Function(x) x.precio).ToArray()
            ' The entry row counts 2 units; each sale is a row of its own with 1.
            Assert.Equal({"Ingreso al Stock", "Venta", "Venta"}, rows.Select(Function(x) x.estado))
            Assert.Equal({#10/2/2042#, #10/5/2042#, #10/5/2042#}, rows.Select(Function(x) x.fecha))
            Assert.Equal({2L, 1L, 1L}, rows.Select(Function(x) x.cant))
            Assert.Equal({"J12 IBUPROFENO 400 MG X 10", "J12 IBUPROFENO VENTA", "J12 IBUPROFENO VENTA"}, rows.Select(Function(x) x.descripcion))
            ' The entry row shows 90, while the vademecum price is 100 with bonificacion 10. Sale
            ' rows show the line prices.
            Assert.Equal({90D, 90D, 95D}, rows.Select(Function(x) x.precio))
            ' The entry row has an empty invoice number.
            Assert.Equal({"", n, n2}, rows.Select(Function(x) x.nro_factura))
        Next
        ' June is before the entry, so the fill is empty.
        adapter.FillByRegistroFechas(t, CInt(suc), reg, #6/1/2042#, #6/30/2042#)
        Assert.Empty(t)
        ' GetData takes the same branch and registry arguments as Fill.
        Assert.Equal(3, adapter.GetData(CInt(suc), reg).Count)
    End Sub

    ''' <summary>
    ''' Two units enter from one purchase and one leaves by sale. The product card lists grouped
    ''' movements with their vouchers, and a date range can cut off the entry.
    ''' </summary>
    <Fact>
    Public Sub FichaProducto_MovementsOfAProduct()
        Dim suc = Me.Suc()
        Dim prod = Row("productos", "id_prod", Nothing, "descrip", "J12 BICICLETA", "marca", "OLMO", "codigo", 0)
        Dim compra = NroFactura(5).Nro, venta = NroFactura(5).Nro
        Dim fc = Factura(compra, #11/1/2042#, Ent("J12 OLMO SA"), "COMPRA")
        Dim fv = Factura(venta, #11/10/2042#, Ent("J12 CICLISTA"), "VENTA")
        Dim units As New List(Of Long)
        For i = 1 To 2
            ' Both units come from the purchase invoice fc.
            Dim u = Row("productos_stk", "id", Nothing, "costo", 500D, "precio", 800D, "id_prod", prod, "id_factura", fc)
            units.Add(u)
            Row("movimientos", "id", u, "fecha", #11/2/2042#, "hora", "09:00", "estado", "INGRESO", "id_suc", suc, "identif_dep", 0)
        Next
        ' Unit 0 leaves on the sale day and is tied to the sale line through vendidos.
        Row("movimientos", "id", units(0), "fecha", #11/10/2042#, "hora", "11:00", "estado", "EGRESO", "id_suc", suc, "identif_dep", 0)
        Row("vendidos", "id", units(0), "id_factura", fv, "id_linea", Linea(fv, "J12 BICICLETA", 800D, 1))
        Dim adapter As New ReportesDataSetTableAdapters.FichaProductoTableAdapter()
        Dim t As New ReportesDataSet.FichaProductoDataTable()

        adapter.FillByFechasProd(t, CInt(prod), #11/1/2042#, #11/30/2042#)
        Assert.Equal({"INGRESO", "EGRESO"}, t.Cast(Of ReportesDataSet.FichaProductoRow)().Select(Function(x) x.estado))
        Assert.Equal({#11/2/2042#, #11/10/2042#}, t.Cast(Of ReportesDataSet.FichaProductoRow)().Select(Function(x) x.fecha))
        ' Entries of the same day and kind collapse into one row with cantidad 2.
        Assert.Equal({2L, 1L}, t.Cast(Of ReportesDataSet.FichaProductoRow)().Select(Function(x) x.cantidad))
        ' The entry voucher is the purchase number; the exit is the sale number prefixed with
        ' "Fc-".
        Assert.Equal({compra, "Fc-" & venta}, t.Cast(Of ReportesDataSet.FichaProductoRow)().Select(Function(x) x.comprobante))
        Assert.All(t.Cast(Of ReportesDataSet.FichaProductoRow)(), Sub(x)
                          Assert.Equal("J12 BICICLETA", x.descrip)
                          Assert.Equal("OLMO", x.marca)
                          Assert.Equal(800D, x.precio)
                          Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), x.sucursal)
                      End Sub)
        ' A range starting after the entry day leaves only the EGRESO row.
        adapter.FillByFechasProd(t, CInt(prod), #11/3/2042#, #11/30/2042#)
        Assert.Equal("EGRESO", t.Cast(Of ReportesDataSet.FichaProductoRow)().Single().estado)
        ' Unfiltered GetData includes the grouped entry row with cantidad 2.
        Assert.Equal(2L, adapter.GetData().Cast(Of ReportesDataSet.FichaProductoRow)().Single(Function(x) x.fecha = #11/2/2042# AndAlso x.descrip = "J12 BICICLETA").cantidad)
    End Sub

    <Fact>
    Public Sub Financiero_FixedStatementOfDni12345678()
        ' The query is fixed to DNI 12345678 and the due dates 2008-06-23 to 2008-08-23.
        Dim e = Exec("SELECT id_entidad FROM entidad WHERE dni = 12345678")
        ' Uses the entity that already has this DNI. Otherwise it creates one with a fresh id,
        ' which undo removes afterwards.
        If e Is Nothing Then e = Row("entidad", "id_entidad", NewKey(), "nya", "J12 FINANCIADO", "dni", 12345678, "id_localidad", 0)
        Dim suc = Me.Suc()
        ' A fresh supplier's legajo is stored in the entries' proveedor column.
        Dim legajo = Exec("SELECT legajo_prov FROM proveedores WHERE id_prov = ?p0", Proveedor("J12 FINANCIERA", Ent("J12 FINANCIERA SA")))
        Dim comp = "J12-" & NewKey()
        ' Capital goes on 11320005 and interest on 11320006, with the same voucher, cuota and
        ' count.
        Diario(suc, 11320005, CLng(e), #7/1/2008#, 100.5D, 0D, "comprobante", comp, "proveedor", legajo, "cuota", 2, "nro_cuotas", 6)
        Diario(suc, 11320006, CLng(e), #7/1/2008#, 10D, 0D, "comprobante", comp, "proveedor", legajo, "cuota", 2, "nro_cuotas", 6)
        ' Both entries merge into one row per voucher: capital 100.5, interes 10, total 110.5.
        Dim r = New ReportesDataSetTableAdapters.FinancieroTableAdapter().GetData().Cast(Of ReportesDataSet.FinancieroRow)().Single(Function(x) x.comprobante1 = comp)
        ' descripcion is the supplier's fnombre, matched through the legajo.
        Assert.Equal("J12 FINANCIERA", r.descripcion)
        Assert.Equal(Texto("SELECT nya FROM entidad WHERE dni = 12345678"), r.nya)
        Assert.Equal(12345678UI, r.dni)
        Assert.Equal(2US, r.cuota)
        Assert.Equal(6S, r.nro_cuotas)
        Assert.Equal(100.5D, r.capital)
        Assert.Equal(10D, r.interes)
        Assert.Equal(110.5D, r.total)
        Assert.Equal(11320005L, r.cuentacap)
        Assert.Equal(11320006L, r.cuentaint)
        Assert.Equal(#7/1/2008#, r.vencimiento)
        Assert.Equal(#7/1/2008#, r.fecha)
        Assert.Equal("A", r.estado)
    End Sub

    ''' <summary>
    ''' A payment order linked to one purchase order and one payment line. GetData describes the
    ''' linked order; both per-order fills return the line.
    ''' </summary>
    <Fact>
    Public Sub LiqOrDePago_PaymentOrderOfPurchaseOrdersAndOfLines()
        Dim suc = Me.Suc()
        Dim pe = Ent("J12 PROVEEDORA")
        Dim prov = Proveedor("J12 OPTICA SRL", pe)
        ' Mod 100000 keeps the order number within five digits, which the D8 format in the pattern
        ' pads to eight.
        Dim nroOrden = NewKey() Mod 100000
        Dim oc = Row("ordencompra", "id_op", Nothing, "nro_orden", nroOrden, "fecha", #12/1/2042#, "vencimiento", #12/10/2042#, "cuota", 1,
                     "nro_cuotas", 3, "total", 450D, "id_suc", suc, "id_prov", prov, "id_entidad", pe)
        Dim nroPago = NewKey()
        Dim op = Row("ordenpago", "id_orden_pago", Nothing, "nro_orden_pago", nroPago, "fecha", #12/15/2042#, "monto", 450D, "retencion", 5D,
                     "adicional", 1D, "id_prov", prov)
        ' This link row ties the payment to the purchase order that GetData describes.
        Row("ordenpago_ordencompra", "id_orden_pago", op, "id_op", oc)
        ' The payment line of 445 is what the per-order fills return.
        Row("ordenpagolinea", "id_orden_pago", op, "descripcion", "J12 HONORARIOS", "fecha", #12/15/2042#, "importe", 445D, "id_cuentas", 0)
        Dim adapter As New ReportesDataSetTableAdapters.LiqOrDePagoTableAdapter()
        Dim t As New ReportesDataSet.LiqOrDePagoDataTable()

        ' GetData rows are keyed by the payment's row id.
        Dim r = adapter.GetData().Cast(Of ReportesDataSet.LiqOrDePagoRow)().Single(Function(x) x.id_orden_pago = op)
        ' The detail text matches "Oper.", three digits, the order number padded to eight, " Cuota
        ' Nro. 003-" and five digits.
        Assert.Matches($"^Oper\.\d{{3}}-{nroOrden:D8} Cuota Nro\. 003-\d{{5}}$", r.detalle)
        Assert.Equal(#12/15/2042#, r.fecha)
        Assert.Equal(450D, r.Total)
        Assert.Equal(5D, r.retencion)
        Assert.Equal(1D, r.adicional)
        Assert.Equal(CUInt(nroOrden), r.nro_orden)
        Assert.Equal(#12/10/2042#, r.vencimiento)
        ' Importe is the order total, while Total is the payment's monto.
        Assert.Equal(450D, r.Importe)
        Assert.Equal("J12 OPTICA SRL", r.Proveedor)
        Assert.Equal("J12 PROVEEDORA", r.nya)

        ' FillByOrdenSucursal takes the payment's row id and FillByOrdenSucursal2 its number. Both
        ' return the payment line, with id_orden_pago holding the number.
        For Each fill In {Sub() adapter.FillByOrdenSucursal(t, CShort(suc), CInt(op)), Sub() adapter.FillByOrdenSucursal2(t, CShort(suc), nroPago)}
            fill()
            r = t.Cast(Of ReportesDataSet.LiqOrDePagoRow)().Single()
            Assert.Equal(CUInt(nroPago), r.id_orden_pago)
            Assert.Equal("J12 HONORARIOS", r.detalle)
            Assert.Equal(445D, r.Importe)
            Assert.Equal(450D, r.Total)
            Assert.Equal(CUShort(suc), r.id_suc)
            Assert.Equal(Texto("SELECT sucursal FROM sucursales WHERE id_suc = ?p0", suc), r.sucursal)
            Assert.Equal(Texto("SELECT dom FROM entidad WHERE id_entidad = ?p0", pe), r.dom)
        Next
    End Sub

    ''' <summary>
    ''' Three entries of a member on one account; only the first is tied to an op_int. The June
    ''' ledger returns two rows and Fill returns only the linked one.
    ''' </summary>
    <Fact>
    Public Sub MAyorPorCuentaIndivYAsoc_LedgerOfAMemberOnAnAccount()
        Dim suc = Me.Suc()
        Dim e = Ent("J12 TITULAR")
        Dim legajo = Exec("SELECT legajo FROM socios WHERE id_socio = ?p0", NuevoSocio(e))
        Dim c = Cuenta("J12 CUOTAS", 11320000)
        Dim op = NewKey()
        ' Only the first entry is linked to an op_int number.
        Row("op_int", "id_diario", Diario(suc, c, e, #6/5/2042#, 100D, 0D), "id_op_int", op, "id_suc", suc)
        Diario(suc, c, e, #6/20/2042#, 0D, 40D)
        ' The August entry falls outside the June range.
        Diario(suc, c, e, #8/1/2042#, 1D, 0D)
        Dim adapter As New ReportesDataSetTableAdapters.MAyorPorCuentaIndivYAsocTableAdapter()
        Dim t As New ReportesDataSet.MAyorPorCuentaIndivYAsocDataTable()

        adapter.FillByEntidadFechaCuenta(t, CInt(e), #6/1/2042#, #6/30/2042#, CInt(c))
        Dim rows = t.Cast(Of ReportesDataSet.MAyorPorCuentaIndivYAsocRow)().OrderBy(Function(x) x.vencimiento).ToList()
        Assert.Equal({100D, 0D}, rows.Select(Function(x) x.debe))
        Assert.Equal({0D, 40D}, rows.Select(Function(x) x.haber))
        Assert.Equal(CUInt(op), rows(0).id_op_int)
        ' The second entry has no link, and its row keeps id_op_int null.
        Assert.True(rows(1).IsNull("id_op_int"))
        Assert.All(rows, Sub(x)
                             Assert.Equal("J12 TITULAR", x.nya)
                             Assert.Equal("J12 CUOTAS", x.descripcion)
                             Assert.Equal(CUInt(e), x.dni)
                             Assert.Equal(CLng(legajo), CLng(x.legajo))
                         End Sub)
        adapter.Fill(t)
        ' Unfiltered Fill returns exactly one row for this entity, the linked entry.
        Assert.Equal(CUInt(op), t.Cast(Of ReportesDataSet.MAyorPorCuentaIndivYAsocRow)().Single(Function(x) x.dni = e).id_op_int)
    End Sub
End Class
