''' <summary>
''' Fills the general data and the quote detail rows for idoperacion, then renders the report;
''' callers must set idoperacion before the form loads.
''' </summary>
Public Class f_rcotizaciones
    Public idoperacion As Integer
    Private Sub f_rcotizaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.cotizaciones_detalleTableAdapter.xidoperacionFillBy(Me.dteproDataSet.cotizaciones_detalle, idoperacion)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
