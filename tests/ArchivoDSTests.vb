''' <summary>
''' Integration tests for the archive dataset's table adapters, run against a live database. Each
''' test builds its own rows: lookup rows through the nested Lookups helper and boxes through its
''' AddBox. Fresh NewKey values and Key-tagged descriptions let the assertions single out those rows
''' among whatever else the tables hold. The tests then check the adapters' GetData, Fill variants,
''' scalar and update queries, and remove everything in Finally blocks. Filter results are read
''' through a Nros lambda that re-reads the target table after each fill.
''' </summary>
Public Class ArchivoDSTests
    ''' <summary>
    ''' Inserts one row into each of the six lookup tables a box refers to and keeps the ids for
    ''' AddBox, the assertions and Clean. Descriptions carry Key behind a prefix ("T", "S", "SS",
    ''' "A", "SE") so joined names can be told apart from other data. The lugar row gets the fixed
    ''' values 7, 8, 9 and 'B', and the sub-sub-subject gets a vencimiento of 5.
    ''' </summary>
    Private Class Lookups
        Public Tema, Subtema, Sstema, Lugar, Area, Seccion As Short
        Public Key As Integer = NewKey()

        Public Sub New()
            Tema = NewId("INSERT INTO tema (descripcion) VALUES (?p0)", "T" & Key)
            Subtema = NewId("INSERT INTO subtema (descripcion) VALUES (?p0)", "S" & Key)
            Sstema = NewId("INSERT INTO ssub_tema (descripcion, vencimiento) VALUES (?p0, 5)", "SS" & Key)
            Lugar = NewId("INSERT INTO lugar (estanteria, columna, fila, posicion) VALUES (7, 8, 9, 'B')")
            Area = NewId("INSERT INTO areas (descripcion) VALUES (?p0)", "A" & Key)
            Seccion = NewId("INSERT INTO seccion (descripcion) VALUES (?p0)", "SE" & Key)
        End Sub

        ' A box of the test's own (nro_caja is a fresh key) filed under these lookups.
        Public Function AddBox(nroDesde As Integer, vence As Date?, Optional baja As ULong = 0) As Integer
            Dim nro = NewKey()
            Dim adapter As New ArchivoDSTableAdapters.caja_archivoTableAdapter()
            ' Every box spans the dates 2035-03-01 to 2035-03-31 and the numbers nroDesde to
            ' nroDesde + 99 (nroDesde 500 gives 500 to 599). The date and number filters in the
            ' tests rely on these fixed ranges, and Equal(1, …) checks that Insert reported
            ' exactly one affected row.
            Assert.Equal(1, adapter.Insert(nro, #2035-03-01#, #2035-03-31#, nroDesde, vence, nroDesde + 99, Lugar, Area, Seccion, Tema, Subtema, Sstema, "obs" & nro, baja))
            Return nro
        End Function

        Public Sub Clean()
            ' Boxes are removed first, and only then the lookup rows they point at. They are
            ' matched by id_tema because every AddBox box is filed under this Tema, so a box whose
            ' id_sstema a test changed is still caught.
            TestDb.Exec("DELETE FROM caja_archivo WHERE id_tema = ?p0", Tema)
            TestDb.Exec("DELETE FROM tema WHERE id_tema = ?p0", Tema)
            TestDb.Exec("DELETE FROM subtema WHERE id_subtema = ?p0", Subtema)
            TestDb.Exec("DELETE FROM ssub_tema WHERE id_sstema = ?p0", Sstema)
            TestDb.Exec("DELETE FROM lugar WHERE id_lugar = ?p0", Lugar)
            TestDb.Exec("DELETE FROM areas WHERE id_area = ?p0", Area)
            TestDb.Exec("DELETE FROM seccion WHERE id_seccion = ?p0", Seccion)
        End Sub
    End Class

    <Fact>
    Public Sub Tablas_QueriesJoinTopicsAndFilterBoxes()
        Dim l As New Lookups()
        ' Declared outside the Try so the Finally block can delete the extra sub-sub-subject.
        Dim other As Short
        Try
            Dim nroDesde = NewKey()
            ' Three boxes: live is active and due in 2035, gone is marked baja = 1, and expired
            ' fell due yesterday. Their number ranges start at nroDesde, +1 and +2.
            Dim live = l.AddBox(nroDesde, #2035-06-30#)
            Dim gone = l.AddBox(nroDesde + 1, #2035-06-30#, 1UL)
            Dim expired = l.AddBox(nroDesde + 2, Date.Today.AddDays(-1))
            Dim adapter As New ArchivoDSTableAdapters.TablasTableAdapter()
            Dim t As New ArchivoDS.TablasDataTable()
            ' Nros re-reads t on each call, so it reflects whatever the most recent Fill loaded.
            Dim Nros = Function() t.Cast(Of ArchivoDS.TablasRow)().Select(Function(r) CInt(r.nro_caja)).ToList()

            ' GetData joins each box to its subject names: id_tema1 and descripcion come from
            ' tema, id_subtema1 and descripcion1 from subtema, and id_sstema1, descripcion2 and
            ' vencimiento from ssub_tema.
            Dim row = adapter.GetData().Cast(Of ArchivoDS.TablasRow)().Single(Function(r) r.nro_caja = live)
            Assert.Equal(l.Tema, row.id_tema1)
            Assert.Equal("T" & l.Key, row.descripcion)
            Assert.Equal(l.Subtema, row.id_subtema1)
            Assert.Equal("S" & l.Key, row.descripcion1)
            Assert.Equal(l.Sstema, row.id_sstema1)
            Assert.Equal("SS" & l.Key, row.descripcion2)
            Assert.Equal(5S, CShort(row.vencimiento))
            Assert.Equal(nroDesde, row.nro_desde)
            Assert.Equal(#2035-06-30#, row.fecha_vencimiento)
            Assert.False(row.baja)

            ' Fill keeps boxes marked baja; FillByPpal leaves them out.
            adapter.Fill(t)
            Assert.Contains(gone, Nros())
            adapter.FillByPpal(t)
            Assert.Contains(live, Nros())
            Assert.DoesNotContain(gone, Nros())

            ' FillByFecha drops baja boxes as well. The box starts on 2035-03-01, so it is listed
            ' for a range beginning 03-01 and not for one beginning 03-02.
            adapter.FillByFecha(t, #2035-03-01#, #2035-03-31#)
            Assert.Contains(live, Nros())
            Assert.DoesNotContain(gone, Nros())
            row = t.Cast(Of ArchivoDS.TablasRow)().Single(Function(r) r.nro_caja = live)
            Assert.Equal("S" & l.Key, row.descripcion1)
            Assert.Equal("SS" & l.Key, row.descripcion2)
            adapter.FillByFecha(t, #2035-03-02#, #2035-03-31#)
            Assert.DoesNotContain(live, Nros())

            ' Only live's range is exactly nroDesde..nroDesde+99. gone and expired start 1 and 2
            ' higher and end at nroDesde+100 and +101, and neither is listed. FillByNroCaja
            ' returns nothing for the baja box.
            adapter.FillByNro(t, nroDesde, nroDesde + 99)
            Assert.Equal({live}, Nros())
            adapter.FillByNroCaja(t, live)
            Assert.Equal({live}, Nros())
            adapter.FillByNroCaja(t, gone)
            Assert.Empty(t)

            ' The third filter is the sub-sub-subject: a box moved to another one is listed under that one alone.
            other = NewId("INSERT INTO ssub_tema (descripcion, vencimiento) VALUES (?p0, 5)", "SS2" & l.Key)
            ' After expired moves to other, the original three filters return live and gone; gone
            ' appears although it is baja. Both lists are sorted before comparing because the
            ' query's row order is not what is being tested.
            TestDb.Exec("UPDATE caja_archivo SET id_sstema = ?p0 WHERE nro_caja = ?p1", other, expired)
            adapter.FillByTemSubSs(t, l.Tema.ToString(), l.Subtema.ToString(), l.Sstema.ToString())
            Assert.Equal({live, gone}.OrderBy(Function(n) n), Nros().OrderBy(Function(n) n))
            adapter.FillByTemSubSs(t, l.Tema.ToString(), l.Subtema.ToString(), other.ToString())
            Assert.Equal({expired}, Nros())

            ' expired fell due yesterday and is listed even under its new sub-sub-subject; live,
            ' due in 2035, is not.
            adapter.FillByVencimiento(t)
            Assert.Contains(expired, Nros())
            Assert.DoesNotContain(live, Nros())
        Finally
            ' Clean runs first because expired now points at other; its delete removes that box
            ' before other itself is deleted.
            l.Clean()
            TestDb.Exec("DELETE FROM ssub_tema WHERE id_sstema = ?p0", other)
        End Try
    End Sub

    <Fact>
    Public Sub TodoArchivo_GetDataNamesEachLookup()
        Dim l As New Lookups()
        Try
            Dim nroDesde = NewKey()
            ' Nothing for vence stores a NULL fecha_vencimiento, checked below through
            ' Isfecha_vencimientoNull because the typed property throws on a null value.
            Dim nro = l.AddBox(nroDesde, Nothing)
            Dim t As New ArchivoDS.TodoArchivoDataTable()
            Dim adapter As New ArchivoDSTableAdapters.TodoArchivoTableAdapter()
            adapter.Fill(t)
            Dim row = t.Cast(Of ArchivoDS.TodoArchivoRow)().Single(Function(r) r.nro_caja = nro)
            Assert.Equal("A" & l.Key, row.descripcion)
            Assert.Equal("SS" & l.Key, row.descripcion1)
            Assert.Equal("S" & l.Key, row.descripcion2)
            Assert.Equal("T" & l.Key, row.descripcion3)
            Assert.Equal("SE" & l.Key, row.descripcion4)
            Assert.Equal(7UI, row.estanteria)
            Assert.Equal(8UI, row.columna)
            Assert.Equal(9UI, row.fila)
            Assert.Equal("B", row.posicion)
            Assert.Equal(CUInt(nroDesde), row.nro_desde)
            Assert.Equal(CUShort(l.Lugar), row.id_lugar)
            Assert.Equal("obs" & nro, row.observ)
            Assert.True(row.Isfecha_vencimientoNull())
            Assert.Contains(adapter.GetData().Cast(Of ArchivoDS.TodoArchivoRow)(), Function(r) r.nro_caja = nro)
        Finally
            l.Clean()
        End Try
    End Sub

    <Fact>
    Public Sub Areas_InsertUpdateDelete()
        Dim adapter As New ArchivoDSTableAdapters.areasTableAdapter()
        Dim name = "area" & NewKey()
        Assert.Equal(1, adapter.Insert(name))
        ' Insert returns no id, so the new row is found by its unique description.
        ' IsdescripcionNull is tested first because reading descripcion on a row where it is null
        ' throws.
        Dim row = adapter.GetData().Cast(Of ArchivoDS.areasRow)().Single(Function(r) Not r.IsdescripcionNull() AndAlso r.descripcion = name)
        Dim id = row.id_area
        Try
            ' Update(descripcion, id) is a direct UPDATE by key. The row-based Update(row) further
            ' down instead writes the change held in the DataRow fetched through FindByid_area.
            Assert.Equal(1, adapter.Update(name & "b", id))
            Dim t As New ArchivoDS.areasDataTable()
            adapter.Fill(t)
            row = t.FindByid_area(id)
            Assert.Equal(name & "b", row.descripcion)

            row.descripcion = name & "c"
            Assert.Equal(1, adapter.Update(row))
            Assert.Equal(name & "c", CStr(TestDb.Exec("SELECT descripcion FROM areas WHERE id_area = ?p0", id)))
        Finally
            ' Delete sits in Finally so the area is removed even when an assertion fails; the
            ' check after the block confirms it is gone.
            Assert.Equal(1, adapter.Delete(id))
        End Try
        Assert.DoesNotContain(adapter.GetData().Cast(Of ArchivoDS.areasRow)(), Function(r) r.id_area = id)
    End Sub

    <Fact>
    Public Sub CajaArchivo_InsertQueriesAndUpdates()
        Dim l As New Lookups()
        Try
            Dim nroDesde = NewKey()
            Dim nro = l.AddBox(nroDesde, #2035-06-30#)
            Dim adapter As New ArchivoDSTableAdapters.caja_archivoTableAdapter()
            Dim t As New ArchivoDS.caja_archivoDataTable()
            Dim Nros = Function() t.Cast(Of ArchivoDS.caja_archivoRow)().Select(Function(r) r.nro_caja).ToList()

            Dim row = adapter.GetData().Cast(Of ArchivoDS.caja_archivoRow)().Single(Function(r) r.nro_caja = nro)
            Assert.Equal(#2035-03-01#, row.fecha_desde)
            Assert.Equal(#2035-03-31#, row.fecha_hasta)
            Assert.Equal(nroDesde + 99, row.nro_hasta)
            Assert.Equal(l.Lugar, row.id_lugar)
            Assert.Equal(l.Sstema, row.id_sstema)
            Assert.Equal("obs" & nro, row.observ)
            Assert.False(row.baja)
            Dim idCaja = row.id_caja

            ' Each of these finders returns exactly this box because its nro_caja, nro_desde,
            ' nro_hasta and Lugar are unique to the test. The date finders use Contains since
            ' other boxes may share the fixed March 2035 dates. The box ends on 03-31, so
            ' FillByFechaHasta(03-30) does not list it.
            adapter.FillByNumCaja(t, nro)
            Assert.Equal({nro}, Nros())
            adapter.FillByNroDesde(t, nroDesde)
            Assert.Equal({nro}, Nros())
            adapter.FillByNroHasta(t, nroDesde + 99)
            Assert.Equal({nro}, Nros())
            adapter.FillByIDLugar(t, l.Lugar)
            Assert.Equal({nro}, Nros())
            adapter.FillByFechaDesde(t, #2035-03-01#)
            Assert.Contains(nro, Nros())
            adapter.FillByFechaHasta(t, #2035-03-31#)
            Assert.Contains(nro, Nros())
            adapter.FillByFechaHasta(t, #2035-03-30#)
            Assert.DoesNotContain(nro, Nros())

            Dim p1 = NewKey(), p2 = NewKey()
            ' AddBox does not set the seals, so they are written directly with two fresh keys.
            ' FillByPrecinto1(p2) coming back empty shows each finder reads its own column.
            TestDb.Exec("UPDATE caja_archivo SET precinto_1 = ?p0, precinto_2 = ?p1 WHERE nro_caja = ?p2", p1, p2, nro)
            adapter.FillByPrecinto1(t, p1)
            Assert.Equal({nro}, Nros())
            adapter.FillByPrecinto2(t, p2)
            Assert.Equal({nro}, Nros())
            adapter.FillByPrecinto1(t, p2)
            Assert.Empty(t)

            ' NroCajaQuery must agree with MAX(nro_caja) read straight from the table.
            Assert.Equal(CInt(TestDb.Exec("SELECT MAX(nro_caja) FROM caja_archivo")), adapter.NroCajaQuery().Value)

            ' A second lugar with only shelf and column set; the inner Finally removes it before
            ' Clean removes the first one.
            Dim lugar2 = NewId("INSERT INTO lugar (estanteria, columna) VALUES (1, 2)")
            Try
                Assert.Equal(1, adapter.UpdateQueryLugar(lugar2, nro))
                adapter.FillByNumCaja(t, nro)
                Assert.Equal(lugar2, t.Cast(Of ArchivoDS.caja_archivoRow)().Single().id_lugar)

                Dim nro2 = NewKey()
                ' UpdateQuery rewrites the box found by id_caja, including its nro_caja, so the
                ' box is read back by nro2. Its parameters include neither fecha_vencimiento nor
                ' baja, and the vencimiento stays 2035-06-30. It also puts id_lugar back to Lugar,
                ' away from lugar2.
                Assert.Equal(1, adapter.UpdateQuery(nro2, #2035-04-01#, #2035-04-30#, 11, 22, l.Lugar, l.Area, l.Seccion, l.Tema, l.Subtema, l.Sstema, "new", idCaja))
                adapter.FillByNumCaja(t, nro2)
                row = t.Cast(Of ArchivoDS.caja_archivoRow)().Single()
                Assert.Equal(idCaja, row.id_caja)
                Assert.Equal(#2035-04-01#, row.fecha_desde)
                Assert.Equal(#2035-04-30#, row.fecha_hasta)
                Assert.Equal(11, row.nro_desde)
                Assert.Equal(22, row.nro_hasta)
                Assert.Equal(l.Lugar, row.id_lugar)
                Assert.Equal("new", row.observ)
                Assert.Equal(#2035-06-30#, row.fecha_vencimiento)

                ' Update(nrocaja) files the box away (baja) and keeps it.
                Assert.Equal(1, adapter.Update(nro2))
                adapter.FillByNumCaja(t, nro2)
                Assert.True(t.Cast(Of ArchivoDS.caja_archivoRow)().Single().baja)
            Finally
                TestDb.Exec("DELETE FROM lugar WHERE id_lugar = ?p0", lugar2)
            End Try
        Finally
            l.Clean()
        End Try
    End Sub
End Class
