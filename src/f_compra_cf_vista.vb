''' <summary>
''' Fills a dataset with the datosgenerales table and the documentosemitidos and kardex rows of one
''' operation when the form loads, then shows them in the report viewer.
''' </summary>
Public Class f_compra_cf_vista
    Dim data As New conexion
    Public idoperacion As Integer
    Public correo_destino As String
    Public json_enviado As String
    Public json_respuesta As String
    Public json_anulacion As String
    Public numerodecontrol As String
    ''' <summary>
    ''' Set this before the form is shown, because Load reads it once to pick which operation's rows
    ''' go into the report.
    ''' </summary>
    Public idopracion As Integer
    Public llamadodesde As String


    Private Sub f_compra_cf_vista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        ' Both fills filter on idopracion, not idoperacion; a caller that sets only idoperacion
        ' gets operation 0.
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idopracion)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idopracion)

        ' The refresh comes after all three fills so the report is drawn from the loaded tables,
        ' not empty ones.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
