''' <summary>
''' When the form loads, it reads the range from f_reportes, converts both bounds with CInt, fills
''' the general-data and kardex tables, then refreshes the report viewer.
''' </summary>
Public Class f_ventas_kardex

    Public p1, p2 As String

    Private Sub f_ventas_kardex_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        p1 = f_reportes.desde
        p2 = f_reportes.hasta
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.kardexTableAdapter.xventadekardexFillBy(Me.dteproDataSet.kardex, CInt(p1), CInt(p2))

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
