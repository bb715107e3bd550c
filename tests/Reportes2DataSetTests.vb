' Reportes2DataSet: each report's adapter reads rows of the test's own, dated in 2041.
Public Class Reportes2DataSetTests
    Implements IDisposable

    ''' <summary>
    ''' Cleanup queue filled by Add, one delete per inserted row. Dispose runs it last-in first-out,
    ''' so a row added later that points at an earlier key (a journal line at its aid, a reservation
    ''' at its house) is deleted before the row it points at.
    ''' </summary>
    Private ReadOnly undo As New List(Of Action)

    ' INSERT INTO table SET sets (?p0, ?p1... bound to values); the row is deleted by keyCol when the test ends.
    ' Returns the key: values(0) where sets begins with keyCol, else the new auto-increment one.
    Private Function Add(table As String, keyCol As String, sets As String, ParamArray values() As Object) As Integer
        ' Runs the INSERT and SELECT LAST_INSERT_ID() as one batch with the values bound as ?p0,
        ' ?p1 and so on, and takes the result as the new key. For example, Sucursal("AR7") sends
        ' "INSERT INTO sucursales SET sucursal=?p0; SELECT LAST_INSERT_ID()" with ?p0 = "AR7".
        Dim id = CInt(Exec("INSERT INTO " & table & " SET " & sets & "; SELECT LAST_INSERT_ID()", values))
        ' When the caller writes the key itself, the auto-increment id does not name the row, so
        ' values(0) is used instead. The key must be the first assignment, written exactly as
        ' keyCol followed by "=". Cuenta ("id_cuentas=?p0"), the iva row and ecom.ecomalta
        ' ("dni=?p0") rely on this.
        If sets.StartsWith(keyCol & "=") Then id = CInt(values(0))
        ' Each call's id is its own local, so each closure deletes exactly the key it was given.
        ' The delete reuses ?p0 because it is its only parameter.
        undo.Add(Sub() Exec("DELETE FROM " & table & " WHERE " & keyCol & " = ?p0", id))
        Return id
    End Function

    ''' <summary>
    ''' xUnit builds a fresh instance for each test and disposes it afterwards, so every row a test
    ''' adds through Add is gone before the next test runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs in reverse so that dependent rows go first. Rows written by FixedCuenta never reach
        ' this list.
        For i = undo.Count - 1 To 0 Step -1
            undo(i)()
        Next
    End Sub

    ''' <summary>
    ''' The phone is "221-" followed by the dni, which lets the reservation test check telefono
    ''' without storing it. id_localidad is fixed at 0.
    ''' </summary>
    Private Function Entidad(nya As String, dni As UInteger) As Integer
        Return Add("entidad", "id_entidad", "nya=?p0, dni=?p1, tipo_doc='DNI', telefono=?p2, id_localidad=0", nya, dni, "221-" & dni)
    End Function

    ''' <summary>
    ''' Only the name is set. Tests put a unique prefix plus NewKey in it and find their own rows by
    ''' this name or by its prefix.
    ''' </summary>
    Private Function Sucursal(name As String) As Integer
        Return Add("sucursales", "id_suc", "sucursal=?p0", name)
    End Function

    ' An account of the test's own under the parent account madre.
    Private Function Cuenta(madre As Integer) As Integer
        ' Takes the key from NewKey instead of auto-increment, so sets begins with "id_cuentas="
        ' and Add returns it. The description "CTA " followed by the id is what the gastos tests
        ' read back as cuenta or descripcion.
        Dim id = NewKey()
        Return Add("cuentas", "id_cuentas", "id_cuentas=?p0, descripcion=?p1, id_madre=?p2", id, "CTA " & id, madre)
    End Function

    ' An account that the reports name by its number; it stays, as the chart of accounts does.
    Private Shared Sub FixedCuenta(id As Integer, descripcion As String)
        ' INSERT IGNORE keeps any existing row with this number along with its description. No
        ' cleanup is queued, so these accounts persist between runs, which is why Delegaciones
        ' reads descripcion back instead of assuming the text passed here.
        Exec("INSERT IGNORE INTO cuentas SET id_cuentas=?p0, descripcion=?p1", id, descripcion)
    End Sub


    ''' <summary>
    ''' FillBy takes the aid's id and returns one row per installment number, summing debe over that
    ''' installment's journal lines. Each row is joined with the aid's nro_ayuda, nro_cuota and
    ''' importe and with the aid type's interest rate.
    ''' </summary>
    <Fact>
    Public Sub AyudaRefinanciacion_FillBy_OneRowPerInstallmentOfTheAid()
        Dim suc = Sucursal("AR" & NewKey())
        ' Takes no values, so ParamArray is empty and Add falls back to LAST_INSERT_ID for the
        ' key.
        Dim tipo = Add("t_ayu_eco", "id_t_ayu_eco", "descr='REFINANCIACION', porc_int_saldo=2.5, cuenta_c=0, cuenta_i=0")
        Dim nro = "AY" & NewKey()
        Dim ayuda = Add("ayu_econo", "id_ayu_eco", "id_suc=?p0, fecha_p=?p1, nro_cuota=2, id_t_ayu_eco=?p2, importe=1000, nro_ayuda=?p3", suc, #2041-01-10#, tipo, nro)
        Dim comp = "AR" & NewKey()
        ' Tuples are (cuota, vencimiento, debe). Installment 1 gets two lines, 500 and 30, to show
        ' that they merge into one row.
        For Each l In {(1, #2041-02-10#, 500D), (1, #2041-02-10#, 30D), (2, #2041-03-10#, 500D)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=1, fecha=?p1, vencimiento=?p2, debe=?p3, comprobante=?p4, cuota=?p5, id_ayu_eco=?p6",
                suc, #2041-01-10#, l.Item2, l.Item3, comp, l.Item1, ayuda)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.AyudaRefinanciacionTableAdapter()
        Dim table As New Reportes2DataSet.AyudaRefinanciacionDataTable()
        adapter.FillBy(table, ayuda)

        ' Sorted by due date because the test does not rely on the query's order. Installment 1
        ' (02-10) comes first with 500 + 30 = 530, then installment 2 with 500.
        Dim got = Rows(Of Reportes2DataSet.AyudaRefinanciacionRow)(table).OrderBy(Function(r) r.vencimiento).ToList()
        Assert.Equal({530D, 500D}, got.Select(Function(r) r.importeCuo))
        Assert.Equal({#2041-02-10#, #2041-03-10#}, got.Select(Function(r) r.vencimiento))
        Assert.All(got, Sub(r)
                            Assert.Equal(nro, r.nro_ayuda)
                            Assert.Equal(2UI, r.nro_cuota)
                            Assert.Equal(1000D, r.importe)
                            Assert.Equal(2.5D, r.porc_int_saldo)
                        End Sub)
        ' GetData takes no aid filter, yet it still yields two rows for this aid's number, so its
        ' grouping is per installment as well.
        Assert.Equal(2, adapter.GetData().Cast(Of Reportes2DataSet.AyudaRefinanciacionRow)().Where(Function(r) r.nro_ayuda = nro).Count())
    End Sub

    ''' <summary>
    ''' FillByFechas gives one row per aid and entity. Only live aids with journal movements in the
    ''' period appear, and each row carries the balance, the lent amount, the installment count, the
    ''' grant date, the name and the branch.
    ''' </summary>
    <Fact>
    Public Sub AyudasEconomicas_FillByFechas_BalanceOfEachLiveAidInThePeriod()
        Dim suc = Sucursal("AE" & NewKey())
        ' socio and otra sit under different parent accounts. Only lines on socio count toward
        ' total, as the 800 below shows.
        Dim socio = Cuenta(11320000), otra = Cuenta(44000000)
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("AYUDA TEST", dni)
        ' The annulled aid has lines for the same entity. Because Single is applied to this dni,
        ' any row for it would fail the test.
        Dim ayuda = Add("ayu_econo", "id_ayu_eco", "id_suc=?p0, fecha_p=?p1, nro_cuota=3, id_t_ayu_eco=0, importe=1000", suc, #2041-04-05#)
        Dim anulada = Add("ayu_econo", "id_ayu_eco", "id_suc=?p0, fecha_p=?p1, nro_cuota=1, id_t_ayu_eco=0, importe=70, anulado=1", suc, #2041-04-05#)
        For Each l In {(ayuda, socio, #2041-04-05#, 1000D, 0D), (ayuda, socio, #2041-04-20#, 0D, 200D), (ayuda, otra, #2041-04-05#, 5D, 0D),
                       (ayuda, socio, #2041-06-01#, 50D, 0D), (anulada, socio, #2041-04-05#, 70D, 0D)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, id_entidad=?p2, fecha=?p3, vencimiento=?p3, debe=?p4, haber=?p5, id_ayu_eco=?p6",
                suc, l.Item2, ent, l.Item3, l.Item4, l.Item5, l.Item1)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.AyudasEconomicasTableAdapter()
        Dim table As New Reportes2DataSet.AyudasEconomicasDataTable()
        ' Tuples are (aid, account, date, debe, haber), with fecha and vencimiento both set to the
        ' date.
        adapter.FillByFechas(table, #2041-04-01#, #2041-04-30#)

        Dim row = Rows(Of Reportes2DataSet.AyudasEconomicasRow)(table).Single(Function(r) r.dni = dni)
        Assert.Equal(CUInt(ayuda), row.id_ayu_eco)
        ' 800 = 1000 debe on 04-05 − 200 haber on 04-20. The 5 on otra and the 50 dated 06-01,
        ' which is outside April, are not counted.
        Assert.Equal(800D, row.total)
        Assert.Equal(1000D, row.prestado)
        Assert.Equal(CSByte(3), row.nro_cuota)
        Assert.Equal(#2041-04-05#, row.fecha)
        Assert.Equal("AYUDA TEST", row.nya)
        Assert.StartsWith("AE", row.sucursal)
        ' Without the date filter, two rows carry this dni.
        Assert.Equal(2, adapter.GetData().Cast(Of Reportes2DataSet.AyudasEconomicasRow)().Where(Function(r) r.dni = dni).Count())
    End Sub

    ''' <summary>
    ''' FillByReserva returns the single booking, joined with its guest (dni, name, phone) and the
    ''' house's address and phone. An open booking with no departure date still comes back.
    ''' </summary>
    <Fact>
    Public Sub ComprobResSinHabit_FillByReserva_TheBookingWithItsGuestAndHouse()
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("HUESPED TEST", dni)
        Dim casa = Add("casa_docente", "id_casa", "nombre=?p0, dom='CALLE 7 N 123'", "CASA" & NewKey())
        Dim sets = "comprobante=?p0, id_entidad=?p1, id_casa=?p2, fecha_entrada=?p3, fecha_salida=?p4, hora_entrada=?p5, hora_salida=?p6, cant_personas=2"
        Dim turno = Add("reserva", "id_turnos", sets, "R1", ent, casa, #2041-05-01#, #2041-05-03#, #2041-05-01 14:00#, #2041-05-03 10:00#)
        ' fecha_salida is bound to DBNull, so the second booking has no departure. The second fill
        ' checks that its row keeps the null instead of dropping out.
        Dim abierta = Add("reserva", "id_turnos", sets, "R2", ent, casa, #2041-05-10#, DBNull.Value, #2041-05-10 14:00#, #2041-05-10 14:00#)
        Dim adapter As New Reportes2DataSetTableAdapters.ComprobResSinHabitTableAdapter()
        Dim table As New Reportes2DataSet.ComprobResSinHabitDataTable()
        adapter.FillByReserva(table, turno)

        Dim row = Rows(Of Reportes2DataSet.ComprobResSinHabitRow)(table).Single()
        Assert.Equal(CUInt(turno), row.id_turnos)
        Assert.Equal("R1", row.comprobante)
        Assert.Equal(dni, row.dni)
        Assert.Equal("HUESPED TEST", row.nya)
        Assert.Equal("221-" & dni, row.telefono)
        Assert.Equal(#2041-05-03#, row.fecha_salida)
        Assert.Equal(#2041-05-01 14:00#, row.hora_entrada)
        Assert.Equal(2US, row.cant_personas)
        Assert.Equal("CALLE 7 N 123", row.dom_casa)
        ' The house was added without a phone, so tel_casa comes back null.
        Assert.True(row.Istel_casaNull())

        table.Clear()
        adapter.FillByReserva(table, abierta)
        Assert.True(Rows(Of Reportes2DataSet.ComprobResSinHabitRow)(table).Single().Isfecha_salidaNull())
        ' GetData returns both bookings of this guest, the open one included.
        Assert.Equal(2, adapter.GetData().Cast(Of Reportes2DataSet.ComprobResSinHabitRow)().Where(Function(r) r.dni = dni).Count())
    End Sub

    ''' <summary>
    ''' FillByServis returns the service order joined with its invoice (number, customer name) and
    ''' with the invoice line it refers to (descripcion).
    ''' </summary>
    <Fact>
    Public Sub ComprobServis_FillByServis_TheServiceWithItsInvoiceLine()
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("CLIENTE SERVIS", dni)
        Dim fac = Add("facturas", "id_factura", "nro_factura=?p0, tipo='B', fecha=?p1, iva='CF', contado='CONTADO', id_entidad=?p2", "0001-" & dni, #2041-02-01#, ent)
        Dim linea = Add("ln_factura", "id_linea", "id_factura=?p0, descripcion='HELADERA', precio_u=900, cant=1", fac)
        Dim servis = Add("servis", "id_servis", "nro_servis=?p0, fecha=?p1, problema='NO ENFRIA', id_factura=?p2, id_linea=?p3", "S" & dni, #2041-02-20#, fac, linea)
        Dim adapter As New Reportes2DataSetTableAdapters.ComprobServisTableAdapter()
        Dim table As New Reportes2DataSet.ComprobServisDataTable()
        adapter.FillByServis(table, servis)

        Dim row = Rows(Of Reportes2DataSet.ComprobServisRow)(table).Single()
        Assert.Equal("S" & dni, row.nro_servis)
        Assert.Equal(#2041-02-20#, row.fecha)
        Assert.Equal("NO ENFRIA", row.problema)
        ' The service was inserted without nro_serie, so the row reports it as null.
        Assert.True(row.Isnro_serieNull())
        Assert.Equal("0001-" & dni, row.nro_factura)
        Assert.Equal("HELADERA", row.descripcion)
        Assert.Equal("CLIENTE SERVIS", row.nya)
        Assert.Single(adapter.GetData().Cast(Of Reportes2DataSet.ComprobServisRow)().Where(Function(r) r.dni = dni))
    End Sub

    ''' <summary>
    ''' FillBy returns, for each branch and each of the fixed cash accounts, the debe − haber
    ''' balance of lines dated up to the given date. GetData applies no date limit.
    ''' </summary>
    <Fact>
    Public Sub Delegaciones_FillBy_CashBalanceOfEachBranchUpToTheDate()
        FixedCuenta(11110000, "CAJA")
        FixedCuenta(11110001, "BANCO")
        Dim nombre = "DEL" & NewKey()
        Dim suc = Sucursal(nombre)
        ' Tuples are (account, date, debe, haber). The array is built before the loop runs, so
        ' Cuenta(0) is created first; its 9 never shows among this branch's balances.
        For Each l In {(11110000, #2041-01-10#, 500D, 0D), (11110000, #2041-02-10#, 0D, 120D), (11110001, #2041-01-15#, 70D, 0D), (Cuenta(0), #2041-01-15#, 9D, 0D)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, fecha=?p2, vencimiento=?p2, debe=?p3, haber=?p4", suc, l.Item1, l.Item2, l.Item3, l.Item4)
        Next
        ' Read back because FixedCuenta may have left an older description in place.
        Dim caja = CStr(Exec("SELECT descripcion FROM cuentas WHERE id_cuentas = 11110000"))
        Dim banco = CStr(Exec("SELECT descripcion FROM cuentas WHERE id_cuentas = 11110001"))
        Dim adapter As New Reportes2DataSetTableAdapters.DelegacionesTableAdapter()
        Dim table As New Reportes2DataSet.DelegacionesDataTable()
        ' For the cutoff 01-31: CAJA = 500, since the 120 haber on 02-10 is later, and BANCO = 70.
        ' Sorting by saldo puts BANCO first.
        adapter.FillBy(table, #2041-01-31#)

        Dim mine = Rows(Of Reportes2DataSet.DelegacionesRow)(table).Where(Function(r) r.sucursal = nombre).OrderBy(Function(r) r.saldo).ToList()
        Assert.Equal({70D, 500D}, mine.Select(Function(r) r.saldo))
        Assert.Equal({banco, caja}, mine.Select(Function(r) r.descripcion))
        ' With no cutoff, CAJA becomes 500 − 120 = 380.
        Assert.Equal({70D, 380D}, adapter.GetData().Cast(Of Reportes2DataSet.DelegacionesRow)().Where(Function(r) r.sucursal = nombre).Select(Function(r) r.saldo).OrderBy(Function(s) s))
    End Sub

    ''' <summary>
    ''' FillByFechas sums, per member, the ahorro and socio lines with detail 58 whose due date
    ''' falls in the period. The row shows the posting date fecha, not the due date.
    ''' </summary>
    <Fact>
    Public Sub DescXCAhorro_FillByFechas_SavingsDiscountOfEachMemberDueInThePeriod()
        Dim suc = Sucursal("CA" & NewKey())
        Dim ahorro = Cuenta(11420000), socio = Cuenta(11320000)
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("AHORRISTA TEST", dni)
        ' Tuples are (account, vencimiento, debe, haber, detail). Every line is posted on 07-01
        ' with a different due date.
        For Each l In {(ahorro, #2041-07-10#, 300D, 0D, 58), (socio, #2041-07-12#, 0D, 50D, 58), (ahorro, #2041-07-10#, 999D, 0D, 20), (ahorro, #2041-08-10#, 40D, 0D, 58)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, id_entidad=?p2, fecha=?p3, vencimiento=?p4, debe=?p5, haber=?p6, id_detalle=?p7",
                suc, l.Item1, ent, #2041-07-01#, l.Item2, l.Item3, l.Item4, l.Item5)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.Desc_x_CAhorroTableAdapter()
        Dim table As New Reportes2DataSet.Desc_x_CAhorroDataTable()
        adapter.FillByFechas(table, #2041-07-01#, #2041-07-31#)

        Dim row = Rows(Of Reportes2DataSet.Desc_x_CAhorroRow)(table).Single(Function(r) r.dni = dni)
        ' 250 = 300 debe (ahorro, 07-10) − 50 haber (socio, 07-12). The 999 with detail 20 and the
        ' 40 due 08-10 are left out.
        Assert.Equal(250D, row.total)
        Assert.Equal("AHORRISTA TEST", row.nya)
        Assert.Equal(#2041-07-01#, row.fecha)
        ' Unfiltered, all four lines count: 300 + 999 + 40 − 50 = 1289. The detail and date
        ' filters therefore belong to FillByFechas only.
        Assert.Equal(1289D, adapter.GetData().Cast(Of Reportes2DataSet.Desc_x_CAhorroRow)().Single(Function(r) r.dni = dni).total)
    End Sub

    ''' <summary>
    ''' FillByFechas gives one row per branch. The row holds the balance before the period and the
    ''' amount charged to members in it, plus collections split by detail code (20 → ecom, 58 → ch,
    ''' 22 → caja) and the haber of account 52000006 as cuotaSoc.
    ''' </summary>
    <Fact>
    Public Sub Gestion_FillByFechas_WhatEachBranchChargedAndCollectedFromMembers()
        FixedCuenta(52000006, "CUOTA SOCIAL")
        Dim suc = Sucursal("GE" & NewKey())
        Dim deuda = Cuenta(11320000)
        Dim ent = Entidad("SOCIO GESTION", CUInt(NewKey()))
        ' Only ent gets a socios row. otro's 7777 charge appears in none of the sums asserted
        ' below.
        Add("socios", "id_socio", "legajo=?p0, bloqueado='N', id_entidad=?p1, id_cat_afiliados=0", NewKey(), ent)
        Dim otro = Entidad("NO SOCIO", CUInt(NewKey()))
        ' (account, entity, due date, debe, haber, detail, anulado)
        For Each l In {(deuda, ent, #2041-09-10#, 1000D, 0D, 0, 0), (deuda, ent, #2041-09-10#, 0D, 100D, 20, 0), (deuda, ent, #2041-09-10#, 0D, 200D, 58, 0),
                       (deuda, ent, #2041-09-10#, 0D, 300D, 22, 0), (deuda, ent, #2041-09-10#, 0D, 40D, 22, 1), (52000006, ent, #2041-09-10#, 25D, 60D, 0, 0),
                       (deuda, ent, #2041-08-15#, 500D, 120D, 0, 0), (deuda, otro, #2041-09-10#, 7777D, 0D, 0, 0)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, id_entidad=?p2, fecha=?p3, vencimiento=?p3, debe=?p4, haber=?p5, id_detalle=?p6, anulado=?p7",
                suc, l.Item1, l.Item2, l.Item3, l.Item4, l.Item5, l.Item6, l.Item7)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.GestionTableAdapter()
        Dim table As New Reportes2DataSet.GestionDataTable()
        ' Every line here has fecha equal to vencimiento, so the single August line is the one
        ' that falls before the 09-01 to 09-30 period.
        adapter.FillByFechas(table, #2041-09-01#, #2041-09-30#)

        Dim row = Rows(Of Reportes2DataSet.GestionRow)(table).Single(Function(r) r.id_suc = suc)
        ' 380 = the August line's 500 debe − 120 haber, all dated before the period.
        Assert.Equal(380D, row.saldoante)
        Assert.Equal(960D, row.cargado)
        Assert.Equal(100D, row.ecom)
        Assert.Equal(200D, row.ch)
        ' 300 is the detail-22 haber that is not annulled. The 40 with anulado=1 is not included
        ' in caja.
        Assert.Equal(300D, row.caja)
        Assert.Equal(60D, row.cuotaSoc)
        Assert.StartsWith("GE", row.sucursal)
        ' Unfiltered, this branch yields eight rows, one for each journal line inserted.
        Assert.Equal(8, adapter.GetData().Cast(Of Reportes2DataSet.GestionRow)().Where(Function(r) r.id_suc = suc).Count())
    End Sub

    ''' <summary>
    ''' FillByDisponibilidadSuc lists, for one house and date range, the days with departures or
    ''' arrivals. For each day it gives how many rooms leave, arrive, are occupied and remain free
    ''' out of the house's three.
    ''' </summary>
    <Fact>
    Public Sub MovimientoPersonasHoteleria_FillByDisponibilidadSuc_RoomsLeavingArrivingAndFreePerDay()
        Dim ent = Entidad("HUESPED MOV", CUInt(NewKey()))
        Dim casa = Add("casa_docente", "id_casa", "nombre=?p0, dom='CALLE 1'", "CASA" & NewKey())
        For Each nro In {"1", "2", "3"}
            Add("habitaciones", "id_habitaciones", "nro_hab=?p0, piso=1, camas=2, id_casa=?p1", nro, casa)
        Next
        ' hora_entrada and hora_salida reuse ?p2 and ?p3, so the times equal the dates. activa and
        ' cancelado are bound last.
        Dim sets = "id_entidad=?p0, id_casa=?p1, fecha_entrada=?p2, fecha_salida=?p3, hora_entrada=?p2, hora_salida=?p3, cant_personas=1, activa=?p4, cancelado=?p5"
        Add("reserva", "id_turnos", sets, ent, casa, #2041-03-01#, #2041-03-05#, 1, 0)
        Add("reserva", "id_turnos", sets, ent, casa, #2041-03-03#, #2041-03-06#, 0, 0)
        ' A cancelled stay from 03-03 to 03-04. No row comes back for 03-04, and the 03-03 arrival
        ' count stays at 1.
        Add("reserva", "id_turnos", sets, ent, casa, #2041-03-03#, #2041-03-04#, 0, 1)
        Dim adapter As New Reportes2DataSetTableAdapters.MovimientoPersonasHoteleriaTableAdapter()
        Dim table As New Reportes2DataSet.MovimientoPersonasHoteleriaDataTable()
        adapter.FillByDisponibilidadSuc(table, #2041-03-01#, #2041-03-10#, CUInt(casa))

        Dim got = Rows(Of Reportes2DataSet.MovimientoPersonasHoteleriaRow)(table)
        ' Only 03-03 and 03-05 come back, in that order; 03-01 and 03-06 get no row even though
        ' stays start or end then. On 03-03 one room arrives, one is occupied and one is free; on
        ' 03-05 one leaves and all three are free.
        Assert.Equal({#2041-03-03#, #2041-03-05#}, got.Select(Function(r) r.fecha))
        Assert.Equal({0L, 1L}, got.Select(Function(r) r.salen))
        Assert.Equal({1L, 0L}, got.Select(Function(r) r.entran))
        Assert.Equal({1L, 3L}, got.Select(Function(r) r.disponibilidad))
        Assert.Equal({1L, 1L}, got.Select(Function(r) r.ocupadas))
        ' Without parameters, three rows fall in March 2041.
        Assert.Equal(3, adapter.GetData().Cast(Of Reportes2DataSet.MovimientoPersonasHoteleriaRow)().Where(Function(r) r.fecha.Year = 2041 AndAlso r.fecha.Month = 3).Count())
    End Sub

    ''' <summary>
    ''' The test sets only fecha on the purchase. GetData has no parameters, so the row is found by
    ''' that date.
    ''' </summary>
    <Fact>
    Public Sub NewEstadoCuenta_GetData_OneRowPerPackagePurchase()
        Add("adquiere_paquete", "id_adquiere", "fecha=?p0", #2041-10-10#)
        ' estado, vencimiento and total are not inserted by the test, so the asserted values come
        ' from the adapter's query.
        Dim row = New Reportes2DataSetTableAdapters.NewEstadoCuentaTableAdapter().GetData().Cast(Of Reportes2DataSet.NewEstadoCuentaRow)().Single(Function(r) r.fecha = #2041-10-10#)
        Assert.Equal("A", row.estado)
        Assert.Equal(#2041-10-10#, row.vencimiento)
        Assert.Equal(32423.232D, row.total)
    End Sub

    ''' <summary>
    ''' FillBy returns the lines of one receipt, joined with its number, date and payer's dni.
    ''' Descriptions come back in upper case.
    ''' </summary>
    <Fact>
    Public Sub OpRefinanciadas_FillBy_TheLinesOfTheReceipt()
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("SOCIO REFI", dni)
        Dim recibo = Add("recibos", "id_recibo", "num_recibo=?p0, fecha=?p1, id_entidad=?p2", "R" & dni, #2041-06-02#, ent)
        Dim otro = Add("recibos", "id_recibo", "num_recibo=?p0, fecha=?p1, id_entidad=?p2", "Q" & dni, #2041-06-02#, ent)
        For Each l In {(recibo, "cuota 1 refinanciada", 100D), (recibo, "cuota 2 refinanciada", 150D), (otro, "otra", 9D)}
            Add("recibos_lineas", "id_lnrecibos", "id_recibo=?p0, descripcion=?p1, importe=?p2", l.Item1, l.Item2, l.Item3)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.OpRefinanciadasTableAdapter()
        Dim table As New Reportes2DataSet.OpRefinanciadasDataTable()
        ' The lines were stored in lower case, and the 9 on the other receipt must not appear.
        adapter.FillBy(table, CUInt(recibo))

        Dim got = Rows(Of Reportes2DataSet.OpRefinanciadasRow)(table).OrderBy(Function(r) r.importe).ToList()
        ' Sorted by importe, since order is not relied on: "cuota 1" (100) before "cuota 2" (150).
        Assert.Equal({"CUOTA 1 REFINANCIADA", "CUOTA 2 REFINANCIADA"}, got.Select(Function(r) r.descripcion))
        Assert.Equal({100D, 150D}, got.Select(Function(r) r.importe))
        Assert.All(got, Sub(r)
                            Assert.Equal("R" & dni, r.num_recibo)
                            Assert.Equal(CUInt(recibo), r.id_recibo)
                            Assert.Equal(dni, r.dni)
                            Assert.Equal(#2041-06-02#, r.fecha)
                        End Sub)
        ' GetData returns the lines of both of this payer's receipts: 2 + 1 = 3.
        Assert.Equal(3, adapter.GetData().Cast(Of Reportes2DataSet.OpRefinanciadasRow)().Where(Function(r) r.dni = dni).Count())
    End Sub

    ''' <summary>
    ''' FillByFechasLegajo gives one row per order of the supplier with that file number whose order
    ''' date is in the period. FillByOrden gives the lines of one order, and GetData gives every
    ''' line.
    ''' </summary>
    <Fact>
    Public Sub OrdenesPago_FillByFechasLegajoAndFillByOrden_TheSupplierPaymentOrders()
        ' id_iva is written first, so Add returns the NewKey value as the key.
        Dim iva = Add("iva", "id_iva", "id_iva=?p0, descript='RESP. INSCRIPTO'", NewKey())
        Dim legajo = NewKey()
        ' ?p0 is used twice, so the supplier's legajo_prov and id_entidad are both the file
        ' number.
        Dim prov = Add("proveedores", "id_prov", "fnombre='PROVEEDOR OP', legajo_prov=?p0, financiacion='PROPIA', porcentaje=0, id_entidad=?p0, id_iva=?p1", legajo, iva)
        Dim nro = NewKey(), nro2 = NewKey()
        Dim orden = Add("ordenpago", "id_orden_pago", "nro_orden_pago=?p0, fecha=?p1, monto=1000, retencion=20, adicional=5, id_prov=?p2", nro, #2041-11-05#, prov)
        Dim orden2 = Add("ordenpago", "id_orden_pago", "nro_orden_pago=?p0, fecha=?p1, monto=50, id_prov=?p2", nro2, #2041-12-20#, prov)
        For Each l In {(orden, "FACTURA A", 600D), (orden, "FACTURA B", 400D), (orden2, "FACTURA C", 50D)}
            ' Tuples are (order, description, importe). Every line, including orden2's, is dated
            ' 11-05.
            Add("ordenpagolinea", "id_oplinea", "id_orden_pago=?p0, descripcion=?p1, fecha=?p2, importe=?p3, id_cuentas=0", l.Item1, l.Item2, #2041-11-05#, l.Item3)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.OrdenesPagoTableAdapter()
        Dim table As New Reportes2DataSet.OrdenesPagoDataTable()
        ' orden2 is dated 12-20, so it stays out even though its line is dated in November. The
        ' two lines of orden come back as one row.
        adapter.FillByFechasLegajo(table, #2041-11-01#, #2041-11-30#, legajo)

        Dim row = Rows(Of Reportes2DataSet.OrdenesPagoRow)(table).Single()
        Assert.Equal(nro, row.nro_orden_pago)
        Assert.Equal(1000D, row.monto)
        Assert.Equal(20D, row.retencion)
        Assert.Equal(5D, row.adicional)
        Assert.Equal(CUInt(legajo), row.legajo_prov)
        Assert.Equal("PROVEEDOR OP", row.fnombre)
        Assert.Equal("PROPIA", row.financiacion)
        Assert.Equal("RESP. INSCRIPTO", row.descript)

        table.Clear()
        ' Filters by the order number nro, not by the row id returned by Add.
        adapter.FillByOrden(table, nro)
        Assert.Equal({400D, 600D}, Rows(Of Reportes2DataSet.OrdenesPagoRow)(table).Select(Function(r) r.importe).OrderBy(Function(i) i))
        Assert.Equal(3, adapter.GetData().Cast(Of Reportes2DataSet.OrdenesPagoRow)().Where(Function(r) r.legajo_prov = CUInt(legajo)).Count())
    End Sub

    ''' <summary>
    ''' FillByTransferencia returns one transfer joined with its origin branch, its destination
    ''' branch and the destination's town. It also builds a display number from the origin branch
    ''' and the transfer number.
    ''' </summary>
    <Fact>
    Public Sub ReciboDeTranferencia_FillByTransferencia_TheTransferWithItsBranchesAndNumber()
        Dim loc = Add("localidades", "id_localidad", "nombre='VILLA DESTINO', cp=1900, id_provincia=0")
        Dim origen = Sucursal("ORIGEN" & NewKey())
        ' Only the destination branch gets a town, and the row's localidad is that town's name.
        Dim destino = Add("sucursales", "id_suc", "sucursal='DESTINO', id_localidad=?p0", loc)
        Dim transf = Add("transferencia", "id_transferencia", "nro_transferencia=23, fechahora=?p0, importe=1500.75, sucorigen=?p1, sucdestino=?p2", #2041-02-03 10:20#, origen, destino)
        Dim adapter As New Reportes2DataSetTableAdapters.ReciboDeTranferenciaTableAdapter()
        Dim table As New Reportes2DataSet.ReciboDeTranferenciaDataTable()
        adapter.FillByTransferencia(table, transf)

        Dim row = Rows(Of Reportes2DataSet.ReciboDeTranferenciaRow)(table).Single()
        ' The origin id is padded to 4 digits and the number 23 to 8. For example, origin 57 gives
        ' "0057-00000023".
        Assert.Equal(origen.ToString("0000") & "-00000023", row.nro_transferencia)
        Assert.Equal(1500.75D, row.importe)
        Assert.Equal(#2041-02-03 10:20#, row.fechahora)
        Assert.Equal(CUShort(origen), row.sucorigen)
        Assert.StartsWith("ORIGEN", row.origen)
        Assert.Equal("DESTINO", row.destino)
        Assert.Equal("VILLA DESTINO", row.localidad)
        Assert.Single(adapter.GetData().Cast(Of Reportes2DataSet.ReciboDeTranferenciaRow)().Where(Function(r) r.sucorigen = origen))
    End Sub

    ''' <summary>
    ''' FillByTipoRecibo finds the receipt from a type letter and a number rendered as "letter0001-"
    ''' followed by 8 digits. It then returns one row per installment paid with it, showing what was
    ''' paid against what was due.
    ''' </summary>
    <Fact>
    Public Sub Recibos_FillByTipoRecibo_InstallmentsPaidWithTheReceipt()
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("PAGADOR TEST", dni)
        ' Mod 100000000 keeps the number within the 8 digits of the format.
        Dim numero = CUInt(NewKey() Mod 100000000)
        Dim recibo = Add("recibos", "id_recibo", "num_recibo=?p0, fecha=?p1, id_entidad=?p2", "Z0001-" & numero.ToString("00000000"), #2041-04-04#, ent)
        Dim otroTipo = Add("recibos", "id_recibo", "num_recibo=?p0, fecha=?p1, id_entidad=?p2", "Y0001-" & numero.ToString("00000000"), #2041-04-04#, ent)
        Dim comp = "RC" & NewKey()
        ' Tuples are (receipt, cuota, debe, haber), with the due date on the 10th of month 4 +
        ' cuota: cuota 1 falls on 05-10 and cuota 2 on 06-10. The Y receipt shares the number but
        ' not the letter.
        For Each l In {(recibo, 1, 100D, 0D), (recibo, 1, 0D, 250D), (recibo, 2, 0D, 250D), (otroTipo, 3, 0D, 9D)}
            Add("libro_diario", "id_diario", "id_suc=1, id_cuentas=1, id_entidad=?p0, fecha=?p1, vencimiento=?p2, debe=?p3, haber=?p4, comprobante=?p5, proveedor=5, cuota=?p6, nro_cuotas=3, id_recibo=?p7",
                ent, #2041-04-04#, New Date(2041, 4 + l.Item2, 10), l.Item3, l.Item4, comp, l.Item2, l.Item1)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.RecibosTableAdapter()
        Dim table As New Reportes2DataSet.RecibosDataTable()
        adapter.FillByTipoRecibo(table, "Z", numero)

        Dim got = Rows(Of Reportes2DataSet.RecibosRow)(table).OrderBy(Function(r) r.cuota).ToList()
        Assert.Equal({1US, 2US}, got.Select(Function(r) r.cuota))
        ' Installment 1 merges its 100 debe line with its 250 haber line, so pagado is 100 and
        ' importe is 250. Installment 2 has no debe, so pagado is 0.
        Assert.Equal({100D, 0D}, got.Select(Function(r) r.pagado))
        Assert.Equal({250D, 250D}, got.Select(Function(r) r.importe))
        Assert.Equal({#2041-05-10#, #2041-06-10#}, got.Select(Function(r) r.vencimiento))
        Assert.All(got, Sub(r)
                            Assert.Equal("Z0001-" & numero.ToString("00000000"), r.num_recibo)
                            Assert.Equal(dni, r.dni)
                            Assert.Equal(comp, r.comprobante)
                            Assert.Equal(5, r.proveedor)
                            Assert.Equal(3S, r.nro_cuotas)
                        End Sub)
        ' Unfiltered, there are three rows for this dni from four lines, because installment 1
        ' still merges.
        Assert.Equal(3, adapter.GetData().Cast(Of Reportes2DataSet.RecibosRow)().Where(Function(r) r.dni = dni).Count())
    End Sub

    ''' <summary>
    ''' FillByFechas sums per receipt the detail-60 lines in the period as debe − haber, so refunds
    ''' show as negative totals.
    ''' </summary>
    <Fact>
    Public Sub Reintegros_FillByFechas_RefundsOfEachReceiptInThePeriod()
        Dim suc = Sucursal("RE" & NewKey())
        Dim socio = Cuenta(11320000)
        Dim dni = CUInt(NewKey())
        Dim ent = Entidad("REINTEGRO TEST", dni)
        Dim recibo = Add("recibos", "id_recibo", "num_recibo=?p0, fecha=?p1, id_entidad=?p2", "X" & dni, #2041-06-10#, ent)
        ' Tuples are (date, debe, haber, detail), all on the socio account and tied to the one
        ' receipt.
        For Each l In {(#2041-06-10#, 0D, 300D, 60), (#2041-06-11#, 50D, 0D, 60), (#2041-06-10#, 0D, 999D, 58), (#2041-07-10#, 0D, 1D, 60)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, id_entidad=?p2, fecha=?p3, vencimiento=?p3, debe=?p4, haber=?p5, id_detalle=?p6, id_recibo=?p7",
                suc, socio, ent, l.Item1, l.Item2, l.Item3, l.Item4, recibo)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.ReintegrosTableAdapter()
        Dim table As New Reportes2DataSet.ReintegrosDataTable()
        adapter.FillByFechas(table, #2041-06-01#, #2041-06-30#)

        Dim row = Rows(Of Reportes2DataSet.ReintegrosRow)(table).Single(Function(r) r.dni = dni)
        ' −250 = 50 debe − 300 haber, both June and detail 60. The 999 with detail 58 and the 1
        ' dated in July are dropped.
        Assert.Equal(-250D, row.total)
        Assert.Equal(CUInt(recibo), row.id_recibo)
        Assert.Equal("X" & dni, row.num_recibo)
        Assert.Equal(#2041-06-10#, row.fecha)
        Assert.StartsWith("RE", row.sucursal)

        table.Clear()
        adapter.Fill(table)
        ' Fill applies neither filter: 50 − 300 − 999 − 1 = −1250.
        Assert.Equal(-1250D, Rows(Of Reportes2DataSet.ReintegrosRow)(table).Single(Function(r) r.dni = dni).total)
    End Sub

    ''' <summary>
    ''' Four house queries are checked against the same bookings. Arrivals and no-shows on a date
    ''' cover bookings that are not cancelled. Cleaning covers active stays, ordered by room.
    ''' Departures on a date cover bookings that are not cancelled.
    ''' </summary>
    <Fact>
    Public Sub Reservas_ArrivalsCleaningAndDepartures_OfTheHouse()
        Dim ent = Entidad("HUESPED RES", CUInt(NewKey()))
        Dim casa = Add("casa_docente", "id_casa", "nombre=?p0, dom='CALLE 2'", "CASA" & NewKey())
        Dim h101 = Add("habitaciones", "id_habitaciones", "nro_hab='101', piso=1, camas=2, id_casa=?p0", casa)
        Dim h102 = Add("habitaciones", "id_habitaciones", "nro_hab='102', piso=1, camas=2, id_casa=?p0", casa)
        ' hora_entrada and hora_salida both bind ?p3, the arrival date. ?p2 is the room, which can
        ' be DBNull.
        Dim sets = "id_entidad=?p0, id_casa=?p1, id_habitaciones=?p2, fecha_entrada=?p3, fecha_salida=?p4, hora_entrada=?p3, hora_salida=?p3, cant_personas=1, activa=?p5, cancelado=?p6"
        ' A booking with no room that is not active, arriving 05-10. Its cancelled twin on the
        ' next line must not appear in any result.
        Dim llega = Add("reserva", "id_turnos", sets, ent, casa, DBNull.Value, #2041-05-10#, #2041-05-12#, 0, 0)
        Add("reserva", "id_turnos", sets, ent, casa, DBNull.Value, #2041-05-10#, #2041-05-12#, 0, 1)
        Dim en102 = Add("reserva", "id_turnos", sets, ent, casa, h102, #2041-05-08#, #2041-05-12#, 1, 0)
        Dim en101 = Add("reserva", "id_turnos", sets, ent, casa, h101, #2041-05-08#, #2041-05-15#, 1, 0)
        Dim adapter As New Reportes2DataSetTableAdapters.ReservasTableAdapter()
        Dim table As New Reportes2DataSet.ReservasDataTable()
        Dim ids = Function() Rows(Of Reportes2DataSet.ReservasRow)(table).Select(Function(r) CInt(r.id_turnos)).ToArray()

        ' The adapters take the house as Short, so the id is narrowed with CShort.
        adapter.FillByEntradas(table, CShort(casa), #2041-05-10#)
        Assert.Equal({llega}, ids())
        table.Clear()
        adapter.FillByNoShow(table, CShort(casa), #2041-05-10#)
        Assert.Equal({llega}, ids())
        Assert.True(table(0).Isnro_habNull())
        Assert.Equal(0UL, table(0).activa)
        table.Clear()
        ' Only the two active stays come back, in room order 101 then 102, even though en102 was
        ' inserted first.
        adapter.FillByLimpiezaMucamas(table, CShort(casa))
        Assert.Equal({en101, en102}, ids())
        Assert.Equal({"101", "102"}, Rows(Of Reportes2DataSet.ReservasRow)(table).Select(Function(r) r.nro_hab))
        Assert.Equal(1UL, table(0).activa)
        table.Clear()
        ' en102 and the unassigned booking both leave on 05-12, and the rows come back in that
        ' order. en101 leaves on 05-15 and the cancelled copy is excluded.
        adapter.FillBySalidas(table, CShort(casa), #2041-05-12#)
        Assert.Equal({en102, llega}, ids())

        ' Fill is the designer's preview: the arrivals of house 102 on 2009-02-26.
        Dim preview = Add("reserva", "id_turnos", sets, ent, 102, DBNull.Value, #2009-02-26#, #2009-02-28#, 0, 0)
        ' Contains instead of an exact match, because other rows for that house and date may
        ' already be in the database.
        table.Clear()
        adapter.Fill(table)
        Assert.Contains(preview, ids())
    End Sub

    ''' <summary>
    ''' GetData filters by due-date range and a LIKE pattern on respuesta. FillByCompleto takes only
    ''' the date range, so every response comes back. concepto holds the branch id, and the row
    ''' shows that branch's name.
    ''' </summary>
    <Fact>
    Public Sub Ecomalta_FillAndFillByCompleto_DiscountsDueInThePeriod()
        Dim nombre = "EC" & NewKey()
        Dim suc = Sucursal(nombre)
        Dim dni1 = CUInt(NewKey()), dni2 = dni1 + 1UI, dni3 = dni1 + 2UI
        Dim sets = "dni=?p0, concepto=?p1, comprobante='C1', nya='SOCIO ECOM', jurisdiccion=3, entero=120, deci=50, nro_cuotas=6, descripcion='CUOTA', vencimiento=?p2, respuesta=?p3"
        ' dni is written first, so Add returns it and the cleanup deletes by dni. The three dni
        ' values are consecutive.
        Add("ecom.ecomalta", "dni", sets, dni1, suc, #2041-03-05#, "ACEPTADO")
        Add("ecom.ecomalta", "dni", sets, dni2, suc, #2041-03-06#, "RECHAZADO")
        Add("ecom.ecomalta", "dni", sets, dni3, suc, #2041-05-01#, "ACEPTADO")
        Dim adapter As New Reportes2DataSetTableAdapters.ecomaltaTableAdapter()

        ' "ACEP%" matches ACEPTADO but not RECHAZADO, and the 05-01 entry is outside March, so
        ' only dni1 remains.
        Dim row = adapter.GetData(#2041-03-01#, #2041-03-31#, "ACEP%").Cast(Of Reportes2DataSet.ecomaltaRow)().Single(Function(r) r.sucursal = nombre)
        Assert.Equal(dni1, row.dni)
        Assert.Equal(#2041-03-05#, row.fechahora)
        Assert.Equal(#2041-03-05#, row.vencimiento)
        Assert.Equal(CByte(3), row.jurisdiccion)
        Assert.Equal(120UI, row.entero)
        Assert.Equal(50UI, row.deci)
        Assert.Equal(6UI, row.nro_cuotas)
        Assert.Equal("SOCIO ECOM", row.nya)
        Assert.Equal("ACEPTADO", row.respuesta)

        Dim table As New Reportes2DataSet.ecomaltaDataTable()
        ' Without the response filter, both March entries appear in dni order, and the May one is
        ' still excluded.
        adapter.FillByCompleto(table, #2041-03-01#, #2041-03-31#)
        Assert.Equal({dni1, dni2}, Rows(Of Reportes2DataSet.ecomaltaRow)(table).Where(Function(r) r.sucursal = nombre).Select(Function(r) r.dni))
    End Sub

    ''' <summary>
    ''' FillByFechasSucursal returns, for one branch and period, each expense with its journal debe
    ''' − haber, supplier, user and account description. GetData lists journal lines without netting
    ''' them.
    ''' </summary>
    <Fact>
    Public Sub Gastos_FillByFechasSucursal_ExpensesOfTheBranchInThePeriod()
        Dim usuario = Add("usuario", "id_usuario", "usuario='cajero41', id_entidad=0")
        Dim prov = Add("proveedores", "id_prov", "fnombre='LIBRERIA', legajo_prov=?p0, financiacion='PROPIA', porcentaje=0, id_entidad=?p0, id_iva=0", NewKey())
        Dim suc = Sucursal("GA" & NewKey()), otra = Sucursal("GA" & NewKey())
        Dim gasto = Cuenta(44000000)
        Dim comp = "G" & NewKey()
        ' g1 belongs to suc and g2 to otra, but all three journal lines below carry suc. The
        ' filter therefore has to come from the expense's own branch.
        Dim g1 = Add("gastos", "id_gasto", "id_suc=?p0, id_prov=?p1, fecha=?p2, nro_comprobante=?p3, descripcion='RESMAS'", suc, prov, #2041-08-03#, comp)
        Dim g2 = Add("gastos", "id_gasto", "id_suc=?p0, id_prov=?p1, fecha=?p2, nro_comprobante=?p3, descripcion='TONER'", otra, prov, #2041-08-03#, comp)
        For Each l In {(g1, 700D, 0D), (g1, 0D, 100D), (g2, 80D, 0D)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, fecha=?p2, vencimiento=?p2, debe=?p3, haber=?p4, id_gasto=?p5, id_usuario=?p6",
                suc, gasto, #2041-08-03#, l.Item2, l.Item3, l.Item1, usuario)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.gastosTableAdapter()
        Dim table As New Reportes2DataSet.gastosDataTable()
        ' Only g1 is returned. The 80 of g2 is dropped because g2 belongs to otra.
        adapter.FillByFechasSucursal(table, CShort(suc), #2041-08-01#, #2041-08-31#)

        Dim row = Rows(Of Reportes2DataSet.gastosRow)(table).Single()
        ' 600 = 700 debe − 100 haber on g1's two lines.
        Assert.Equal(600D, row.debe)
        Assert.Equal("RESMAS", row.descripcion)
        Assert.Equal(comp, row.nro_comprobante)
        Assert.Equal("LIBRERIA", row.fnombre)
        Assert.Equal("cajero41", row.usuario)
        Assert.Equal("CTA " & gasto, row.cuenta)
        Assert.Equal(#2041-08-03#, row.fecha)
        ' Unfiltered, each line of this voucher comes back with its raw debe: 0, 700 and 80.
        Assert.Equal({0D, 80D, 700D}, adapter.GetData().Cast(Of Reportes2DataSet.gastosRow)().Where(Function(r) r.nro_comprobante = comp).Select(Function(r) r.debe).OrderBy(Function(d) d))
    End Sub

    ''' <summary>
    ''' FillByFechas totals expenses per branch in the period. FillByFechasDeleg splits one branch's
    ''' total by account. GetData totals per account over all dates and branches.
    ''' </summary>
    <Fact>
    Public Sub Gastosbi_ExpensesByMonthBranchAndAccount()
        Dim prov = Add("proveedores", "id_prov", "fnombre='PROV BI', legajo_prov=?p0, financiacion='PROPIA', porcentaje=0, id_entidad=?p0, id_iva=0", NewKey())
        Dim n1 = "BI" & NewKey(), n2 = "BI" & NewKey()
        Dim s1 = Sucursal(n1), s2 = Sucursal(n2)
        Dim c1 = Cuenta(44000000), c2 = Cuenta(44000000)
        Dim g1 = Add("gastos", "id_gasto", "id_suc=?p0, id_prov=?p1, fecha=?p2, nro_comprobante='B1'", s1, prov, #2041-08-03#)
        Dim g2 = Add("gastos", "id_gasto", "id_suc=?p0, id_prov=?p1, fecha=?p2, nro_comprobante='B2'", s2, prov, #2041-08-03#)
        ' Tuples are (expense, branch, account, date, debe, haber). The 09-02 line falls outside
        ' August, and the 30 is a haber on c1.
        For Each l In {(g1, s1, c1, #2041-08-03#, 100D, 0D), (g1, s1, c2, #2041-08-20#, 50D, 0D), (g1, s1, c1, #2041-08-25#, 0D, 30D),
                       (g1, s1, c1, #2041-09-02#, 10D, 0D), (g2, s2, c1, #2041-08-10#, 500D, 0D)}
            Add("libro_diario", "id_diario", "id_suc=?p0, id_cuentas=?p1, fecha=?p2, vencimiento=?p2, debe=?p3, haber=?p4, id_gasto=?p5",
                l.Item2, l.Item3, l.Item4, l.Item5, l.Item6, l.Item1)
        Next
        Dim adapter As New Reportes2DataSetTableAdapters.gastosbiTableAdapter()
        Dim table As New Reportes2DataSet.gastosbiDataTable()
        adapter.FillByFechas(table, #2041-08-01#, #2041-08-31#)
        Dim mine = Rows(Of Reportes2DataSet.gastosbiRow)(table).Where(Function(r) r.sucursal = n1 OrElse r.sucursal = n2).ToList()
        Assert.Equal({n2, n1}, mine.Select(Function(r) r.sucursal))
        ' s1's August total is 100 + 50 − 30 = 120; s2's is 500. The rows come back with n2 first.
        Assert.Equal({500D, 120D}, mine.Select(Function(r) r.monto))

        table.Clear()
        adapter.FillByFechasDeleg(table, CShort(s1), #2041-08-01#, #2041-08-31#)
        Dim deleg = Rows(Of Reportes2DataSet.gastosbiRow)(table).OrderBy(Function(r) r.monto).ToList()
        Assert.Equal({CUInt(c2), CUInt(c1)}, deleg.Select(Function(r) r.cuenta))
        ' By account for s1: c2 = 50 and c1 = 100 − 30 = 70.
        Assert.Equal({50D, 70D}, deleg.Select(Function(r) r.monto))
        Assert.All(deleg, Sub(r) Assert.Equal(CUShort(s1), r.id_suc))

        Dim all = adapter.GetData()
        ' 610 = 100 + 10 + 500, c1's debe over both months and both branches. The 30 haber is not
        ' subtracted here, unlike in the filtered fills.
        Assert.Equal(610D, all.Cast(Of Reportes2DataSet.gastosbiRow)().Single(Function(r) r.cuenta = CUInt(c1)).monto)
        Assert.Equal("CTA " & c2, all.Cast(Of Reportes2DataSet.gastosbiRow)().Single(Function(r) r.cuenta = CUInt(c2)).descripcion)
    End Sub
End Class
