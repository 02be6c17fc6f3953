''' <summary>
''' On load, fills general data plus the kardex and issued documents for one operation id, then
''' renders the report.
''' </summary>
Public Class f_rajustesetraslados

    ''' <summary>
    ''' Must be set before the form loads, because Load reads it once.
    ''' </summary>
    Public idoperacion As Integer = 247

    Private Sub f_rajustesetraslados_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)

        kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idoperacion)
        documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idoperacion)


        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
