''' <summary>
''' Previews a PrintDocument handed in through Doc and, after the user confirms, asks f_reportes to
''' print the ticket.
''' </summary>
Public Class f_vistapreviaarqueo
    Public Doc As Printing.PrintDocument
    Private Sub f_vistapreviaarqueo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Doc must be assigned before the form is shown; otherwise the form warns and closes
        ' itself.
        If Doc Is Nothing Then
            MessageBox.Show("No hay documento para previsualizar.", "Vista previa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
            Exit Sub
        End If
        Me.ppcTicket.Document = Doc
        Me.ppcTicket.Zoom = 1
        If Doc Is Nothing Then
            MessageBox.Show("No hay documento para previsualizar.", "Vista previa", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
            Exit Sub
        End If
        ' Zoom
        Me.ppcTicket.AutoZoom = False
        ' AutoZoom is turned off so the fixed 1.0 zoom, actual size, is kept instead of the page
        ' being fitted to the control.
        Me.ppcTicket.Zoom = 1.0
        Me.ppcTicket.Document = Doc
    End Sub

    Private Sub bVistaPrevia_Click(sender As Object, e As EventArgs) Handles bVistaPrevia.Click
        ' Printing runs only on a Yes answer; No leaves the preview open.
        If MsgBox("¿Desea imprimir el ticket?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Imprimir ticket") = MsgBoxResult.Yes Then

            f_reportes.ImprimirTicket()

        End If
    End Sub

    Private Sub ppcTicket_Click(sender As Object, e As EventArgs) Handles ppcTicket.Click

    End Sub
End Class
