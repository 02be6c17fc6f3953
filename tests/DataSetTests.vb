Imports DTE_Pro
Imports DTE_Pro.dteproDataSetTableAdapters

''' <summary>
''' The typed dataset dteproDataSet and its TableAdapters, filled the way the report forms fill them
''' (f_factura.vb:173-174, f_rventas.vb:4-9), on the connection the program reads from My.Settings.
''' </summary>
Public Class DataSetTests

    Private Shared Sub Documento(idoperacion As Integer, fechaCount As Integer, metodo As String, desde As String, codigo As String, estado As String, total As Single)
        PruebaBase.Ejecutar("INSERT INTO documentosemitidos (idoperacion, fecha_count, metodo, desde, tipodocumento, tipodocumento_codigo, estado, vendedor, totalapagar) VALUES (" &
                            idoperacion & ", " & fechaCount & ", '" & metodo & "', '" & desde & "', 'Factura', '" & codigo & "', '" & estado & "', 'ANA', " & total.ToString(Globalization.CultureInfo.InvariantCulture) & ")")
    End Sub

    <Fact>
    Public Sub XidoperacionFillBy_LlenaLosDocumentosDeLaOperacionYLosDatosGenerales()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM documentosemitidos WHERE idoperacion IN (880001, 880002)")
        Documento(880001, 500, "VENTA", "SUC1", "01", "PROCESADO", 12.5)
        Documento(880001, 500, "VENTA", "SUC1", "01", "PROCESADO", 7.25)
        Documento(880002, 500, "VENTA", "SUC1", "01", "PROCESADO", 99)

        Dim ds As New dteproDataSet()
        Dim documentos As New documentosemitidosTableAdapter()
        Dim datos As New datosgeneralesTableAdapter()
        Assert.Equal(2, documentos.xidoperacionFillBy(ds.documentosemitidos, 880001))
        Assert.Equal(1, datos.Fill(ds.datosgenerales))

        Assert.Equal({7.25F, 12.5F}, ds.documentosemitidos.Select(Function(r) r.totalapagar).OrderBy(Function(v) v))
        Assert.All(ds.documentosemitidos, Sub(r) Assert.Equal(880001, r.idoperacion))
        Assert.False(String.IsNullOrEmpty(ds.datosgenerales(0).nombre))
    End Sub

    <Fact>
    Public Sub XventayrangoysucursalFillBy_DejaFueraLoQueNoEsVentaProcesadaDeLaSucursalEnElRango()
        PruebaBase.Preparar()
        PruebaBase.Ejecutar("DELETE FROM documentosemitidos WHERE idoperacion BETWEEN 880010 AND 880019")
        Documento(880010, 70005, "VENTA", "SUCDS", "01", "PROCESADO", 10)   ' the only one inside the rule
        Documento(880011, 70011, "VENTA", "SUCDS", "01", "PROCESADO", 11)   ' after hasta
        Documento(880012, 70005, "VENTA", "SUCDS", "01", "ANULADO", 12)     ' cancelled
        Documento(880013, 70005, "VENTA", "SUCDS", "05", "PROCESADO", 13)   ' credit note
        Documento(880014, 70005, "VENTA", "SUCDS", "14", "PROCESADO", 14)   ' sujeto excluido
        Documento(880015, 70005, "VENTA", "OTRA", "01", "PROCESADO", 15)    ' other branch
        Documento(880016, 70005, "COMPRA", "SUCDS", "01", "PROCESADO", 16)  ' purchase

        Dim ds As New dteproDataSet()
        Dim documentos As New documentosemitidosTableAdapter()
        Assert.Equal(1, documentos.xventayrangoysucursalFillBy(ds.documentosemitidos, 70000, 70010, "SUCDS"))
        Assert.Equal(880010, ds.documentosemitidos(0).idoperacion)
    End Sub
End Class
