Public Class SubsidiosDSTests
    ' An associate and a child of theirs (familiar: id_entidad = the child, parentesco = the associate),
    ' and a subsidy type whose account's receivable is Cobrar; all removed again on Dispose.
    Private Class Familia
        Implements IDisposable
        ''' <summary>
        ''' Field initializers run before the body of New, so Key and both DNI values are already
        ''' set when the constructor uses them.
        ''' </summary>
        Public ReadOnly Key As Integer = NewKey()
        Public ReadOnly DniTitular As Integer = NewKey()
        Public ReadOnly DniHijo As Integer = NewKey()
        ''' <summary>
        ''' Assigned once in New from the generated ids.
        ''' </summary>
        Public ReadOnly Titular, Hijo, Tipo As Integer
        Public ReadOnly Cuenta As UInteger = CUInt(NewKey())
        Public ReadOnly Cobrar As UInteger = CUInt(NewKey())

        Public Sub New()
            Titular = Entidad("Titular " & Key, DniTitular)
            Hijo = Entidad("Hijo " & Key, DniHijo)
            TestDb.Exec("INSERT INTO familiar (id_entidad, parentesco, tip_parentesco) VALUES (?p0, ?p1, 'HIJO')", Hijo, Titular)
            ' Cuenta's acobrar points at Cobrar, and Cobrar's own acobrar is NULL. Both ids are
            ' NewKey values given explicitly.
            TestDb.Exec("INSERT INTO cuentas (id_cuentas, descripcion, acobrar) VALUES (?p0, 'Subsidio', ?p1), (?p1, 'A cobrar', NULL)", Cuenta, Cobrar)
            Tipo = CInt(TestDb.Exec("INSERT INTO tipos_subsidios (descripcion, importe, id_cuentas) VALUES (?p0, 700.50, ?p1); SELECT LAST_INSERT_ID()", "Nacimiento " & Key, Cuenta))
        End Sub

        Private Shared Function Entidad(nya As String, dni As Integer) As Integer
            Return CInt(TestDb.Exec("INSERT INTO entidad (nya, dni, sexo, dom, tipo_doc, estcivil, id_localidad) VALUES (?p0, ?p1, 'F', 'Calle 2', 'DNI', 'CASADO', 1); SELECT LAST_INSERT_ID()", nya, dni))
        End Function

        ''' <summary>
        ''' Every subsidy gets fecha_presentacion 2044-09-01, observaciones 'obs' and number "S"
        ''' &amp; Key, which the tests read back. Passing 1 for anulado marks it cancelled.
        ''' </summary>
        Public Function Subsidio(idEntidad As Integer, parentesco As Integer, Optional anulado As Integer = 0) As Integer
            Return CInt(TestDb.Exec("INSERT INTO subsidios (fecha_presentacion, observaciones, id_tipo_sub, id_entidad, parentesco, nro_subsidio, anulado) VALUES (?p0, 'obs', ?p1, ?p2, ?p3, ?p4, ?p5); SELECT LAST_INSERT_ID()",
                                    #2044-09-01#, Tipo, idEntidad, parentesco, "S" & Key, anulado))
        End Function

        ''' <summary>
        ''' Posts to the Cobrar account, not Cuenta, with Titular as the entity and the same date
        ''' for fecha and vencimiento. SaldosSubsidios sums these debe and haber amounts per
        ''' subsidy.
        ''' </summary>
        Public Sub Asiento(idSubsidio As Integer, debe As Decimal, haber As Decimal)
            TestDb.Exec("INSERT INTO libro_diario (id_suc, id_cuentas, id_entidad, fecha, vencimiento, debe, haber, id_subsidios) VALUES (1, ?p0, ?p1, ?p2, ?p2, ?p3, ?p4, ?p5)",
                        Cobrar, Titular, #2044-09-02#, debe, haber, idSubsidio)
        End Sub

        ''' <summary>
        ''' Referencing rows go first: ledger entries and receipts, then subsidies before their
        ''' type, the type before its account, and familiar before entidad. Subsidies are removed by
        ''' type, which also covers rows the tests insert through adapters with f.Tipo.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            TestDb.Exec("DELETE FROM libro_diario WHERE id_cuentas = ?p0", Cobrar)
            TestDb.Exec("DELETE FROM recibos WHERE id_entidad IN (?p0, ?p1)", Titular, Hijo)
            TestDb.Exec("DELETE FROM subsidios WHERE id_tipo_sub = ?p0", Tipo)
            TestDb.Exec("DELETE FROM tipos_subsidios WHERE id_tipo_sub = ?p0", Tipo)
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas IN (?p0, ?p1)", Cuenta, Cobrar)
            TestDb.Exec("DELETE FROM familiar WHERE id_entidad = ?p0", Hijo)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad IN (?p0, ?p1)", Titular, Hijo)
        End Sub
    End Class

    <Fact>
    Public Sub Subsidios_InsertLastInsertIdAndUpdate()
        Using f As New Familia()
            Dim adapter As New SubsidiosDSTableAdapters.subsidiosTableAdapter()
            Dim id As Long
            ' LAST_INSERT_ID is tracked per MySQL connection. Opening the connection once keeps
            ' Insert and ScalarQueryLastInsertId on the same session, so the scalar returns this
            ' insert's id.
            adapter.Connection.Open()
            Try
                Assert.Equal(1, adapter.Insert(#2044-10-01#, "nacimiento", CUShort(f.Tipo), CUInt(f.Titular), CUInt(f.Hijo), "N" & f.Key))
                id = adapter.ScalarQueryLastInsertId().Value
            Finally
                adapter.Connection.Close()
            End Try

            Dim t = adapter.GetData()
            ' FindByid_subsidios looks the row up by the table's primary key in the filled
            ' DataTable.
            Dim row = t.FindByid_subsidios(CUInt(id))
            Assert.Equal(#2044-10-01#, row.fecha_presentacion)
            Assert.Equal("nacimiento", row.observaciones)
            Assert.Equal(CUShort(f.Tipo), row.id_tipo_sub)
            Assert.Equal(CUInt(f.Titular), row.id_entidad)
            Assert.Equal(CUInt(f.Hijo), row.parentesco)
            Assert.Equal("N" & f.Key, row.nro_subsidio)

            ' Setting a field marks the row Modified, so Update(t) writes back just that one row.
            row.observaciones = "corregido"
            Assert.Equal(1, adapter.Update(t))
            Assert.Equal("corregido", adapter.GetData().FindByid_subsidios(CUInt(id)).observaciones)

            ' This overload updates fecha_presentacion, observaciones and nro_subsidio by id.
            ' Nothing for observaciones stores NULL, as IsobservacionesNull confirms.
            Assert.Equal(1, adapter.Update(#2044-10-05#, Nothing, "M" & f.Key, CShort(id)))
            row = adapter.GetData().FindByid_subsidios(CUInt(id))
            Assert.Equal(#2044-10-05#, row.fecha_presentacion)
            Assert.True(row.IsobservacionesNull())
            Assert.Equal("M" & f.Key, row.nro_subsidio)
        End Using
    End Sub

    <Fact>
    Public Sub Subsidios_ScalarQueryNroSubxCat_NextNumberOfTheCategory()
        Using f As New Familia()
            Dim adapter As New SubsidiosDSTableAdapters.subsidiosTableAdapter()
            ' With no number yet under the prefix "Ж", the next one is "Ж1". This assumes no other
            ' subsidios row uses that prefix.
            Assert.Equal("Ж1", adapter.ScalarQueryNroSubxCat("Ж"))
            For Each nro In {"Ж7", "Ж41", "Ж9"}
                ' The rows carry f.Tipo, so Familia.Dispose deletes them.
                adapter.Insert(#2044-10-01#, Nothing, CUShort(f.Tipo), CUInt(f.Titular), CUInt(f.Hijo), nro)
            Next
            ' The result is the numeric maximum plus one: after Ж7, Ж41 and Ж9 it is Ж42.
            ' Comparing the numbers as text would have picked Ж9 and given Ж10.
            Assert.Equal("Ж42", adapter.ScalarQueryNroSubxCat("Ж"))
        End Using
    End Sub

    <Fact>
    Public Sub Recibocaja_CashReceiptsByNumberDniAndName()
        Using f As New Familia()
            Dim caja = "X" & f.Key
            ' Two receipts for Titular on the same date: cash number "X" & Key for 320.75 and "A"
            ' & Key for 10.
            TestDb.Exec("INSERT INTO recibos (num_recibo, fecha, importe, descripcion, id_entidad) VALUES (?p0, ?p1, 320.75, 'Cuota', ?p2), (?p3, ?p1, 10, 'Otro', ?p2)",
                        caja, #2044-09-15#, f.Titular, "A" & f.Key)
            Dim adapter As New SubsidiosDSTableAdapters.RecibocajaTableAdapter()
            Dim t As New SubsidiosDS.RecibocajaDataTable()
            ' FillBy matches the receipt number and brings the payer's nya from entidad.
            Assert.Equal(1, adapter.FillBy(t, caja))
            Dim row = t(0)
            Assert.Equal("Titular " & f.Key, row.nya)
            Assert.Equal("Cuota", row.descripcion)
            Assert.Equal(#2044-09-15#, row.fecha)
            Assert.Equal(320.75D, row.importe)
            Dim idRecibo = row.id_recibo

            ' Only the cash receipts (numbers starting with X) of the person.
            Assert.Equal(1, adapter.FillByDni(t, f.DniTitular))
            Assert.Equal(caja, t(0).num_recibo)
            Assert.Equal(1, adapter.FillBynombre(t, "Titular " & f.Key))
            Assert.Equal(idRecibo, t(0).id_recibo)
            ' The "A" receipt exists but gets 0 rows, because it is not a cash receipt.
            Assert.Equal(0, adapter.FillBy(t, "A" & f.Key))

            ' FillByLimitado is expected to return between 1 and 100 rows, all with numbers
            ' starting with X.
            adapter.FillByLimitado(t)
            Assert.InRange(t.Count, 1, 100)
            Assert.All(t.Cast(Of SubsidiosDS.RecibocajaRow)(), Sub(r) Assert.StartsWith("X", r.num_recibo))
            ' GetData has no X filter, so both receipt numbers appear.
            Dim todos = adapter.GetData().Cast(Of SubsidiosDS.RecibocajaRow)().Select(Function(r) r.num_recibo).ToList()
            Assert.Contains(caja, todos)
            Assert.Contains("A" & f.Key, todos)
        End Using
    End Sub

    <Fact>
    Public Sub SaldosSubsidios_BalanceOfTheSubsidyReceivable()
        Using f As New Familia()
            Dim s = f.Subsidio(f.Hijo, f.Titular)
            ' A 500 debit and a 200 credit leave an open balance of 300.
            f.Asiento(s, 500D, 0D)
            f.Asiento(s, 0D, 200D)
            Dim adapter As New SubsidiosDSTableAdapters.SaldosSubsidiosTableAdapter()
            Dim t As New SubsidiosDS.SaldosSubsidiosDataTable()
            ' One row per subsidy, joining the associate, the beneficiary and the type. id_cuentas
            ' reports Cuenta, the type's account, although the entries were posted to Cobrar.
            Assert.Equal(1, adapter.FillByDni(t, f.DniTitular))
            Dim row = t(0)
            Assert.Equal(CUInt(f.Titular), row.id_entidad)
            Assert.Equal(CUInt(s), row.id_subsidios)
            Assert.Equal(f.Cuenta, row.id_cuentas)
            Assert.Equal("Titular " & f.Key, row.asociado)
            Assert.Equal(CUInt(f.DniTitular), row.dni)
            Assert.Equal("HIJO", row.tip_parentesco)
            Assert.Equal("Hijo " & f.Key, row.beneficiario)
            Assert.Equal(#2044-09-01#, row.fecha_presentacion)
            Assert.Equal("Nacimiento " & f.Key, row.descripcion)
            Assert.Equal(500D, row.debe)
            Assert.Equal(200D, row.haber)
            Assert.Equal("obs", row.observaciones)
            Assert.Equal("S" & f.Key, row.nro_subsidio)

            ' The second argument matches the type's description, so "Otro" finds nothing.
            Assert.Equal(1, adapter.FillByDniTSub(t, f.DniTitular, "Nacimiento " & f.Key))
            Assert.Equal(0, adapter.FillByDniTSub(t, f.DniTitular, "Otro"))
            adapter.FillByInicial(t)
            ' Summing debe − haber over this subsidy's rows gives 500 − 200 = 300.
            Assert.Equal(300D, t.Cast(Of SubsidiosDS.SaldosSubsidiosRow)().Where(Function(r) r.id_subsidios = CUInt(s)).Sum(Function(r) r.debe - r.haber))
            Assert.Contains(adapter.GetData().Cast(Of SubsidiosDS.SaldosSubsidiosRow)(), Function(r) r.id_subsidios = CUInt(s))
        End Using
    End Sub

    <Fact>
    Public Sub SaldosSubsidios_LeavesOutSettledAndCancelledSubsidies()
        Using f As New Familia()
            ' 500 debit and 500 credit settle this subsidy to zero.
            Dim saldado = f.Subsidio(f.Hijo, f.Titular)
            f.Asiento(saldado, 500D, 0D)
            f.Asiento(saldado, 0D, 500D)
            ' Cancelled, yet left with an open 90 debit.
            Dim anulado = f.Subsidio(f.Hijo, f.Titular, 1)
            f.Asiento(anulado, 90D, 0D)
            Dim adapter As New SubsidiosDSTableAdapters.SaldosSubsidiosTableAdapter()
            Dim t As New SubsidiosDS.SaldosSubsidiosDataTable()
            ' Neither appears: a zero balance and a cancelled subsidy are both left out, whatever
            ' amount is open.
            Assert.Equal(0, adapter.FillByDni(t, f.DniTitular))
            adapter.FillByInicial(t)
            Assert.DoesNotContain(t.Cast(Of SubsidiosDS.SaldosSubsidiosRow)(), Function(r) r.dni = CUInt(f.DniTitular))
        End Using
    End Sub

    <Fact>
    Public Sub Tabla_SubsidiesWithTypeRelativeAndPerson()
        Using f As New Familia()
            Dim s = f.Subsidio(f.Hijo, f.Titular)
            Dim segundo = f.Subsidio(f.Hijo, f.Titular)   ' one person, two subsidies: the person's dni comes twice
            Dim adapter As New SubsidiosDSTableAdapters.TablaTableAdapter()
            Dim t As New SubsidiosDS.TablaDataTable()
            ' FillByNyA matches the beneficiary's name (id_entidad = Hijo) and returns both
            ' subsidies.
            Assert.Equal(2, adapter.FillByNyA(t, "Hijo " & f.Key))
            Dim row = t.Cast(Of SubsidiosDS.TablaRow)().Single(Function(r) r.id_subsidios = CUInt(s))
            Assert.Equal(CUInt(s), row.id_subsidios)
            Assert.Equal(#2044-09-01#, row.fecha_presentacion)
            Assert.Equal(CShort(f.Tipo), row.id_tipo_sub)
            Assert.Equal(CUInt(f.Hijo), row.id_entidad)
            Assert.Equal(CUInt(f.Titular), row.parentesco)
            Assert.Equal("Nacimiento " & f.Key, row.descripcion)
            ' importe is compared as the Double 700.5 here.
            Assert.Equal(700.5, row.importe)
            Assert.Equal("HIJO", row.tip_parentesco)
            Assert.Equal(CUInt(f.DniHijo), row.dni)

            ' Fill has no filter and also supplies the person's nya.
            adapter.Fill(t)
            row = t.Cast(Of SubsidiosDS.TablaRow)().Single(Function(r) r.id_subsidios = CUInt(s))
            Assert.Equal("Hijo " & f.Key, row.nya)
            Assert.Equal("Nacimiento " & f.Key, row.descripcion)
            Assert.Equal("HIJO", row.tip_parentesco)
        End Using
    End Sub

    <Fact>
    Public Sub TodosSubsidios_ByDniNameAndLimit_WithoutCancelled()
        Using f As New Familia()
            ' Here Titular is id_entidad and Hijo is parentesco, the reverse of the other tests.
            ' nya and dni belong to Titular, and nya1 and dni1 to the relative.
            Dim s = f.Subsidio(f.Titular, f.Hijo)
            Dim anulado = f.Subsidio(f.Titular, f.Hijo, 1)
            Dim adapter As New SubsidiosDSTableAdapters.TodosSubsidiosTableAdapter()
            Dim t As New SubsidiosDS.TodosSubsidiosDataTable()
            ' FillByDNI skips the cancelled subsidy, leaving one row.
            Assert.Equal(1, adapter.FillByDNI(t, f.DniTitular))
            Dim row = t(0)
            Assert.Equal(CUInt(s), row.id_subsidios)
            Assert.Equal("Nacimiento " & f.Key, row.descripcion)
            Assert.Equal(700.5D, row.importe)
            Assert.Equal("Titular " & f.Key, row.nya)
            Assert.Equal(CUInt(f.DniTitular), row.dni)
            Assert.Equal("HIJO", row.tip_parentesco)
            Assert.Equal("Hijo " & f.Key, row.nya1)
            Assert.Equal(CUInt(f.DniHijo), row.dni1)
            Assert.Equal(CUInt(f.Hijo), row.parentesco)
            Assert.Equal(CUInt(f.Titular), row.id_entidad1)
            Assert.Equal("S" & f.Key, row.nro_subsidio)

            ' FillByNombre takes a LIKE pattern, and the cancelled subsidy stays out here too.
            Assert.Equal(1, adapter.FillByNombre(t, "Titular " & f.Key & "%"))
            adapter.FillByLimitado(t)
            Assert.InRange(t.Count, 1, 100)
            ' GetData does not filter on anulado, so the cancelled subsidy is listed as well.
            Dim ids = adapter.GetData().Cast(Of SubsidiosDS.TodosSubsidiosRow)().Select(Function(r) r.id_subsidios).ToList()
            Assert.Contains(CUInt(s), ids)
            Assert.Contains(CUInt(anulado), ids)
        End Using
    End Sub
End Class
