''' <summary>
''' Fills datosgenerales and documentosemitidos, then refills documentosemitidos with only "Factura
''' de sujeto excluido" rows in the f_reportes.desde to hasta range, and redraws the viewer.
''' </summary>
Public Class r_librosujetoexcluido
    Private Sub r_librosujetoexcluido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.documentosemitidosTableAdapter.Fill(Me.dteproDataSet.documentosemitidos)
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Turned off before the filtered fill, so that fill does not throw on dataset constraint
        ' checks.
        Me.dteproDataSet.EnforceConstraints = False
        Dim nombredte As String = "Factura de sujeto excluido"
        Me.documentosemitidosTableAdapter.xrangoytipodocumentoFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, nombredte)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
