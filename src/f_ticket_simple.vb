' Displays a ticket report for one operation, filling the document and kardex rows that match
' idoperacion, plus the general data, on load; F5 or the print button opens the print dialog and
' then closes the form.
Imports Microsoft.Reporting.WinForms
Public Class f_ticket_simple
    ''' <summary>
    ''' Set this before showing the form, because Load filters its rows by it.
    ''' </summary>
    Public idoperacion As Integer
    Public tipodocumento As Integer
    Public correo_destinatario As String
    Public llamadodesde As String
    Public numerodecontrol As String
    Private Sub f_ticket_simple_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            bimprimir.PerformClick()
        End If
    End Sub

    Private Sub f_ticket_simple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets F5 reach the form even while a child control has focus.
        Me.KeyPreview = True
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, Me.idoperacion)
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, Me.idoperacion)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub bimprimir_Click(sender As Object, e As EventArgs) Handles bimprimir.Click
        ReportViewer1.PrintDialog()
        ' The form closes whatever the print dialog's result.
        Me.Close()
    End Sub
End Class
