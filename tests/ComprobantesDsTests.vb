''' <summary>
''' Round-trips a comprobantes_situ row: it inserts a row under a talonario number from NewKey,
''' finds it through GetData and checks each column. It then deletes the row by its generated
''' id_comprobante and checks it is gone, so the delete also serves as cleanup.
''' </summary>
Public Class ComprobantesDsTests
    <Fact>
    Public Sub ComprobantesSitu_InsertGetDataDelete()
        Dim adapter As New comprobantesDsTableAdapters.comprobantes_situTableAdapter()
        Dim talonario = CUInt(NewKey())
        adapter.Insert(talonario, "A", 1401UI, 1500UI, #2026-12-15#, 7US)

        Dim row = adapter.GetData().Cast(Of comprobantesDs.comprobantes_situRow)().Single(Function(r) r.nro_talonario = talonario)
        Assert.Equal("A", row.tipo)
        Assert.Equal(1401UI, row.nro_desde)
        Assert.Equal(1500UI, row.nro_hasta)
        Assert.Equal(#2026-12-15#, row.fecha_envio)
        Assert.Equal(7US, row.id_suc)

        Assert.Equal(1, adapter.Delete(CInt(row.id_comprobante)))
        Assert.DoesNotContain(adapter.GetData().Cast(Of comprobantesDs.comprobantes_situRow)(), Function(r) r.nro_talonario = talonario)
    End Sub
End Class
