''' <summary>
''' On load, fills general data and the purchase documents for the date range and branch chosen on
''' f_reportes, then renders the report.
''' </summary>
Public Class f_rcompras

    Private Sub f_rcompras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)


        Select Case f_reportes.tfiltro.Text

            Case "INCLUIR TODOS"

                documentosemitidosTableAdapter.xcomprayrangoysucursalFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text)


            ' Any other filter text runs the same query, narrowed further to the supplier id held
            ' in f_reportes.idproveedor.
            Case Is <> "INCLUIR TODOS"

                documentosemitidosTableAdapter.xcomprayrangoysucyidproveedorFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, f_reportes.tsucursal.Text, f_reportes.idproveedor)

        End Select

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
