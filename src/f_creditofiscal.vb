Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Net.Mail
Imports Newtonsoft.Json.Linq

''' <summary>
''' Previews the credit-invoice report and, on request, writes the PDF and JSON files into
''' C:\dte\enviosporcorreo and mails both to the customer.
''' </summary>
Public Class f_creditofiscal

    Public nc_tipodtediferentea As String
    Private data As New conexion
    Public idoperacion As Integer
    Public idrelacion As Integer
    Public correo_destino As String
    Public json_enviado As String
    Public json_respuesta As String
    Public json_anulacion As String
    Public numerodecontrol As String
    Public idopracion As Integer
    Public llamadodesde As String

    ' Función para enviar correo con los archivos PDF y JSON adjuntos
    Public Sub EnviarCorreoConAdjuntos()
        Try
            ' Capturamos los datos del formulario
            Dim destinatario As String = f_menu.correo.ToString
            Dim contrasena As String = f_menu.contrasena.ToString
            ' ExportarJsonYGuardar fills this text from the stored correo column only when it is
            ' empty or the sale itself sends it, so an address typed before clicking is kept.
            Dim origen As String = tcorreo.Text
            Dim asunto As String = f_menu.asunto.ToString
            Dim cuerpo As String = f_menu.cuerpo.ToString
            Dim servidor As String = f_menu.servidor.ToString
            Dim puerto As Integer = f_menu.puerto
            ' This setting is process-wide and affects every later connection, not only this
            ' SmtpClient.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

            ' Guardamos ambos archivos directamente en la carpeta base según tu requerimiento
            Dim carpetaBaseEnvio As String = "C:\dte\enviosporcorreo" & Path.DirectorySeparatorChar

            ' Ruta final sin importar el tipo de numeración
            Dim archivoPDFDTE As String = carpetaBaseEnvio & numerodecontrol & ".pdf"
            ' These paths must match the folder and names the exports wrote (with Path.Combine), so
            ' the base ends in the system's separator.
            Dim archivoJSON As String = carpetaBaseEnvio & numerodecontrol & ".json"

            ' ======================================================
            ' VALIDACIONES DE EXISTENCIA DE ARCHIVOS
            ' ======================================================
            If Not System.IO.File.Exists(archivoPDFDTE) Then
                MessageBox.Show("No se encontró el archivo PDF.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If Not System.IO.File.Exists(archivoJSON) Then
                MessageBox.Show("No se encontró el archivo JSON.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' ======================================================
            ' CREAR MENSAJE DE CORREO
            ' ======================================================
            Using mensajeCorreo As New MailMessage()
                ' Configurar remitente, destinatario y otros detalles del correo
                mensajeCorreo.From = New MailAddress(destinatario, f_menu.tnombrecomercial.Text)
                mensajeCorreo.To.Add(origen)  ' Dirección del destinatario
                mensajeCorreo.Subject = asunto ' Asunto del correo
                mensajeCorreo.Body = cuerpo ' Cuerpo del correo
                mensajeCorreo.IsBodyHtml = True  ' Especificar si el cuerpo es HTML

                ' Adjuntar los archivos PDF y JSON
                mensajeCorreo.Attachments.Add(New System.Net.Mail.Attachment(archivoPDFDTE)) ' Agregar archivo PDF
                mensajeCorreo.Attachments.Add(New System.Net.Mail.Attachment(archivoJSON)) ' Agregar archivo JSON

                ' Configuración del servidor SMTP (puede variar según tu proveedor de correo)
                Using smtpClient As New SmtpClient(servidor, puerto)
                    ' The login account is the same f_menu.correo address used as From.
                    smtpClient.Credentials = New Net.NetworkCredential(destinatario, contrasena) ' Autenticación si es necesaria
                    smtpClient.EnableSsl = True ' Usar SSL si lo necesitas (dependiendo de tu servidor SMTP)

                    ' Enviar el correo
                    smtpClient.Send(mensajeCorreo)
                End Using
            End Using

            MessageBox.Show("Correo enviado exitosamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As SmtpException
            ' SmtpException must stay before the general Exception, or this branch is never
            ' reached.
            MessageBox.Show("Error al enviar el correo: " & ex.Message, "Error SMTP", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("Error inesperado: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Function ExportarJsonYGuardar() As String
        Try
            If llamadodesde = "administradordte" Then
                ' Cells(3) holds the operation id. For any other llamadodesde, idoperacion keeps
                ' its previous value.
                idoperacion = f_administradordte.ddatos.CurrentRow.Cells(3).Value
            ElseIf llamadodesde = "facturacion" Then
                idoperacion = f_ticketfactura.idoperacion
            End If

            Dim dt As DataTable = data.consultar("SELECT * FROM documentosemitidos WHERE idoperacion = " & idoperacion)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Return "No se encontró documentosemitidos para idoperacion: " & idoperacion
            End If

            Dim row As DataRow = dt.Rows(0)
            correo_destino = If(IsDBNull(row("correo")), "", row("correo").ToString())
            ' From facturacion, Load's address is f_administradordte's, not this sale's.
            If llamadodesde = "facturacion" OrElse String.IsNullOrWhiteSpace(tcorreo.Text) Then
                tcorreo.Text = correo_destino
            End If

            ' The columns are read by position, so reordering the table changes what is read.
            ' These locals hide the public fields of the same name, which stay unchanged.
            Dim json_enviado As String = If(IsDBNull(row(51)), "", row(51).ToString()) ' Columna AZ
            Dim json_respuesta As String = If(IsDBNull(row(52)), "", row(52).ToString()) ' Columna BA

            If String.IsNullOrWhiteSpace(json_enviado) Then
                Return "json_enviado está vacío (columna 51)."
            End If

            If String.IsNullOrWhiteSpace(json_respuesta) Then
                Return "json_respuesta está vacío (columna 52)."
            End If

            ' Carpeta base de envíos
            Dim carpetaBaseEnvio As String = "C:\dte\enviosporcorreo"
            If Not IO.Directory.Exists(carpetaBaseEnvio) Then
                IO.Directory.CreateDirectory(carpetaBaseEnvio)
            End If

            ' Ruta de archivo JSON
            Dim rutaArchivo As String = Path.Combine(carpetaBaseEnvio, numerodecontrol & ".json")

            ' Crear JSON combinado
            Dim objE As JObject = JObject.Parse(json_enviado)
            Dim objR As JObject = JObject.Parse(json_respuesta)

            ' The resulting shape is {"json_enviado": {...}, "json_respuesta": {...}}.
            ' JObject.Parse throws if either text is not a JSON object, and the Catch below
            ' handles it.
            Dim combinado As New JObject()
            combinado("json_enviado") = objE
            combinado("json_respuesta") = objR

            ' Guardar archivo JSON
            IO.File.WriteAllText(rutaArchivo, combinado.ToString())

            Return "OK: JSON exportado a " & rutaArchivo

        Catch ex As Exception
            MessageBox.Show("Error al exportar JSON: " & ex.Message)
            Return "Error al exportar JSON: " & ex.Message
        End Try
    End Function

    ' Función para exportar el ReportViewer a PDF y guardarlo en archivo
    Private Sub ExportarReportViewerAPDF(ByVal nombreArchivo As String)
        Try
            ' Definir la carpeta donde se guardará el archivo PDF
            Dim carpetaDestino As String = "C:\dte\enviosporcorreo"

            ' Comprobar si la carpeta existe, si no, crearla
            If Not IO.Directory.Exists(carpetaDestino) Then
                IO.Directory.CreateDirectory(carpetaDestino)
            End If

            ' Variables para almacenar el PDF
            Dim pdfBytes As Byte()
            Dim extension, encoding, mimeType As String
            Dim streams As String()
            Dim warnings As Warning()

            ' Llamar al método Render del ReportViewer para generar el archivo PDF
            pdfBytes = ReportViewer1.LocalReport.Render("PDF", Nothing, extension, encoding, mimeType, streams, warnings)

            ' Guardar el archivo PDF en el destino especificado
            Dim rutaArchivo As String = Path.Combine(carpetaDestino, nombreArchivo)
            ' An earlier PDF with the same control number is overwritten. If the JSON export does
            ' not succeed, any earlier JSON with the same control number is removed.
            IO.File.WriteAllBytes(rutaArchivo, pdfBytes)

            ' Llamar al método para exportar el JSON y guardarlo en la misma carpeta
            Dim resultadoJson As String = ExportarJsonYGuardar()
            If Not resultadoJson.StartsWith("OK") Then
                IO.File.Delete(Path.Combine(carpetaDestino, numerodecontrol & ".json"))
                MessageBox.Show(resultadoJson, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show("Error al exportar PDF: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub f_creditofiscal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The report must declare a "printcode" parameter, and it is set before the data is filled
        ' and refreshed.
        Dim codigobarra As New ReportParameter("printcode", f_menu.imprimircodigoendte)
        Me.ReportViewer1.LocalReport.SetParameters(codigobarra)

        tcorreo.Text = f_administradordte.correodestino

        Me.datosgeneralesTableAdapter.Fill(Me.dteproDataSet.datosgenerales)

        ' The report filters by idopracion while the JSON export filters by idoperacion, so both
        ' must name the same operation for the two files to match.
        Me.documentosemitidosTableAdapter.xidoperacionFillBy(Me.dteproDataSet.documentosemitidos, idopracion)
        Me.kardexTableAdapter.xidoperacionFillBy(Me.dteproDataSet.kardex, idopracion)

        'documentosrelacionados
        Me.documentosrelacionadosTableAdapter.xidoperaciondelcfFillBy(Me.dteproDataSet.documentosrelacionados, idrelacion)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub benviarporcorreo_Click(sender As Object, e As EventArgs) Handles benviarporcorreo.Click

        Try


            ' This reads the llamadodesde field of f_ticketfactura, not the field of this form.
            ' The control number must be set before the export, because the PDF, the JSON and the
            ' mail all use it as the file name.
            If f_ticketfactura.llamadodesde = "facturacion" Then
                numerodecontrol = emisordte.dte_numerocontrol_anterior
            Else
                If numerodecontrol = "" Then
                    ' The grid's current row, column 41, is used only when the caller left
                    ' numerodecontrol empty.
                    numerodecontrol = f_administradordte.ddatos.CurrentRow.Cells(41).Value.ToString
                End If
            End If


            ' ===============================================
            ' Exportar PDF
            ' ===============================================
            ' Exportar el ReportViewer a PDF y guardar en archivo con un nombre específico
            ExportarReportViewerAPDF(numerodecontrol & ".pdf")

            ' Enviar correo con archivos adjuntos
            EnviarCorreoConAdjuntos()

            ' The form closes even when the export or mail failed, because both report their own
            ' errors.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
