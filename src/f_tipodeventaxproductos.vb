''' <summary>
''' Loads the general data and the kardex sales rows for the date range that f_reportes.desde and
''' hasta hold at load time, then renders the report.
''' </summary>
Public Class f_tipodeventaxproductos
    Public p1 As String
    Public p2 As String

    Private Sub f_tipodeventaxproductos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p1 = f_reportes.desde
        p2 = f_reportes.hasta
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.kardexTableAdapter.xventadekardexFillBy(Me.dteproDataSet.kardex, p1, p2)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
