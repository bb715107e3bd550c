''' <summary>
''' Exercises the bienes_de_usoTableAdapter of BienesUsoDS against the test database. One test
''' inserts through the parameter-taking Insert and reads the row back through GetData,
''' FillByDescripcion and FillByNroSerie. The other adds a typed row with several columns left unset
''' and saves it through Update. Each test keys its row by a serial built from NewKey and deletes it
''' in Finally through TestDb.Exec, so a failing assertion still removes the row.
''' </summary>
Public Class BienesUsoDSTests
    <Fact>
    Public Sub BienesDeUso_InsertAndQueries()
        Dim serie = "BU-" & NewKey()
        Dim desc = "Heladera " & serie
        Dim adapter As New BienesUsoDSTableAdapters.bienes_de_usoTableAdapter()
        Try
            ' valor_nuevo and amortizacion are passed as strings; the asserts below read them back
            ' as the decimals 1500.5 and 25.01.
            Assert.Equal(1, adapter.Insert(0UI, #2044-02-10#, serie, desc, "1500.50", 60UI, "25.01", 3UI, #2044-12-31#, 2US, 77UI, 1UI))

            Dim row = adapter.GetData().Cast(Of BienesUsoDS.bienes_de_usoRow)().Single(Function(r) r.numero_serie = serie)
            Assert.Equal(0UI, row.mejora)
            Assert.Equal(#2044-02-10#, row.fecha_alta)
            Assert.Equal(desc, row.descripcion)
            Assert.Equal(1500.5D, row.valor_nuevo)
            Assert.Equal(60UI, row.vida_util)
            Assert.Equal(25.01D, row.amortizacion)
            Assert.Equal(3UI, row.id_rubro)
            Assert.Equal(#2044-12-31#, row.fecha_baja)
            Assert.Equal(2US, row.id_suc)
            Assert.Equal(77UI, row.id_factura)
            Assert.Equal(1UI, row.id_linea)

            Dim t As New BienesUsoDS.bienes_de_usoDataTable()
            ' The pattern has a leading % and must find exactly this row, whose description ends
            ' in the serial.
            Assert.Equal(1, adapter.FillByDescripcion(t, "%" & serie))
            Assert.Equal(row.id_bien, t(0).id_bien)
            Assert.Equal(1, adapter.FillByNroSerie(t, serie))
            Assert.Equal(desc, t(0).descripcion)
            ' Fill returns the number of rows loaded, so the serial with an extra X must match
            ' nothing.
            Assert.Equal(0, adapter.FillByNroSerie(t, serie & "X"))
        Finally
            TestDb.Exec("DELETE FROM bienes_de_uso WHERE numero_serie = ?p0", serie)
        End Try
    End Sub

    <Fact>
    Public Sub BienesDeUso_UpdateInsertsNewRows_WithNullsReported()
        Dim serie = "BU-" & NewKey()
        Dim adapter As New BienesUsoDSTableAdapters.bienes_de_usoTableAdapter()
        Dim t As New BienesUsoDS.bienes_de_usoDataTable()
        Try
            Dim nuevo = t.Newbienes_de_usoRow()
            nuevo.id_bien = 0UI
            nuevo.mejora = 1UI
            nuevo.fecha_alta = #2044-08-01#
            nuevo.numero_serie = serie
            nuevo.descripcion = "Mejora " & serie
            nuevo.valor_nuevo = 99.99D
            nuevo.vida_util = 10UI
            nuevo.id_rubro = 4UI
            nuevo.id_suc = 1US
            t.Addbienes_de_usoRow(nuevo)
            ' amortizacion, fecha_baja, id_factura and id_linea are never set, so Update writes
            ' them as NULL, as the Is...Null checks below confirm.
            Assert.Equal(1, adapter.Update(t))

            adapter.FillByNroSerie(t, serie)
            Assert.Equal(1, t.Count)
            Dim row = t(0)
            Assert.Equal(99.99D, row.valor_nuevo)
            Assert.True(row.IsamortizacionNull())
            Assert.True(row.Isfecha_bajaNull())
            Assert.True(row.Isid_facturaNull())
            Assert.True(row.Isid_lineaNull())
        Finally
            TestDb.Exec("DELETE FROM bienes_de_uso WHERE numero_serie = ?p0", serie)
        End Try
    End Sub
End Class
