' Fills the dataset with general data and the detail rows of the operation in idoperacion, then
' shows them in a local report.
Imports Microsoft.Reporting.WinForms

Public Class f_cotizacion_normal

    Public idoperacion As Integer

    Private Sub f_cotizacion_normal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Set idoperacion before the form loads, because this fill uses it; an Integer field left
        ' unset is 0.
        Me.cotizaciones_detalleTableAdapter.xidoperacionFillBy(Me.dteproDataSet.cotizaciones_detalle, idoperacion)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.RefreshReport()
    End Sub

End Class
