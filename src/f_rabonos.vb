''' <summary>
''' Fills the general data and the abonos rows for the caja and sucursal chosen on f_reportes, then
''' refreshes the report viewer.
''' </summary>
Public Class f_rabonos
    Public caja As String
    Public sucursal As String
    Private Sub f_rabonos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sucursal = f_reportes.tsucursal.Text
        caja = f_reportes.tfiltro.Text
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Both filters are read from f_reportes once, at load.
        Me.abonosTableAdapter.xcajaxsucursalFillBy(Me.dteproDataSet.abonos, caja, sucursal)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
