' Shows a printable ticket for one operation in a report viewer and, when printing, can pass the
' operation to a form for its document type so it is emailed. Callers set idoperacion and the
' other public fields before the form loads, because Load fills the dataset tables by that id. The
' print button sends the email first when a recipient is present, then opens the print dialog,
' closes this form and puts focus back on emisordte's barcode box.
Imports Microsoft.Reporting.WinForms
Public Class f_ticketfactura
    Public idoperacion As Int32
    Public tipodocumento As Integer
    Public correo_destinatario As String
    Public llamadodesde As String
    Public numerodecontrol As String
    Private Sub f_ticketfactura_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' F5 runs the same path as clicking the print button; this only reaches the form because Load
    ''' turns on KeyPreview.
    ''' </summary>
    Private Sub f_ticketfactura_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F5) Then
            bimprimir.PerformClick()
        End If
    End Sub

    Private Sub f_ticketfactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        ' Constraints are off so that filling related tables with filtered subsets does not raise
        ' constraint errors.
        Me.dteproDataSet.EnforceConstraints = False

        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, Me.idoperacion)

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)

        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, Me.idoperacion)
        ' The report is rendered only after all three tables are filled, so it shows complete
        ' data.
        Me.ReportViewer_ticket.RefreshReport()
    End Sub

    Private Sub bimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bimprimir.Click
        ' When the recipient is null or empty, no email form is opened and the ticket is only
        ' printed.
        If Not String.IsNullOrEmpty(correo_destinatario) Then


            ' Each case fills the target form, shows it and clicks its email button; any other
            ' type skips the email.
            Select Case tipodocumento
                Case "03"
                    f_creditofiscal.idopracion = Me.idoperacion
                    f_creditofiscal.correo_destino = Me.correo_destinatario
                    f_creditofiscal.nc_tipodtediferentea = "Comprobante de crédito fiscal"
                    f_creditofiscal.llamadodesde = "facturacion"
                    f_creditofiscal.Show()
                    f_creditofiscal.benviarporcorreo.PerformClick()
                Case "05"
                    f_creditofiscal.idopracion = Me.idoperacion
                    f_creditofiscal.nc_tipodtediferentea = "Nota  de crédito"
                    f_creditofiscal.correo_destino = Me.correo_destinatario
                    f_creditofiscal.llamadodesde = "facturacion"
                    f_creditofiscal.Show()
                    MsgBox("tomo el valor de dif a : " + f_creditofiscal.nc_tipodtediferentea)
                    f_creditofiscal.benviarporcorreo.PerformClick()
                Case "01"
                    f_factura.idoperacion = Me.idoperacion
                    f_factura.correo_destino = Me.correo_destinatario
                    f_factura.Show()
                    f_factura.numerodecontrol = Me.numerodecontrol
                    f_factura.benviarporcorreo.PerformClick()
                Case "14"
                    f_sujetoexcluido.idoperacion = Me.idoperacion
                    f_sujetoexcluido.correo_destino = Me.correo_destinatario
                    f_sujetoexcluido.Show()
                    f_sujetoexcluido.benviarporcorreo.PerformClick()

            End Select
        End If
        ' The print dialog opens whether or not an email was sent.
        ReportViewer_ticket.PrintDialog()
        Me.Close()
        emisordte.tcodigodebarras.Focus()
    End Sub

End Class
