''' <summary>
''' Fills datosgenerales, then documentosemitidos filtered by dte and the f_reportes.desde to hasta
''' range, and redraws the report viewer.
''' </summary>
Public Class f_libroventascf
    ''' <summary>
    ''' Set this before showing the form, because Load reads it.
    ''' </summary>
    Public dte As String
    Private Sub f_libroventascf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBox("ste seleccionado es " & dte)
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.dteproDataSet.EnforceConstraints = False
        Me.documentosemitidosTableAdapter.xventaxdteFillBy(Me.dteproDataSet.documentosemitidos, f_reportes.desde, f_reportes.hasta, dte)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
