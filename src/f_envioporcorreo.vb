' Sends one email whose attachments are the files found directly in a fixed local folder, started
' from a button on the form. All settings are local constants. The message is built and filled
' with attachments before any SMTP client is created, so a missing folder stops the run without
' connecting. Every outcome is shown to the user in a message box.
Imports System.IO
Imports System.Net.Mail

Public Class f_envioporcorreo
    Public Sub EnviarCorreoConAdjuntos()
        Try
            ' Configuración básica del correo
            Dim remitente As String = "dte@correo-empresa.example"
            Dim contrasena As String = "<CONTRASENA_SMTP>" ' Usa una contraseña segura o de aplicación
            Dim destinatario As String = "soporte@correo-empresa.example"
            Dim asunto As String = "Asunto del correo"
            Dim cuerpo As String = "Este es el cuerpo del correo."
            Dim smtpServer As String = "mail.correo-empresa.example"
            Dim smtpPort As Integer = 587 ' Ajustar según el puerto SMTP

            ' Crear el mensaje de correo
            Using mensaje As New MailMessage()
            mensaje.From = New MailAddress(remitente)
            mensaje.To.Add(destinatario)
            mensaje.Subject = asunto
            mensaje.Body = cuerpo
            mensaje.IsBodyHtml = True

            ' Agregar archivos adjuntos
            Dim carpetaOrigen As String = "C:\dte\enviar"
            If Directory.Exists(carpetaOrigen) Then
                ' GetFiles lists only top-level files, not subfolders; an empty folder still sends
                ' the email, with no attachments.
                Dim archivos As String() = Directory.GetFiles(carpetaOrigen)
                For Each archivo As String In archivos
                    ' Each attachment is released when the message's Using block ends.
                    mensaje.Attachments.Add(New Attachment(archivo))
                Next
            Else
                ' Caught by the first Catch below, which shows a warning rather than an error.
                Throw New DirectoryNotFoundException("La carpeta especificada no existe: " & carpetaOrigen)
            End If

            ' Configurar el cliente SMTP
            Using clienteSmtp As New SmtpClient(smtpServer, smtpPort)
            clienteSmtp.Credentials = New System.Net.NetworkCredential(remitente, contrasena)
            ' With EnableSsl on port 587, SmtpClient upgrades the connection through STARTTLS.
            clienteSmtp.EnableSsl = True ' Usar SSL si el servidor lo requiere

            ' Enviar el correo
            clienteSmtp.Send(mensaje)
            End Using
            End Using
            ' Reached only if Send returned without throwing.
            MessageBox.Show("Correo enviado exitosamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As DirectoryNotFoundException
            MessageBox.Show("Error: " & ex.Message, "Carpeta no encontrada", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As SmtpException
            MessageBox.Show("Error al enviar el correo: " & ex.Message, "Error SMTP", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ' Catches, for example, a malformed address or a file that cannot be read while
            ' attaching.
            MessageBox.Show("Error inesperado: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub f_envioporcorreo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Call EnviarCorreoConAdjuntos()

    End Sub
End Class
