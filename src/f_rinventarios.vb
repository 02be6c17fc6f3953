Imports Microsoft.Reporting.WinForms
Public Class f_rinventarios

    Private Sub f_rinventarios_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Turned off so partial table fills raise no constraint errors.
        Me.dteproDataSet.EnforceConstraints = False
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Dim filtro As String = f_reportes.tfiltro.Text
        Select Case filtro
            Case "INCLUIR TODOS"
                productosTableAdapter.Fill(dteproDataSet.productos)
            Case Else
                productosTableAdapter.xlineaFillBy(dteproDataSet.productos, f_reportes.tfiltro.Text)
        End Select
        ' Refreshed only after both tables are filled.
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
