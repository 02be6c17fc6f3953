''' <summary>
''' Shows a sales book report of invoices: general data plus the issued documents of type Factura
''' whose range comes from f_reportes.
''' </summary>
Public Class f_librodeventas_factura

    Private Sub f_librodeventas_factura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Constraint checks stay off for the fills below, so loaded rows are not validated against
        ' the dataset's keys and relations.
        Me.dteproDataSet.EnforceConstraints = False

        Dim xdte As String
        xdte = "Factura"

        Me.documentosemitidosTableAdapter.xventaxdteFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, xdte)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
