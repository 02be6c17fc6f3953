Imports Newtonsoft.Json.Linq
Imports System.IO
Imports System.Net
Imports System.Net.Mail


Public Class f_sujetoexcluido
    Dim data As New conexion
    Public idoperacion As Integer = 108
    Public correo_destino As String
    Public json_enviado, json_respuesta, json_anulacion As String
    Public numerodecontrol As String
    Private exportacionCorrecta As Boolean
    Public Sub EnviarCorreoConAdjuntos()
        Try
            ' Habilitar TLS 1.2
            ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            ' Configuración del servidor SMTP
            Dim correo As String = f_menu.correo.ToString
            Dim contrasena As String = f_menu.contrasena.ToString
            Dim correo_destino As String = tcorreo.Text
            Dim asunto As String = f_menu.asunto.ToString
            Dim cuerpo As String = f_menu.cuerpo.ToString
            ' Variables para almacenar información del correreo
            Dim servidor As String = f_menu.servidor.ToString
            Dim puerto As Integer = CInt(f_menu.puerto)
            ' Crear objeto de correo
            Using mensajeCorreo As New MailMessage()
            mensajeCorreo.From = New System.Net.Mail.MailAddress(correo)
            ' An empty or malformed address throws here and ends in the general Catch.
            mensajeCorreo.To.Add(correo_destino)
            mensajeCorreo.Subject = asunto
            mensajeCorreo.Body = cuerpo
            mensajeCorreo.IsBodyHtml = True
            ' Cargar documentos adjuntos
            Dim directorioEnvio As String = "C:\dte\enviosporcorreo"
            ' Verificar si el directorio existe
            If Directory.Exists(directorioEnvio) Then
                ' Obtener todos los archivos en la carpeta
                Dim archivos As String() = System.IO.Directory.GetFiles(directorioEnvio)
                ' Agregar cada archivo como adjunto al correo
                For Each archivo As String In archivos
                    ' Attachment keeps its file open until the message is disposed.
                    mensajeCorreo.Attachments.Add(New Attachment(archivo))
                Next
            Else
                ' Manejar el caso cuando el directorio no exista
                Throw New System.IO.DirectoryNotFoundException("La carpeta especificada no existe: " & directorioEnvio)
            End If
            ' Configurar y enviar el correo
            Using smtp As New SmtpClient(servidor, puerto)
            smtp.Credentials = New System.Net.NetworkCredential(correo, contrasena)
            ' SmtpClient uses STARTTLS here, so the server port must accept it.
            smtp.EnableSsl = True
            ' Enviar el correo
            smtp.Send(mensajeCorreo)
            End Using
            ' Liberar los archivos adjuntos
            mensajeCorreo.Dispose()
            End Using
        Catch ex As IO.DirectoryNotFoundException
            ' Manejo de la excepción si el directorio no existe
            MessageBox.Show("Error: " & ex.Message, "Carpeta no encontrada", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Catch ex As SmtpException
            ' Manejo de la excepción para errores de SMTP
            MessageBox.Show("Error al enviar el correo: " & ex.Message, "Error SMTP", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            ' Manejo de cualquier otra excepción
            MessageBox.Show("Error inesperado: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Public Function ExportarJsonYGuardar() As String
        f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & idoperacion & "'")
        Try
            ' Obtener las celdas que contienen los JSON
            Dim json_enviado As String = f_menu.dconsulta.Rows(0).Cells(51).Value.ToString()
            Dim json_respuesta As String = f_menu.dconsulta.Rows(0).Cells(52).Value.ToString()
            ' Definir la ruta de salida
            Dim outputFile As String = Path.Combine("C:\dte\enviosporcorreo", numerodecontrol & ".json")
            ' Convertir las cadenas JSON en objetos JSON
            Dim jsonObjectEnviado As JObject = JObject.Parse(json_enviado)
            Dim jsonObjectRespuesta As JObject = JObject.Parse(json_respuesta)
            ' Crear un nuevo objeto JSON que combine ambos objetos
            Dim combinedJson As New JObject()
            ' The file holds {"json_enviado": {...}, "json_respuesta": {...}}; both must parse as
            ' JSON objects, or no file is written.
            combinedJson("json_enviado") = jsonObjectEnviado
            combinedJson("json_respuesta") = jsonObjectRespuesta
            ' Convertir el objeto JSON combinado a una cadena formateada
            Dim jsonFormateado As String = combinedJson.ToString()
            ' Guardar el resultado final en el archivo de salida
            File.WriteAllText(outputFile, jsonFormateado)
            ' Retornar un mensaje de éxito
            Return "JSON exportado exitosamente a: " & outputFile
        Catch ex As Exception
            ' Manejar excepciones y retornar el mensaje de error
            MessageBox.Show("Error al exportar JSON: " & ex.Message)
            Return "Error al exportar JSON: " & ex.Message
        End Try
    End Function
    Private Sub ExportarReportViewerAPDF(nombreArchivo As String)
        exportacionCorrecta = False
        Try
            ' Carpeta de destino para el PDF
            Dim carpetaDestino As String = "C:\dte\enviosporcorreo"
            ' 0. Verificar que la carpeta de destino existe, si no, crearla
            If Not System.IO.Directory.Exists(carpetaDestino) Then
                System.IO.Directory.CreateDirectory(carpetaDestino)
            End If
            '1. Eliminar todos los archivos existentes en la carpeta de destino
            Dim archivosExistentes() As String = System.IO.Directory.GetFiles(carpetaDestino)
            ' The folder is emptied on every export because EnviarCorreoConAdjuntos attaches every
            ' file in it, so leftover files from an earlier document would be sent too.
            For Each archivo As String In archivosExistentes
                System.IO.File.Delete(archivo)
            Next
            ' Variables necesarias para el método Render
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = ""
            Dim streams() As String = Nothing
            Dim warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
            ' 2. Renderizar el reporte en formato PDF en memoria (Byte Array)
            Dim pdfBytes() As Byte = ReportViewer1.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, streams, warnings)
            ' Convertir la ruta relativa en absoluta
            Dim rutaCompleta As String = System.IO.Path.Combine(carpetaDestino, nombreArchivo)
            ' Guardar el PDF en el archivo especificado
            System.IO.File.WriteAllBytes(rutaCompleta, pdfBytes)
            exportacionCorrecta = True
            ' The JSON is written after the folder was cleared, so it travels with the PDF; its
            ' errors appear in its own message box and do not stop the send.
            ExportarJsonYGuardar()
        Catch ex As Exception
            MessageBox.Show("Error al exportar el reporte a PDF: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub f_sujetoexcluido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tcorreo.Text = f_administradordte.correodestino
        ' Callers set idoperacion before showing the form, because Load filters the document and
        ' kardex rows by it.
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idoperacion)
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idoperacion)
        ' Runs after the fills so the report renders the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub benviarporcorreo_Click(sender As Object, e As EventArgs) Handles benviarporcorreo.Click
        ' Set before exporting because both the PDF and the JSON file names are built from
        ' numerodecontrol.
        numerodecontrol = dteproDataSet.documentosemitidos(0).numerodecontrol
        ' The export must run before the send, since the mail attaches whatever the export leaves
        ' in C:\dte\enviosporcorreo.
        ExportarReportViewerAPDF(numerodecontrol & ".pdf")
        If exportacionCorrecta Then
            EnviarCorreoConAdjuntos()
        End If
        ' The form closes even if the export or send failed; failures show only in the message
        ' boxes.
        Me.Close()
    End Sub
End Class
