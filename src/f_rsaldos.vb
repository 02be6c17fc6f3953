' On load, fills company data and tipo-filtered clients, then renders the report.
Imports Microsoft.Reporting.WinForms
Public Class f_rsaldos
    ''' <summary>
    ''' Set before showing the form, since Load filters clients by it.
    ''' </summary>
    Public tipo As String
    Private Sub f_rsaldos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)

        clientesTableAdapter.xtipoFillBy(dteproDataSet.clientes, tipo)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
