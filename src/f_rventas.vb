Public Class f_rventas

    Private Sub f_rventas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        datosgeneralesTableAdapter.Fill(dteproDataSet.datosgenerales)
        If f_reportes.tfiltro.Text = "INCLUIR TODOS" Then
            ' Constraint checking is switched off only on this branch, so the vendor-filtered fill
            ' below still enforces it.
            dteproDataSet.EnforceConstraints = False
            documentosemitidosTableAdapter.xventayrangoysucursalFillBy(dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)
        ElseIf f_reportes.tfiltro.Text <> "INCLUIR TODOS" Then
            documentosemitidosTableAdapter.xventayrangoysucursalyvendedorFillBy(dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text, f_reportes.nombrevendedor)
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
