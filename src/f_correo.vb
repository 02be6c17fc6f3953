' Loads SMTP settings and a message template from the correo table into the text boxes and the
' public fields, saves edits back to that table, and sends a test message. Form load and the save
' button are the only places in this form that copy the text boxes into the fields that
' EnviarCorreo reads, so a send uses the last loaded or saved values, not unsaved edits. Results
' are shown in message boxes.
Imports System.Net.Mail
Public Class f_correo
    Dim data As New conexion
    Public servidor, puerto, correo, contrasena, asunto, cuerpo, destinatario As String

    Public Sub EnviarCorreo()
        Try
            ' If no row existed at load and nothing was saved, correo is Nothing and ToString
            ' throws; the Catch below reports it.
            Dim remitente As String = correo.ToString()
            Dim clave As String = contrasena.ToString()
            ' This local hides the public destinatario field, so the recipient always comes from
            ' the text box.
            Dim destinatario As String = tcorredestino.Text
            Dim smtphost As String = servidor

            Using mail As New System.Net.Mail.MailMessage()
            mail.From = New MailAddress(remitente)
            mail.To.Add(destinatario)
            mail.Subject = asunto
            mail.Body = cuerpo
            mail.IsBodyHtml = False


            Using smtp As New System.Net.Mail.SmtpClient(smtphost)
            ' puerto is text and is converted to an integer here, so "587" becomes 587;
            ' non-numeric text throws and is caught.
            smtp.Port = puerto
            smtp.Credentials = New System.Net.NetworkCredential(remitente, clave)
            smtp.EnableSsl = True
            smtp.Send(mail)
            End Using
            End Using

            MsgBox("Correo enviado correctamente.", vbInformation)
        Catch ex As Exception
            MsgBox("Error al enviar el correo: " & ex.Message, vbCritical)
        End Try
    End Sub
    
    Private Sub f_correo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        f_menu.dconsulta.DataSource = data.consultar("Select * from correo")
        If f_menu.dconsulta.Rows.Count > 0 Then
            ' Only the first row is read; cells 1 to 6 are taken in table column order, and cell 0
            ' is unused.
            tservidorsmtp.Text = f_menu.dconsulta.Rows(0).Cells(1).Value
            tpuerto.Text = f_menu.dconsulta.Rows(0).Cells(2).Value
            tcorreo.Text = f_menu.dconsulta.Rows(0).Cells(3).Value
            tcontrasena.Text = f_menu.dconsulta.Rows(0).Cells(4).Value
            tasunto.Text = f_menu.dconsulta.Rows(0).Cells(5).Value
            tcuerpo.Text = f_menu.dconsulta.Rows(0).Cells(6).Value
            servidor = tservidorsmtp.Text
            puerto = tpuerto.Text
            correo = tcorreo.Text
            contrasena = tcontrasena.Text
            asunto = tasunto.Text
            cuerpo = tcuerpo.Text
        End If
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        servidor = tservidorsmtp.Text
        puerto = tpuerto.Text
        correo = tcorreo.Text
        contrasena = tcontrasena.Text
        asunto = tasunto.Text
        cuerpo = tcuerpo.Text

        ' This query only decides between update and insert, by checking whether any row exists.
        f_menu.dconsulta.DataSource = data.consultar("Select * from correo")
        If f_menu.dconsulta.Rows.Count > 0 Then
            ' With no WHERE clause every row gets these values; doubling quotes keeps literals
            ' intact, so O'Neil is stored as O''Neil.
            data.ejecutarcomandoOledb("Update correo set servidor = '" & Replace(servidor, "'", "''") & "', puerto = '" & Replace(puerto, "'", "''") & "', correo = '" & Replace(correo, "'", "''") & "' , contrasena = '" & Replace(contrasena, "'", "''") & "', asunto = '" & Replace(asunto, "'", "''") & "', cuerpo = '" & Replace(cuerpo, "'", "''") & "'")
        Else
            data.ejecutarcomandoOledb("Insert into correo (servidor, puerto, correo, contrasena, asunto, cuerpo) values ('" & Replace(servidor, "'", "''") & "', '" & Replace(puerto, "'", "''") & "', '" & Replace(correo, "'", "''") & "', '" & Replace(contrasena, "'", "''") & "', '" & Replace(asunto, "'", "''") & "', '" & Replace(cuerpo, "'", "''") & "')")
        End If

        MsgBox("Actualizado exitosamente", vbInformation)

    End Sub

    Private Sub benviar_Click(sender As Object, e As EventArgs) Handles benviar.Click
        ' Only emptiness is checked here; the address format is checked when MailAddress parses it
        ' during the send.
        If tcorredestino.TextLength > 0 Then

            EnviarCorreo()
        Else
            MsgBox("Debes poner un correo de prueba", vbCritical)
        End If
    End Sub

    
End Class
