Imports Microsoft.Reporting.WinForms
Public Class f_rkardex

    Private Sub f_rkardex_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Dim filtro As String = f_reportes.tfiltro.Text
        If filtro = "INCLUIR TODOS" Then
            kardexTableAdapter.xrangoFillBy(dteproDataSet.kardex, f_reportes.desde, f_reportes.hasta)
        ElseIf (filtro <> "INCLUIR TODOS") Then
            kardexTableAdapter.xcodigoFillBy(dteproDataSet.kardex, f_reportes.tcodigo.Text)
        End If
        ' Runs after the kardex fill so the report shows the chosen rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
