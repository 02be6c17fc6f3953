Imports System.Net.Mail
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO

Public Class f_factura
    Inherits Form
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Dim data As New DTE_Pro.conexion
    Public idoperacion As Integer
    Public correo_destino, json_enviado, json_respuesta, json_anulacion, numerodecontrol As String
    Private exportacionCorrecta As Boolean
    ''' <summary>
    ''' Sends only when both files exist. A missing PDF stops before the JSON is checked.
    ''' </summary>
    Public Sub EnviarCorreoConAdjuntos()
        Try
            ' Habilitar TLS 1.2
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

            Dim fromAddress As String = f_menu.correo.ToString()
            Dim password As String = f_menu.contrasena.ToString()
            Dim toAddress As String = Me.tcorreo.Text
            Dim subject As String = f_menu.asunto.ToString()
            Dim body As String = f_menu.cuerpo.ToString()
            Dim server As String = f_menu.servidor.ToString()
            ' A non-numeric puerto throws here and falls to the generic Catch.
            Dim port As Integer = CInt(f_menu.puerto)
            ' Configurar el mensaje
            Using message As New MailMessage()
            ' Correo y nombre del usuario que envía la clave de acceso y documentos
            message.From = New MailAddress(fromAddress, f_menu.tnombrecomercial.Text)
            ' An empty or malformed address throws FormatException, handled by the generic Catch.
            message.To.Add(toAddress)
            message.Subject = subject
            message.Body = body
            message.IsBodyHtml = True ' Configuración del correo en formato de HTML

            ' Ruta del archivo PDF y JSON que se desea adjuntar
            Dim pdfPath As String = Path.Combine("C:\dte\enviosporcorreo", numerodecontrol & ".pdf")
            Dim jsonPath As String = Path.Combine("C:\dte\enviosporcorreo", numerodecontrol & ".json")

            ' Verificar si el archivo PDF existe y adjuntarlo al correo
            If System.IO.File.Exists(pdfPath) Then
                message.Attachments.Add(New Attachment(pdfPath))
            Else
                MessageBox.Show("No se encontró el archivo PDF.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Verificar si el archivo JSON existe y adjuntarlo al correo
            If System.IO.File.Exists(jsonPath) Then
                message.Attachments.Add(New Attachment(jsonPath))
            Else
                MessageBox.Show("No se encontró el archivo JSON.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Configurar el cliente SMTP para enviar el correo
            Using smtpClient As New System.Net.Mail.SmtpClient(server, port) ' Puede cambiar según el proveedor de correo
            smtpClient.Credentials = New System.Net.NetworkCredential(fromAddress, password)
            ' With EnableSsl, SmtpClient uses STARTTLS, so the port must accept STARTTLS rather
            ' than implicit SSL.
            smtpClient.EnableSsl = True

            ' Enviar el correo
            smtpClient.Send(message)
            End Using

            ' Notificación de éxito
            MessageBox.Show("Correo enviado exitosamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using

        Catch ex As System.IO.DirectoryNotFoundException
            ' Manejo de excepción: Directorio o archivo no encontrado
            MessageBox.Show("Error: " & ex.Message, "Carpeta no encontrada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As SmtpException
            ' Manejo de excepción: Error relacionado con el envío del correo (SMTP)
            MessageBox.Show("Error al enviar el correo: " & ex.Message, "Error SMTP", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ' Manejo de cualquier otro tipo de excepción
            MessageBox.Show("Error inesperado: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Function ExportarJsonYGuardar() As String
        f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & idoperacion & "'")

        Try
            ' Obtener el contenido de las columnas de índice 51 y 52
            Dim contenidoColumna45 As String = f_menu.dconsulta.Rows(0).Cells(51).Value.ToString()
            Dim contenidoColumna46 As String = f_menu.dconsulta.Rows(0).Cells(52).Value.ToString()

            Dim archivoJsonRuta As String = Path.Combine("C:\dte\enviosporcorreo", numerodecontrol & ".json")

            ' Parsear los JSON desde las columnas
            Dim jsonColumna45 = JObject.Parse(contenidoColumna45)
            Dim jsonColumna46 = JObject.Parse(contenidoColumna46)

            ' Crear un objeto JSON combinando ambos
            Dim jsonCombinado As New JObject()
            ' These two keys define the layout of the attached file.
            jsonCombinado("json_enviado") = jsonColumna45
            jsonCombinado("json_respuesta") = jsonColumna46

            ' Convertir el objeto combinado a string
            Dim jsonCombinadoString = jsonCombinado.ToString()

            ' Guardar el JSON combinado en el archivo
            File.WriteAllText(archivoJsonRuta, jsonCombinadoString)

            exportacionCorrecta = True
            Return "JSON exportado exitosamente a: " & archivoJsonRuta
        Catch ex As Exception
            MessageBox.Show("Error al exportar JSON: " & ex.Message)
            Return "Error al exportar JSON: " & ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Renders the report to C:\dte\enviosporcorreo, then writes the JSON with numerodecontrol as
    ''' the base name. The mail step looks for both files by that name, so nombreArchivo must be
    ''' numerodecontrol &amp; ".pdf".
    ''' </summary>
    Private Sub ExportarReportViewerAPDF(nombreArchivo As String)
        exportacionCorrecta = False
        Try
            ' Definir la ruta donde se guardará el archivo PDF
            Dim directorioDestino As String = "C:\dte\enviosporcorreo"

            ' Verificar si el directorio existe, si no, crearlo
            If Not IO.Directory.Exists(directorioDestino) Then
                ' ExportarJsonYGuardar writes into this folder without creating it, so it must run
                ' after this step.
                IO.Directory.CreateDirectory(directorioDestino)
            End If

            ' Exportar el reporte a PDF
            Dim mimeType As String = ""
            Dim encoding As String = ""
            Dim extension As String = ""

            Dim bytes As Byte() = reportviawer_ticket.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, Nothing, Nothing)

            ' Guardar el archivo PDF en el directorio
            Dim rutaCompleta As String = System.IO.Path.Combine(directorioDestino, nombreArchivo)
            System.IO.File.WriteAllBytes(rutaCompleta, bytes)

            ' Runs only when rendering and writing the PDF succeeded. A render failure jumps to
            ' the Catch, and no JSON is written.
            ExportarJsonYGuardar()

        Catch ex As Exception
            ' Manejo de excepciones
            MessageBox.Show("Error al exportar el reporte a PDF: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub f_factura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)

        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("printcode", f_menu.imprimircodigoendte))


        Me.reportviawer_ticket.LocalReport.SetParameters(parameters)

        ' Lets the tables fill with only this operation's rows without constraint errors.
        Me.dteproDataSet.EnforceConstraints = False
        ' The mail goes to whatever tcorreo holds at send time, not to correo_destino.
        tcorreo.Text = correo_destino
        Me.dteproDataSet.EnforceConstraints = False

        ' idoperacion must be set before the form loads, since it filters both filled tables.
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idoperacion)
        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idoperacion)

        Me.reportviawer_ticket.RefreshReport()
    End Sub

    Private Sub benviarporcorreo_Click(sender As System.Object, e As System.EventArgs) Handles benviarporcorreo.Click
        ExportarReportViewerAPDF(numerodecontrol & ".pdf")
        If exportacionCorrecta Then
            EnviarCorreoConAdjuntos()
        End If
        ' Closes even when sending failed; errors have already been shown.
        Me.Close()
    End Sub
End Class
