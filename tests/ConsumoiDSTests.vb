''' <summary>
''' Tests the cuentasTableAdapter of consumoiDS against the test database. GetData lists only
''' accounts whose id_madre is 44000000, Insert refuses a repeated account number, and Update on a
''' filled table inserts the rows added to it. Account numbers come from NewKey, and the rows are
''' deleted in Finally.
''' </summary>
Public Class ConsumoiDSTests
    <Fact>
    Public Sub Cuentas_InsertAndGetData_ListsOnlyInternalConsumptionAccounts()
        Dim propia = CUInt(NewKey())
        Dim ajena = CUInt(NewKey())
        Dim adapter As New consumoiDSTableAdapters.cuentasTableAdapter()
        Try
            Assert.Equal(1, adapter.Insert(propia, "Consumo " & propia, "SI", 11320001UI, Nothing, 44000000UI))
            ' This account has another mother, 41000000, so GetData must leave it out.
            Assert.Equal(1, adapter.Insert(ajena, "Otra " & ajena, "NO", Nothing, 41000000UI, 41000000UI))

            Dim filas = adapter.GetData().Cast(Of consumoiDS.cuentasRow)().ToList()
            Assert.DoesNotContain(filas, Function(r) r.id_cuentas = ajena)
            ' Every listed row must have mother 44000000, including rows that other tests own.
            Assert.All(filas, Sub(r) Assert.Equal(44000000UI, r.id_madre))
            Dim row = filas.Single(Function(r) r.id_cuentas = propia)
            Assert.Equal("Consumo " & propia, row.descripcion)
            Assert.Equal("SI", row.imputable)
            Assert.Equal(11320001UI, row.acobrar)
            ' ingreso was passed as Nothing and is stored as NULL.
            Assert.True(row.IsingresoNull())

            ' The account number is the key: a second account under it is refused.
            Assert.Throws(Of MySqlException)(Function() adapter.Insert(propia, "Repetida", "SI", Nothing, Nothing, 44000000UI))
        Finally
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas IN (?p0, ?p1)", propia, ajena)
        End Try
    End Sub

    <Fact>
    Public Sub Cuentas_UpdateInsertsNewRows()
        Dim id = CUInt(NewKey())
        Dim adapter As New consumoiDSTableAdapters.cuentasTableAdapter()
        Dim t = adapter.GetData()
        Try
            t.AddcuentasRow(id, "Nueva " & id, "SI", 0UI, 0UI, 44000000UI)
            Assert.Equal(1, adapter.Update(t))
            ' Fill reloads the table, so the description checked is the one stored in the
            ' database.
            adapter.Fill(t)
            Assert.Equal("Nueva " & id, t.FindByid_cuentas(id).descripcion)
        Finally
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas = ?p0", id)
        End Try
    End Sub
End Class
