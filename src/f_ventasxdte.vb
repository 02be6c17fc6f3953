''' <summary>
''' When the form loads, it fills general data, turns off dataset constraint checks so the filtered
''' fill is not rejected for constraint violations, loads issued documents using f_reportes' range
''' and filter text, then refreshes the report.
''' </summary>
Public Class f_ventasxdte

    Private Sub f_ventasxdte_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.dteproDataSet.EnforceConstraints = False
        Me.documentosemitidosTableAdapter.xventaxdteFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tfiltro.Text)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
