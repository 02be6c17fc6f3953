''' <summary>
''' Fills the report's dataset with general data and with the issued documents and kardex rows of
''' one operation, then renders the report.
''' </summary>
Public Class f_facturaexportacion
    ''' <summary>
    ''' Set this before the form loads, because the Load handler filters by it.
    ''' </summary>
    Public idoperacion As Integer
    Private Sub f_facturaexportacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idoperacion)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idoperacion)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
