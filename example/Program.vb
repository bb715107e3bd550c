' The library's start: sends a talonario (a book of receipts) to a branch through comprobantes_situTableAdapter.Insert,
' then lists every talonario with GetData. Usage: Example <nro_talonario> <tipo> <nro_desde> <nro_hasta> <fecha_envio> <id_suc>
Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 6 Then
            Console.Error.WriteLine("usage: Example <nro_talonario> <tipo> <nro_desde> <nro_hasta> <fecha_envio yyyy-mm-dd> <id_suc>")
            Return 2
        End If
        Dim adapter As New comprobantes_situTableAdapter()
        adapter.Insert(CUInt(args(0)), args(1), CUInt(args(2)), CUInt(args(3)), Date.Parse(args(4), Globalization.CultureInfo.InvariantCulture), CUShort(args(5)))
        For Each talonario In adapter.GetData()
            Console.WriteLine($"{talonario.id_comprobante}: talonario {talonario.nro_talonario} {talonario.tipo} {talonario.nro_desde}-{talonario.nro_hasta} sent {talonario.fecha_envio:yyyy-MM-dd} to branch {talonario.id_suc}")
        Next
        Return 0
    End Function
End Module
