''' <summary>
''' Tests the ContableDS table adapters IGGDD, MayorAsociado, ReciboReinteCerti, cuentas, recibos
''' and transferencia against the test database, through their inserts, fills, scalar queries and
''' Update. Tests that need an entidad row create one with NewEntidad and keep its id, which they
''' use to link dependent rows and later to delete them. Cleanup runs in Finally with child rows
''' first, for example op_int before libro_diario and recibos before entidad. Cuentas_FixedLists
''' instead writes back the imputable values it changed. The recibos and transferencia tests hold
''' the adapter's connection open around Insert and the last-id scalar, so both run on one
''' connection.
''' </summary>
Public Class ContableDSTests
    Private Shared Function NewEntidad(dni As UInteger, nya As String) As UInteger
        ' Inserts an entidad with a fixed dom and id_localidad 1, and takes the result of the
        ' trailing SELECT LAST_INSERT_ID() in the same batch as the new id.
        Return CUInt(TestDb.Exec("INSERT INTO entidad (nya, dni, dom, id_localidad) VALUES (?p0, ?p1, 'Calle j67', 1); SELECT LAST_INSERT_ID()", nya, dni))
    End Function

    <Fact>
    Public Sub IGGDD_InsertGetDataUpdate()
        Dim adapter As New ContableDSTableAdapters.IGGDDTableAdapter()
        Dim doc = NewKey(), doc2 = NewKey()
        Try
            ' The last argument, Nothing, reads back below as a NULL relleno1; documento is what
            ' identifies this test's row.
            Assert.Equal(1, adapter.Insert(5, 123456, "PEREZ JUAN", 1, doc, 1500, "+", 3000, 2, "", "A", Nothing))
            ' IsdocumentoNull is checked first because reading a NULL column through a typed row
            ' property throws.
            Dim row = adapter.GetData().Cast(Of ContableDS.IGGDDRow)().Single(Function(r) Not r.IsdocumentoNull() AndAlso r.documento = doc)
            Assert.Equal(5, row.jurisdicci)
            Assert.Equal(123456, row.clave_pres)
            Assert.Equal("PEREZ JUAN", row.nombre)
            Assert.Equal(1500, row.imp_cuota)
            Assert.Equal(3000, row.importe)
            Assert.Equal("+", row.signo)
            Assert.True(row.Isrelleno1Null())

            Dim table As New ContableDS.IGGDDDataTable()
            table.AddIGGDDRow(6, 7, "GOMEZ ANA", 1, doc2, 10, "-", 20, 2, "", "B", "")
            ' Update inserts the single Added row; the stored name is then read directly with
            ' TestDb.Exec.
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal("GOMEZ ANA", CStr(TestDb.Exec("SELECT nombre FROM IGGDD WHERE documento = ?p0", doc2)))
        Finally
            TestDb.Exec("DELETE FROM IGGDD WHERE documento IN (?p0, ?p1)", doc, doc2)
        End Try
    End Sub

    <Fact>
    Public Sub MayorAsociado_GetDataFillByFecha()
        Dim adapter As New ContableDSTableAdapters.MayorAsociadoTableAdapter()
        Dim dni = NewKey()
        Dim ent = NewEntidad(CUInt(dni), "Mayor j67")
        ' For a non-negative key, suc falls in 1 to 60000; for example, a key of 120005 gives 1 +
        ' 5 = 6.
        Dim cta = NewKey(), suc = 1 + NewKey() Mod 60000
        Dim ids As New List(Of UInteger)
        Try
            TestDb.Exec("INSERT INTO cuentas (id_cuentas, descripcion) VALUES (?p0, 'Cuota j67')", cta)
            ' Due dates are inserted out of order so that the sorting of GetData and FillByFecha
            ' is tested; every entry has the same fecha and a debe of 100.
            For Each v In {#2037-03-01#, #2037-01-01#, #2037-06-01#}
                Dim id = CUInt(TestDb.Exec("INSERT INTO libro_diario (id_suc, id_cuentas, id_entidad, fecha, vencimiento, debe, haber) VALUES (?p0, ?p1, ?p2, '2037-01-01', ?p3, 100, 0); SELECT LAST_INSERT_ID()", suc, cta, ent, v))
                ' Each diario entry gets an op_int row with id_op_int = id + 7, so the id_op_int
                ' asserted below can be traced back to its entry.
                TestDb.Exec("INSERT INTO op_int (id_op_int, id_diario, id_suc) VALUES (?p0, ?p1, ?p2)", id + 7UI, id, suc)
                ids.Add(id)
            Next
            Dim mine = adapter.GetData().Cast(Of ContableDS.MayorAsociadoRow)().Where(Function(r) r.id_entidad = ent).ToList()
            ' Rows come back sorted by vencimiento, so mine(0) is the second entry inserted; hence
            ' ids(1) on the next line.
            Assert.Equal({#2037-01-01#, #2037-03-01#, #2037-06-01#}, mine.Select(Function(r) r.vencimiento))
            Assert.Equal(ids(1) + 7UI, mine(0).id_op_int)
            Assert.Equal("Cuota j67", mine(0).descripcion)
            Assert.Equal(100D, mine(0).debe)
            Assert.Equal("Calle j67", mine(0).dom)

            Dim table As New ContableDS.MayorAsociadoDataTable()
            ' The range covers the first two due dates only, so 2 rows come back; dni ties the
            ' query to this test's entidad.
            Assert.Equal(2, adapter.FillByFecha(table, #2037-01-01#, #2037-03-31#, dni))
            Assert.Equal({#2037-01-01#, #2037-03-01#}, table.Cast(Of ContableDS.MayorAsociadoRow)().Select(Function(r) r.vencimiento))
            Assert.All(table.Cast(Of ContableDS.MayorAsociadoRow)(), Sub(r) Assert.Equal("Mayor j67", r.nya))
            ' A member with no entries in the range is still listed, with its entry columns empty.
            Assert.Equal(1, adapter.FillByFecha(table, #2037-12-01#, #2037-12-31#, dni))
            Assert.True(table.Cast(Of ContableDS.MayorAsociadoRow)().Single().IsvencimientoNull())
        Finally
            For Each id In ids
                ' These op_int rows carry the diario ids, so they are removed before libro_diario.
                TestDb.Exec("DELETE FROM op_int WHERE id_diario = ?p0 AND id_suc = ?p1", id, suc)
            Next
            TestDb.Exec("DELETE FROM libro_diario WHERE id_entidad = ?p0", ent)
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas = ?p0", cta)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    <Fact>
    Public Sub ReciboReinteCerti_FillByDocumentoAndNroRecib()
        Dim adapter As New ContableDSTableAdapters.ReciboReinteCertiTableAdapter()
        Dim dni = CUInt(NewKey())
        Dim ent = NewEntidad(dni, "Reinte j67")
        ' For a non-negative key, nro has eight digits: 10000000 plus at most 89999998.
        Dim nro = CUInt(10000000 + NewKey() Mod 89999999)
        ' The number is a letter, a branch from 100 to 999, a dash and nro; FillByNroRecib below
        ' finds the receipt by nro alone.
        Dim num = "Z" & (100 + NewKey() Mod 900) & "-" & nro
        Try
            TestDb.Exec("INSERT INTO recibos (num_recibo, fecha, importe, descripcion, id_entidad) VALUES (?p0, '2037-04-05', 250.5, 'Reintegro', ?p1)", num, ent)
            Dim table As New ContableDS.ReciboReinteCertiDataTable()
            Assert.Equal(1, adapter.FillByDocumento(table, dni))
            Dim row = table.Cast(Of ContableDS.ReciboReinteCertiRow)().Single()
            Assert.Equal("Reinte j67", row.nya)
            Assert.Equal(num, row.num_recibo)
            Assert.Equal(#2037-04-05#, row.fecha)
            Assert.Equal(250.5D, row.importe)
            ' anulado is not given in the insert and reads back as 0.
            Assert.Equal(0UL, row.anulado)
            Assert.Equal(1, adapter.FillByNroRecib(table, nro))
            Assert.Equal(dni, table.Cast(Of ContableDS.ReciboReinteCertiRow)().Single().dni)
            Assert.Contains(adapter.GetData().Cast(Of ContableDS.ReciboReinteCertiRow)(), Function(r) r.num_recibo = num AndAlso r.id_entidad = ent)
        Finally
            TestDb.Exec("DELETE FROM recibos WHERE id_entidad = ?p0", ent)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    <Fact>
    Public Sub Cuentas_InsertFillUpdateAcobrar()
        Dim adapter As New ContableDSTableAdapters.cuentasTableAdapter()
        ' madre is an eight-digit number ending in 0, from 90000000 to 99999980, so hija = madre +
        ' 1 shares its first seven digits; for example, key 12345 gives 90123450 and 90123451.
        Dim madre = CUInt(90000000 + (NewKey() Mod 999999) * 10)
        Dim hija = madre + 1UI
        Try
            Assert.Equal(1, adapter.Insert(madre, "Madre j67", "NO", Nothing, Nothing, 0UI))
            Assert.Equal(1, adapter.Insert(hija, "Hija j67", "SI", 11300001UI, 41300001UI, madre))
            Dim row = adapter.GetData().Cast(Of ContableDS.cuentasRow)().Single(Function(r) r.id_cuentas = hija)
            Assert.Equal("Hija j67", row.descripcion)
            Assert.Equal(madre, row.id_madre)
            ' AcobrarScalarQuery returns hija's acobrar; madre was inserted with Nothing there and
            ' stays NULL.
            Assert.Equal(11300001UI, CUInt(adapter.AcobrarScalarQuery(hija)))
            Assert.True(adapter.GetData().Cast(Of ContableDS.cuentasRow)().Single(Function(r) r.id_cuentas = madre).IsacobrarNull())

            Dim table As New ContableDS.cuentasDataTable()
            ' FillMadres must list madre but not hija.
            adapter.FillMadres(table)
            Assert.Contains(table.Cast(Of ContableDS.cuentasRow)(), Function(r) r.id_cuentas = madre)
            Assert.DoesNotContain(table.Cast(Of ContableDS.cuentasRow)(), Function(r) r.id_cuentas = hija)
            ' The first seven digits plus %, such as 9012345% for 90123450, are expected to match
            ' exactly madre and hija, in id order.
            Dim prefijo = madre.ToString().Substring(0, 7) & "%"
            Assert.Equal(2, adapter.FillByxCuenta(table, prefijo))
            Assert.Equal({madre, hija}, table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
            Assert.Equal(1, adapter.FillByCuentayNombre(table, prefijo, "Hija%"))
            Assert.Equal(hija, table.Cast(Of ContableDS.cuentasRow)().Single().id_cuentas)
            adapter.FillByNombre(table, "% j67")
            ' FillByNombre can return other tests' rows, so only the ids from madre to hija are
            ' compared.
            Assert.Equal({madre, hija}, table.Cast(Of ContableDS.cuentasRow)().Where(Function(r) r.id_cuentas >= madre AndAlso r.id_cuentas <= hija).Select(Function(r) r.id_cuentas))

            ' The parameter-taking Update changes the account named by its last argument; ingreso
            ' comes before acobrar, as the reads below show.
            Assert.Equal(1, adapter.Update("Hija j67 bis", "NO", 41300002, 11300002, CInt(madre), CInt(hija)))
            Assert.Equal(11300002UI, CUInt(adapter.AcobrarScalarQuery(hija)))
            adapter.FillBy(table)
            Dim hijaRow = table.Cast(Of ContableDS.cuentasRow)().Single(Function(r) r.id_cuentas = hija)
            Assert.Equal("NO", hijaRow.imputable)
            Assert.Equal(41300002UI, hijaRow.ingreso)
            hijaRow.descripcion = "Hija j67 ter"
            ' Update on the table sends only the one modified row, and TestDb then confirms the
            ' stored description.
            Assert.Equal(1, adapter.Update(table))
            Assert.Equal("Hija j67 ter", CStr(TestDb.Exec("SELECT descripcion FROM cuentas WHERE id_cuentas = ?p0", hija)))
            adapter.FillByOrdenado(table)
            ' FillByOrdenado must return ids in ascending order: the ids as read are compared with
            ' the same ids sorted.
            Assert.Equal(table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas).OrderBy(Function(i) i), table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
            ' The id is the key: a second account with the same number is refused.
            Assert.Throws(Of MySqlException)(Sub() adapter.Insert(hija, "Otra", "SI", Nothing, Nothing, 0UI))
        Finally
            TestDb.Exec("DELETE FROM cuentas WHERE id_cuentas IN (?p0, ?p1)", madre, hija)
        End Try
    End Sub

    <Fact>
    Public Sub Cuentas_FixedLists()
        Dim adapter As New ContableDSTableAdapters.cuentasTableAdapter()
        ' The lists show these fixed accounts only while imputable; others' tests may hold them too: put back what they had.
        Dim had As New Dictionary(Of Integer, Object)
        For Each c In {(11320016, "CERTIFICACIONES"), (52000006, "CUOTA SOCIAL"), (11320018, "REINTEGROS")}
            ' The value read here, which may be Nothing, is what Finally writes back.
            had(c.Item1) = TestDb.Exec("SELECT imputable FROM cuentas WHERE id_cuentas = ?p0", c.Item1)
            ' Creates the account with imputable SI, or sets SI if the account already exists.
            TestDb.Exec("INSERT INTO cuentas (id_cuentas, descripcion, imputable) VALUES (?p0, ?p1, 'SI') ON DUPLICATE KEY UPDATE imputable = 'SI'", c.Item1, c.Item2)
        Next
        Try
            Dim table As New ContableDS.cuentasDataTable()
            adapter.FillByAjustes(table)
            ' Of the three fixed accounts, FillByAjustes lists only 11320016, and nothing else is
            ' in the table.
            Assert.Equal({11320016UI}, table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
            adapter.FillByCertificacion(table)
            ' FillByCertificacion puts an id 0 row described AUTOMATICO SPE ahead of two of the
            ' accounts.
            Assert.Equal({0UI, 11320016UI, 52000006UI}, table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
            Assert.Equal("AUTOMATICO SPE", table.Cast(Of ContableDS.cuentasRow)()(0).descripcion)
            adapter.FillByCuentaPago(table)
            ' FillByCuentaPago lists an id 0 row, SALDO ANTERIOR, then 52000006.
            Assert.Equal({0UI, 52000006UI}, table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
            Assert.Equal("SALDO ANTERIOR", table.Cast(Of ContableDS.cuentasRow)()(0).descripcion)
            adapter.FillByCuentasReintegros(table)
            ' FillByCuentasReintegros lists 11320018 and 52000006, in that order.
            Assert.Equal({11320018UI, 52000006UI}, table.Cast(Of ContableDS.cuentasRow)().Select(Function(r) r.id_cuentas))
        Finally
            For Each kv In had
                ' Nothing is written as DBNull, so an account that had no value, or did not exist,
                ' ends with imputable NULL.
                TestDb.Exec("UPDATE cuentas SET imputable = ?p0 WHERE id_cuentas = ?p1", If(kv.Value, DBNull.Value), kv.Key)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Recibos_InsertLastIdAndNumberScalars()
        Dim adapter As New ContableDSTableAdapters.recibosTableAdapter()
        Dim ent = NewEntidad(CUInt(NewKey()), "Recibos j67")
        ' For a non-negative key, suc is a three-digit branch and n a seven-digit number, at most
        ' 8999999.
        Dim suc = 100 + NewKey() Mod 900
        Dim n = 1000000 + NewKey() Mod 8000000
        Try
            ' The connection is held open so that Insert and ScalarLastID run on the same
            ' connection; the row found by that id below carries this insert's number.
            adapter.Connection.Open()
            Dim id As Long
            Try
                Assert.Equal(1, adapter.Insert("Z" & suc & "-" & n, #2037-08-09#, "75.40", "Certificado", ent))
                id = adapter.ScalarLastID().Value
            Finally
                adapter.Connection.Close()
            End Try
            Dim row = adapter.GetData().Cast(Of ContableDS.recibosRow)().Single(Function(r) r.id_recibo = id)
            Assert.Equal("Z" & suc & "-" & n, row.num_recibo)
            Assert.Equal(75.4D, row.importe)
            Assert.Equal(ent, row.id_entidad)

            ' One receipt for each prefix R, X and 0 on the same branch feeds the per-prefix
            ' scalars checked below.
            adapter.Insert("R" & suc & "-" & (n + 1), #2037-08-09#, "1", Nothing, ent)
            adapter.Insert("X" & suc & "-" & (n + 2), #2037-08-09#, "1", Nothing, ent)
            adapter.Insert("0" & suc & "-" & (n + 3), #2037-08-09#, "1", Nothing, ent)
            Dim table As New ContableDS.recibosDataTable()
            table.AddrecibosRow(0UI, "0" & suc & "-" & (n + 4), #2037-08-10#, 5D, Nothing, ent)
            Assert.Equal(1, adapter.Update(table))

            ' nextOf recomputes in SQL what each scalar should return: the largest number after
            ' the dash among receipts starting with letter plus branch, plus one. For example, Z
            ' with n = 1234567 gives 1234568.
            Dim nextOf = Function(letter As String) CLng(TestDb.Exec("SELECT MAX(CAST(SUBSTRING_INDEX(num_recibo, '-', -1) AS UNSIGNED)) + 1 FROM recibos WHERE num_recibo LIKE CONCAT(?p0, '-%')", letter & suc))
            Assert.Equal(CLng(n + 1), nextOf("Z"))
            Assert.Equal(nextOf("Z"), adapter.ScalarUltimaNroCertifi(suc).Value)
            Assert.Equal(nextOf("R"), adapter.ScalarUltimaNroRefinanciacion(CUShort(suc)).Value)
            Assert.Equal(nextOf("X"), adapter.ScalarUltimoNroReciboPago(CShort(suc)).Value)
            ' Prefix 0 holds n + 3 and n + 4, the latter saved through Update, so its next number
            ' is n + 5.
            Assert.Equal(CLng(n + 5), nextOf("0"))
            Assert.Equal(nextOf("0"), adapter.ScalarUltimoNroRecibo(CShort(suc)).Value)
            ' A branch with no receipt of its kind starts at 1.
            Assert.Equal(1L, adapter.ScalarUltimaNroCertifi(1000).Value)
            ' Receipt numbers are unique.
            Assert.Throws(Of MySqlException)(Sub() adapter.Insert("Z" & suc & "-" & n, #2037-08-09#, "1", Nothing, ent))
        Finally
            TestDb.Exec("DELETE FROM recibos WHERE id_entidad = ?p0", ent)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
        End Try
    End Sub

    <Fact>
    Public Sub Transferencia_InsertAcceptAndScalars()
        Dim adapter As New ContableDSTableAdapters.transferenciaTableAdapter()
        ' For a non-negative key, origen and destino fall in 1000 to 30999, each from its own
        ' NewKey call.
        Dim origen = CShort(1000 + NewKey() Mod 30000)
        Dim destino = CShort(1000 + NewKey() Mod 30000)
        Dim nro = NewKey() Mod 1000000
        Dim ent = NewEntidad(CUInt(NewKey()), "Usuario j67")
        Dim usr = CUInt(TestDb.Exec("INSERT INTO usuario (usuario, id_entidad) VALUES ('j67', ?p0); SELECT LAST_INSERT_ID()", ent))
        Try
            adapter.Connection.Open()
            Dim id As UInteger
            Try
                Assert.Equal(1, adapter.Insert(nro, 1234.56D, origen, destino))
                ' The id is read while the connection is still open, so it belongs to this Insert.
                id = CUInt(adapter.last_insert_idScalarQuery().Value)
            Finally
                adapter.Connection.Close()
            End Try
            Assert.Equal(CDec(nro + 1), CDec(TestDb.Exec("SELECT MAX(nro_transferencia) + 1 FROM transferencia WHERE sucorigen = ?p0", origen)))
            ' NroTranferScalarQuery must give the same max + 1 for the origin branch as the SQL
            ' just above.
            Assert.Equal(CDec(nro + 1), adapter.NroTranferScalarQuery(origen).Value)

            Dim table As New ContableDS.transferenciaDataTable()
            Assert.Equal(1, adapter.FillByMyTransfer(table, CUShort(destino)))
            Dim row = table.Cast(Of ContableDS.transferenciaRow)().Single()
            Assert.Equal(id, row.id_transferencia)
            Assert.Equal(CUInt(nro), row.nro_transferencia)
            Assert.Equal(1234.56D, row.importe)
            Assert.Equal(0UL, row.aceptado)
            Assert.Equal(CUShort(origen), row.sucorigen)
            ' fechahora is not passed to Insert and is stored near the current time, so it is
            ' checked within a 10-minute window.
            Assert.True(Math.Abs((row.fechahora - Date.Now).TotalMinutes) < 10)

            ' UpdateTransfer sets aceptado to 1 for this id, and the transfer then drops out of
            ' FillByMyTransfer.
            Assert.Equal(1, adapter.UpdateTransfer(id))
            Assert.Equal(0, adapter.FillByMyTransfer(table, CUShort(destino)))
            Assert.Equal(1UL, adapter.GetData().Cast(Of ContableDS.transferenciaRow)().Single(Function(r) r.id_transferencia = id).aceptado)

            ' usuarioScalar returns the nya of the entidad the usuario row points to.
            Assert.Equal("Usuario j67", CStr(adapter.usuarioScalar(usr)))

            Dim bsas = table.NewtransferenciaRow()
            bsas.id_transferencia = 0UI
            bsas.nro_transferencia = CUInt(nro + 1)
            bsas.importe = 10D
            bsas.sucorigen = CUShort(origen)
            ' Every row FillByTransAdministracionBSAS returns has sucdestino 555, so the new
            ' transfer uses that destination.
            bsas.sucdestino = 555US
            bsas.fechahora = #2037-01-01#
            bsas.aceptado = 0UL
            table.AddtransferenciaRow(bsas)
            Assert.Equal(1, adapter.Update(table))
            adapter.FillByTransAdministracionBSAS(table)
            Assert.Contains(table.Cast(Of ContableDS.transferenciaRow)(), Function(r) r.sucorigen = CUShort(origen) AndAlso r.nro_transferencia = CUInt(nro + 1))
            Assert.All(table.Cast(Of ContableDS.transferenciaRow)(), Sub(r) Assert.Equal(555US, r.sucdestino))
            ' The row saved with nro + 1 raises the origin's next number to nro + 2.
            Assert.Equal(CDec(nro + 2), adapter.NroTranferScalarQuery(origen).Value)
        Finally
            ' Deleting by sucorigen removes both transfers created here.
            TestDb.Exec("DELETE FROM transferencia WHERE sucorigen = ?p0", origen)
            TestDb.Exec("DELETE FROM usuario WHERE id_usuario = ?p0", usr)
            TestDb.Exec("DELETE FROM entidad WHERE id_entidad = ?p0", ent)
        End Try
    End Sub
End Class
