''' <summary>
''' Integration tests for the BIDataSet summary adapters, which total journal entries (libro_diario)
''' per branch and month. Each test creates a branch with a unique name and writes entries through
''' Asiento with chosen accounts, suppliers, details and dates in 2044. It then compares each
''' adapter's monto with a hand-computed sum of debe minus haber. Monto picks one branch's month out
''' of a whole-table result, and Borrar removes the entries before their branch.
''' </summary>
Public Class BIDataSetTests
    ' A branch of the test's own, with its journal entries; returns id_suc.
    Private Shared Function NewSucursal(nombre As String) As Integer
        Return CInt(TestDb.Exec("INSERT INTO sucursales (sucursal) VALUES (?p0); SELECT LAST_INSERT_ID()", nombre))
    End Function

    Private Shared Sub Asiento(suc As Integer, cuenta As Integer, proveedor As Object, detalle As Integer, fecha As Date, debe As Decimal, haber As Decimal)
        ' vencimiento gets the same date as fecha. proveedor is an Object so that Nothing stores a
        ' NULL supplier.
        TestDb.Exec("INSERT INTO libro_diario (id_suc, id_cuentas, fecha, vencimiento, debe, haber, proveedor, id_detalle) VALUES (?p0, ?p1, ?p2, ?p2, ?p3, ?p4, ?p5, ?p6)",
                    suc, cuenta, fecha, debe, haber, proveedor, detalle)
    End Sub

    Private Shared Sub Borrar(ParamArray sucs() As Integer)
        For Each s In sucs
            TestDb.Exec("DELETE FROM libro_diario WHERE id_suc = ?p0", s)
            TestDb.Exec("DELETE FROM sucursales WHERE id_suc = ?p0", s)
        Next
    End Sub

    ' The amount of the branch's group for that month of 2044 (other years' rows of the branch make groups of their own).
    Private Shared Function Monto(table As System.Data.DataTable, sucursal As String, mes As Integer) As Decimal
        Dim desde As New Date(2044, mes, 1)
        ' DataTable.Select takes date literals between # signs in month/day/year order. The range
        ' runs from the first of the month up to, but not including, the first of the next, and
        ' Single requires exactly one group.
        Return CDec(table.Select(String.Format("sucursal = '{0}' AND fecha >= #{1:MM/dd/yyyy}# AND fecha < #{2:MM/dd/yyyy}#", sucursal, desde, desde.AddMonths(1))).Single()("monto"))
    End Function

    <Fact>
    Public Sub ResumenAEC_FillByFechas_SumsTheAecSupplierOnly()
        Dim nombre = "BI-AEC-" & NewKey()
        Dim suc = NewSucursal(nombre)
        Try
            Asiento(suc, 11320007, 11004618, 5, #2044-03-05#, 100D, 30D)
            Asiento(suc, 11320007, 11004618, 5, #2044-03-20#, 50D, 0D)
            Asiento(suc, 11320007, 11000001, 5, #2044-03-21#, 999D, 0D)   ' another supplier: indirect
            Asiento(suc, 11320007, 11004618, 5, #2044-04-02#, 7D, 0D)     ' outside the dates
            Dim adapter As New BIDataSetTableAdapters.ResumenAECTableAdapter()
            Dim t As New BIDataSet.ResumenAECDataTable()
            ' Only the March entries of supplier 11004618 count: 100 − 30 + 50 = 120. The 999 from
            ' another supplier and the April 7 are left out.
            Assert.Equal(1, adapter.FillByFechas(t, #2044-03-01#, #2044-03-31#))
            Dim row = t(0)
            Assert.Equal(nombre, row.sucursal)
            Assert.Equal(120D, row.monto)
            Assert.Equal(2044, row.fecha.Year)
            Assert.Equal(3, row.fecha.Month)

            ' Fill applies neither the date nor the supplier filter, so March sums to 1119. The
            ' April entry forms a group of its own, which is why Monto selects by month.
            adapter.Fill(t)
            Assert.Equal(100D + 50D + 999D - 30D, Monto(t, nombre, 3))
        Finally
            Borrar(suc)
        End Try
    End Sub

    <Fact>
    Public Sub ResumenDirecta_EachBusinessSumsItsAccounts()
        Dim nombre = "BI-DIR-" & NewKey()
        Dim suc = NewSucursal(nombre)
        Try
            Asiento(suc, 11320003, Nothing, 17, #2044-05-02#, 10D, 0D)
            Asiento(suc, 11110000, Nothing, 17, #2044-05-03#, 5D, 1D)
            Asiento(suc, 11320001, Nothing, 2, #2044-05-04#, 20D, 0D)
            Asiento(suc, 11320002, Nothing, 2, #2044-05-04#, 2D, 0D)
            Asiento(suc, 11320010, Nothing, 6, #2044-05-05#, 300D, 0D)
            Asiento(suc, 11320011, Nothing, 17, #2044-05-05#, 4000D, 0D)  ' a hotel account under another detail
            Dim adapter As New BIDataSetTableAdapters.ResumenDirectaTableAdapter()
            Dim t As New BIDataSet.ResumenDirectaDataTable()
            ' FillByFechas gives 10 + 5 − 1 = 14 from accounts 11320003 and 11110000, leaving out
            ' the 4000 entry. The pharmacy variant sums 20 + 2 = 22, and the hotel variant takes
            ' only the detail 6 entry of 300. GetData takes all six: 10 + 4 + 20 + 2 + 300 + 4000
            ' = 4336.
            adapter.FillByFechas(t, #2044-05-01#, #2044-05-31#)
            Assert.Equal(14D, Monto(t, nombre, 5))
            adapter.FillByFechasFarmacia(t, #2044-05-01#, #2044-05-31#)
            Assert.Equal(22D, Monto(t, nombre, 5))
            adapter.FillByFechasHoteleria(t, #2044-05-01#, #2044-05-31#)
            Assert.Equal(300D, Monto(t, nombre, 5))
            Assert.Equal(4336D, Monto(adapter.GetData(), nombre, 5))
        Finally
            Borrar(suc)
        End Try
    End Sub

    <Fact>
    Public Sub ResumenIndirecta_FillByFechas_OrdersBranchesByAmountDescending()
        Dim chica = "BI-IND-" & NewKey()
        Dim grande = "BI-IND-" & NewKey()
        Dim s1 = NewSucursal(chica)
        Dim s2 = NewSucursal(grande)
        Try
            Asiento(s1, 11320007, 11000001, 5, #2044-06-10#, 40D, 0D)
            Asiento(s2, 11320007, 11000002, 5, #2044-06-11#, 90D, 10D)
            Asiento(s2, 11320007, 11004618, 5, #2044-06-11#, 500D, 0D)    ' the AEC supplier: not indirect
            Asiento(s2, 11320007, Nothing, 5, #2044-06-11#, 600D, 0D)     ' no supplier: not compared, not counted
            Dim adapter As New BIDataSetTableAdapters.ResumenIndirectaTableAdapter()
            Dim t As New BIDataSet.ResumenIndirectaDataTable()
            ' For s2 only the supplier 11000002 entry counts, 90 − 10 = 80, which ranks ahead of
            ' s1's 40. GetData also adds s2's 500 and 600, giving 1180.
            Assert.Equal(2, adapter.FillByFechas(t, #2044-06-01#, #2044-06-30#))
            Assert.Equal({grande, chica}, {t(0).sucursal, t(1).sucursal})
            Assert.Equal({80D, 40D}, {t(0).monto, t(1).monto})
            Assert.Equal(1180D, Monto(adapter.GetData(), grande, 6))
        Finally
            Borrar(s1, s2)
        End Try
    End Sub

    <Fact>
    Public Sub ResumenLibrarium_FillByFechasAndGetDataBy()
        Dim nombre = "BI-LIB-" & NewKey()
        Dim suc = NewSucursal(nombre)
        Try
            Asiento(suc, 11320005, Nothing, 12, #2044-07-01#, 15D, 0D)
            Asiento(suc, 11320006, Nothing, 12, #2044-07-31#, 25D, 5D)
            Asiento(suc, 11320005, Nothing, 5, #2044-07-15#, 1000D, 0D)   ' another detail
            Dim adapter As New BIDataSetTableAdapters.ResumenLibrariumTableAdapter()
            Dim t As New BIDataSet.ResumenLibrariumDataTable()
            ' The detail 12 entries on both ends of July count, 15 + 25 − 5 = 35, so the end date
            ' is inclusive. The detail 5 entry of 1000 appears only in GetData's 1035.
            Assert.Equal(1, adapter.FillByFechas(t, #2044-07-01#, #2044-07-31#))
            Assert.Equal(35D, t(0).monto)
            Assert.Equal(nombre, adapter.GetDataBy(#2044-07-01#, #2044-07-31#)(0).sucursal)
            Assert.Equal(1035D, Monto(adapter.GetData(), nombre, 7))
        Finally
            Borrar(suc)
        End Try
    End Sub
End Class
