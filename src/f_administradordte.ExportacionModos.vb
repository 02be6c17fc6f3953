' Exports the rows of the ddatos grid to a chosen folder, either as one merged JSON file per row
' or as one rendered PDF per row, and also handles the grid's mode buttons and filter links. The
' JSON export reads the sent and response columns of each row, tries to repair them when parsing
' fails, merges them and writes a summary log. The PDF export reloads each document from the
' database, stores a QR image in datosgenerales, then fills and renders the report on the form
' that matches the document type. The mode buttons set the shared metodo field, which the
' cancelled-documents filter puts into its query, and they color the pressed button DeepSkyBlue, a
' color the document-type check reads back as the current mode. Cells are read by fixed column
' indexes, so the grid's column order must match them.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Runtime.InteropServices.RuntimeEnvironment
Imports System.Text.RegularExpressions
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Imaging
Imports Newtonsoft.Json.Linq

Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one &lt;id&gt;.json file for every grid row that is not the new-row placeholder, plus
    ''' descarga_json_log.txt, into the chosen folder; cancelling the dialog writes nothing. A
    ''' written file adds one to okCount, while a failed write and a parse problem each add one to
    ''' obsCount. A row can therefore count as both OK and an incident, and obsCount can exceed the
    ''' number of rows.
    ''' </summary>
    Private Sub bdescargarlosjoson_Click(sender As System.Object, e As System.EventArgs) Handles bdescargarlosjoson.Click
        Dim fbd As New FolderBrowserDialog()
        If fbd.ShowDialog() <> DialogResult.OK Then
            Return
        End If

        Dim okCount As Integer = 0
        Dim obsCount As Integer = 0
        Dim logBuilder As New System.Text.StringBuilder()

        For Each row As DataGridViewRow In ddatos.Rows
            If row.IsNewRow Then Continue For

            ' Reads a cell as text. Nothing, DBNull and an index past the last column all give an
            ' empty string, so a grid with fewer columns yields empty JSON objects rather than an
            ' exception.
            Dim getCell = Function(i As Integer) As String
                              Try
                                  Dim v = row.Cells(i).Value
                                  Return If(v Is Nothing OrElse v Is DBNull.Value, "", v.ToString())
                              Catch
                                  Return ""
                              End Try
                          End Function

            ' column 41: id (fallback to generated id)
            Dim idOp As String = getCell(41)
            ' A blank id gets a name from the first 8 hex digits of a new GUID, so two blank rows
            ' do not overwrite each other's file. Rows that share the same non-blank id write to
            ' the same path, and the last one wins.
            If String.IsNullOrWhiteSpace(idOp) Then
                idOp = "SIN_NUMERO_CONTROL_" & Guid.NewGuid().ToString("N").Substring(0, 8)
            End If

            ' sanitize filename
            For Each c In System.IO.Path.GetInvalidFileNameChars()
                ' Each character that is not allowed in a file name becomes an underscore; for
                ' example, the id A/B:1 is saved as A_B_1.json.
                idOp = idOp.Replace(c, "_"c)
            Next

            Dim filePath As String = System.IO.Path.Combine(fbd.SelectedPath, idOp & ".json")

            ' column 51: json_enviado, column 52: json_respuesta
            Dim enviadoStr As String = getCell(51)
            Dim recibidoStr As String = getCell(52)

            ' Try to parse raw strings; if parse fails, sanitize common problems and try to recover
            Dim enviado As Newtonsoft.Json.Linq.JObject = Nothing
            Dim recibido As Newtonsoft.Json.Linq.JObject = Nothing
            Dim parseErrorEnviado As String = Nothing
            Dim parseErrorRecibido As String = Nothing

            Try
                ' A blank column becomes an empty object instead of an error. JObject.Parse also
                ' throws when the text is valid JSON but not an object, such as an array, and that
                ' sends it down the repair path.
                enviado = If(String.IsNullOrWhiteSpace(enviadoStr), New Newtonsoft.Json.Linq.JObject(), Newtonsoft.Json.Linq.JObject.Parse(enviadoStr))
            Catch exE As Exception
                ' The first error message is kept even when the repaired text parses later, so the
                ' row is still logged as an incident and its raw text is attached to the output.
                parseErrorEnviado = exE.Message
                ' sanitize common trailing-comma and unescaped quotes inside descripcion
                Dim sanitizedE As String = enviadoStr
                sanitizedE = System.Text.RegularExpressions.Regex.Replace(sanitizedE, ",(\s*[\]\}])", "$1") ' remove trailing commas
                ' Rewrites each "descripcion" member as "descripcion":"value", dropping the
                ' whitespace around the colon and escaping any quote in the captured value that
                ' has no backslash before it.
                sanitizedE = System.Text.RegularExpressions.Regex.Replace(sanitizedE, """descripcion""\s*:\s*""((?:\\.|[^""])*)""", Function(m As System.Text.RegularExpressions.Match)
                                                                                                                                         Dim val As String = m.Groups(1).Value
                                                                                                                                         val = System.Text.RegularExpressions.Regex.Replace(val, "(?<!\\)""", "\""")
                                                                                                                                         Return """descripcion"":" & """" & val & """"
                                                                                                                                     End Function, System.Text.RegularExpressions.RegexOptions.Singleline)
                Try
                    ' If the repaired text still fails, an empty object is used so the merge and
                    ' the file write still happen; the error and raw text recorded above keep the
                    ' original content.
                    enviado = If(String.IsNullOrWhiteSpace(sanitizedE), New Newtonsoft.Json.Linq.JObject(), Newtonsoft.Json.Linq.JObject.Parse(sanitizedE))
                Catch
                    enviado = New Newtonsoft.Json.Linq.JObject()
                End Try
            End Try

            Try
                ' The response column goes through the same parse-then-repair sequence as the sent
                ' column, with its own error variable.
                recibido = If(String.IsNullOrWhiteSpace(recibidoStr), New Newtonsoft.Json.Linq.JObject(), Newtonsoft.Json.Linq.JObject.Parse(recibidoStr))
            Catch exR As Exception
                parseErrorRecibido = exR.Message
                Dim sanitizedR As String = recibidoStr
                sanitizedR = System.Text.RegularExpressions.Regex.Replace(sanitizedR, ",(\s*[\]\}])", "$1")
                sanitizedR = System.Text.RegularExpressions.Regex.Replace(sanitizedR, """descripcion""\s*:\s*""((?:\\.|[^""])*)""", Function(m As System.Text.RegularExpressions.Match)
                                                                                                                                         Dim val As String = m.Groups(1).Value
                                                                                                                                         val = System.Text.RegularExpressions.Regex.Replace(val, "(?<!\\)""", "\""")
                                                                                                                                         Return """descripcion"":" & """" & val & """"
                                                                                                                                     End Function, System.Text.RegularExpressions.RegexOptions.Singleline)
                Try
                    recibido = If(String.IsNullOrWhiteSpace(sanitizedR), New Newtonsoft.Json.Linq.JObject(), Newtonsoft.Json.Linq.JObject.Parse(sanitizedR))
                Catch
                    recibido = New Newtonsoft.Json.Linq.JObject()
                End Try
            End Try

            ' merge primero enviado y luego recibido, sin comprobar existencia de clave
            Dim combined As New Newtonsoft.Json.Linq.JObject(enviado)
            ' Recibido is merged into a copy of enviado, so a key present in both takes the
            ' response's value. Arrays under the same key are combined by Union, which keeps the
            ' sent items and adds only the response items not already there.
            combined.Merge(recibido, New Newtonsoft.Json.Linq.JsonMergeSettings() With {.MergeArrayHandling = Newtonsoft.Json.Linq.MergeArrayHandling.Union})

            ' Marcar errores de parseo junto con el texto original
            If Not String.IsNullOrEmpty(parseErrorEnviado) Then
                ' These underscore keys are set after the merge, so they replace any member of the
                ' same name that came from either JSON.
                combined("_error_enviado") = parseErrorEnviado
                combined("_raw_enviado") = enviadoStr
            End If
            If Not String.IsNullOrEmpty(parseErrorRecibido) Then
                combined("_error_recibido") = parseErrorRecibido
                combined("_raw_recibido") = recibidoStr
            End If

            ' Escribir archivo
            Try
                ' Writes indented UTF-8 text with a byte-order mark and replaces any existing file
                ' of the same name.
                System.IO.File.WriteAllText(filePath, combined.ToString(Newtonsoft.Json.Formatting.Indented), System.Text.Encoding.UTF8)
                okCount += 1
            Catch exWrite As Exception
                obsCount += 1
                logBuilder.AppendLine("Archivo: " & idOp & " -> Error al guardar: " & exWrite.Message)
            End Try

            ' A parse problem is logged even when the repaired text parsed and the file was
            ' written successfully.
            If Not String.IsNullOrEmpty(parseErrorEnviado) OrElse Not String.IsNullOrEmpty(parseErrorRecibido) Then
                obsCount += 1
                logBuilder.AppendLine("-----------------------------------------------------")
                logBuilder.AppendLine("Archivo: " & idOp)
                If Not String.IsNullOrEmpty(parseErrorEnviado) Then logBuilder.AppendLine("ENVIADO - Error parseo: " & parseErrorEnviado)
                If Not String.IsNullOrEmpty(parseErrorRecibido) Then logBuilder.AppendLine("RECIBIDO - Error parseo: " & parseErrorRecibido)
            End If
        Next

        ' Guardar log
        Try
            Dim logPath As String = System.IO.Path.Combine(fbd.SelectedPath, "descarga_json_log.txt")
            ' The summary line is inserted at the start only after the loop, when the counts are
            ' final. A failure to write the log is swallowed, and the message box still reports
            ' the counts.
            logBuilder.Insert(0, "Resumen: OK=" & okCount & ", Con incidencias=" & obsCount & Environment.NewLine & Environment.NewLine)
            System.IO.File.WriteAllText(logPath, logBuilder.ToString(), System.Text.Encoding.UTF8)
        Catch
            ' ignorar errores al escribir log
        End Try

        MessageBox.Show(String.Format("Proceso terminado. Archivos OK: {0}. Con incidencias: {1}. Revisa 'descarga_json_log.txt'.", okCount, obsCount), "Listo", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Saves column 15 of the current row as the correo of the documentosemitidos record whose id
    ''' is in column 0, escaping both values and turning Nothing into an empty string. The edited
    ''' column is not checked, so ending an edit in any column rewrites correo with column 15's
    ''' current value.
    ''' </summary>
    Private Sub ddatos_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        Dim c As String = ddatos.CurrentRow.Cells(15).Value
        Dim id As String = ddatos.CurrentRow.Cells(0).Value
        data.ejecutarcomandoOledb("Update documentosemitidos set correo = '" & MySqlHelper.EscapeString(If(c, "")) & "' where id = '" & MySqlHelper.EscapeString(If(id, "")) & "'")
    End Sub

    ''' <summary>
    ''' For each grid row, loads the full documentosemitidos record by the id in column 0 into
    ''' f_menu.dconsulta and writes a QR image built from its column 49 into datosgenerales. It then
    ''' fills the report form for the row's document type and saves the rendered PDF as &lt;column
    ''' 41&gt;.pdf in the chosen folder.
    ''' </summary>
    Private Sub bdescargarlospdf_Click(sender As System.Object, e As System.EventArgs) Handles bdescargarlospdf.Click
        Dim fbd As New FolderBrowserDialog()
        If fbd.ShowDialog() = DialogResult.OK Then
            ' Carpeta seleccionada
            Dim carpeta As String = fbd.SelectedPath

            ' Revisar cada registro en el DataGridView
            For Each row As DataGridViewRow In ddatos.Rows
                f_menu.dconsulta.DataSource = data.consultar("select * from documentosemitidos where id = '" & row.Cells(0).Value & "'")

                Dim codigoqr As String
                Dim sql_qr As String
                Dim select_d As String
                codigoqr = f_menu.dconsulta.Rows(0).Cells(40).Value
                select_d = f_menu.dconsulta.Rows(0).Cells(49).Value
                Dim qrCodeEncoder = New QRCodeEncoder
                qrCodeEncoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
                qrCodeEncoder.QRCodeScale = 4
                ' The QR is encoded in byte mode at scale 4 from column 49 of the record just
                ' loaded, not from the grid row.
                Dim imageqr As Bitmap = qrCodeEncoder.Encode(select_d)
                ' The image passes through one fixed file under C:\dte, which is created if
                ' missing and overwritten for every row.
                Dim carpeta_temp As String = "C:\dte"
                If Not System.IO.Directory.Exists(carpeta_temp) Then System.IO.Directory.CreateDirectory(carpeta_temp)
                Dim nombreArchivo As String = "codigo_qr.png"
                Dim rutaCompleta As String = System.IO.Path.Combine(carpeta_temp, nombreArchivo)
                imageqr.Save(rutaCompleta, System.Drawing.Imaging.ImageFormat.Png)
                imageqr.Dispose()
                Dim bytesImagen As Byte() = IO.File.ReadAllBytes(rutaCompleta)
                ' The PNG bytes become an uppercase hex literal without separators; for example,
                ' bytes 0A 1F become 0x0A1F in the SQL text.
                Dim hexString As String = BitConverter.ToString(bytesImagen).Replace("-", "")
                ' The UPDATE has no WHERE clause, so it sets qrimagen on every datosgenerales row.
                ' The report forms below reload datosgenerales with Fill after this update, so
                ' they read the image just written.
                sql_qr = "UPDATE datosgenerales SET qrimagen = 0x" & hexString
                data.ejecutarcomandoOledb(sql_qr)
                ' Column 41 names the PDF, column 3 is the operation number passed to every FillBy
                ' call, and column 4 is the document type text that picks the report.
                Dim idOperacion As String = row.Cells(41).Value.ToString()
                Dim xidoperacion As Integer = Convert.ToInt32(row.Cells(3).Value)
                Dim nc_tipodte As String = row.Cells(4).Value
                ' Construir ruta completa
                Dim rutaArchivo As String = System.IO.Path.Combine(carpeta, idOperacion & ".pdf")

                Dim archivo As Byte()
                ' The case labels must match the stored type text exactly, including the double
                ' space in "Nota  de crédito". The two crédito fiscal cases differ only in the
                ' type text they pass on.
                Select Case nc_tipodte
                    Case "Nota  de crédito"
                        ' The type is stored in this form's nc_tipodtediferentea and copied to
                        ' f_creditofiscal before its adapters fill; it also filters the
                        ' documentosrelacionados rows.
                        nc_tipodtediferentea = "Nota  de crédito"
                        f_creditofiscal.nc_tipodtediferentea = nc_tipodtediferentea
                        f_creditofiscal.datosgeneralesTableAdapter.Fill(f_creditofiscal.dteproDataSet.datosgenerales)
                        f_creditofiscal.documentosemitidosTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.documentosemitidos, xidoperacion)
                        f_creditofiscal.kardexTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.kardex, xidoperacion)
                        f_creditofiscal.documentosrelacionadosTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.documentosrelacionados, xidoperacion, nc_tipodtediferentea)
                        ' RefreshReport runs only after all adapters have filled, so Render reads
                        ' the newly loaded tables.
                        f_creditofiscal.ReportViewer1.RefreshReport()
                        'Generar el PDF en memoria
                        archivo = f_creditofiscal.ReportViewer1.LocalReport.Render("PDF")
                    Case "Comprobante de crédito fiscal"
                        nc_tipodtediferentea = "Comprobante de crédito fiscal"
                        f_creditofiscal.nc_tipodtediferentea = nc_tipodtediferentea
                        f_creditofiscal.datosgeneralesTableAdapter.Fill(f_creditofiscal.dteproDataSet.datosgenerales)
                        f_creditofiscal.documentosemitidosTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.documentosemitidos, xidoperacion)
                        f_creditofiscal.kardexTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.kardex, xidoperacion)
                        f_creditofiscal.documentosrelacionadosTableAdapter.xidoperacionFillBy(f_creditofiscal.dteproDataSet.documentosrelacionados, xidoperacion, nc_tipodtediferentea)
                        f_creditofiscal.ReportViewer1.RefreshReport()
                        'Generar el PDF en memoria
                        archivo = f_creditofiscal.ReportViewer1.LocalReport.Render("PDF")
                    Case "Factura de sujeto excluido"
                        f_sujetoexcluido.documentosemitidosTableAdapter.xidoperacionFillBy(f_sujetoexcluido.dteproDataSet.documentosemitidos, xidoperacion)
                        f_sujetoexcluido.datosgeneralesTableAdapter.Fill(f_sujetoexcluido.dteproDataSet.datosgenerales)
                        f_sujetoexcluido.kardexTableAdapter.xidoperacionFillBy(f_sujetoexcluido.dteproDataSet.kardex, xidoperacion)
                        f_sujetoexcluido.ReportViewer1.RefreshReport()
                        'Generar el PDF en memoria
                        archivo = f_sujetoexcluido.ReportViewer1.LocalReport.Render("PDF")
                    Case "Facturas de exportación"
                        f_facturaexportacion.documentosemitidosTableAdapter.xidoperacionFillBy(f_facturaexportacion.dteproDataSet.documentosemitidos, xidoperacion)
                        f_facturaexportacion.datosgeneralesTableAdapter.Fill(f_facturaexportacion.dteproDataSet.datosgenerales)
                        f_facturaexportacion.kardexTableAdapter.xidoperacionFillBy(f_facturaexportacion.dteproDataSet.kardex, xidoperacion)
                        f_facturaexportacion.ReportViewer1.RefreshReport()
                        'Generar el PDF en memoria
                        archivo = f_facturaexportacion.ReportViewer1.LocalReport.Render("PDF")
                    Case "Factura"
                        f_factura.documentosemitidosTableAdapter.xidoperacionFillBy(f_factura.dteproDataSet.documentosemitidos, xidoperacion)
                        f_factura.datosgeneralesTableAdapter.Fill(f_factura.dteproDataSet.datosgenerales)
                        f_factura.kardexTableAdapter.xidoperacionFillBy(f_factura.dteproDataSet.kardex, xidoperacion)
                        ' Factura renders from the reportviawer_ticket control rather than from a
                        ' ReportViewer1.
                        f_factura.reportviawer_ticket.RefreshReport()
                        'Generar el PDF en memoria
                        archivo = f_factura.reportviawer_ticket.LocalReport.Render("PDF")
                End Select

                'Escribir el archivo en disco
                System.IO.File.WriteAllBytes(rutaArchivo, archivo)
            Next

            ' This message is shown once, after every row has been written.
            MessageBox.Show("Los PDF se ha exportado correctamente", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Venta mode shows columns 54 and 56 to 59 and enables the document-type group. The compra,
    ''' ajustes and traslados handlers leave column 59 as it is, so it stays visible after
    ''' switching.
    ''' </summary>
    Private Sub bventa_Click(sender As System.Object, e As System.EventArgs) Handles bventa.Click
        ddatos.Columns(54).Visible = True
        ddatos.Columns(56).Visible = True
        ddatos.Columns(57).Visible = True
        ddatos.Columns(58).Visible = True
        ddatos.Columns(59).Visible = True
        gtipodte.Enabled = True
        metodo = "VENTA"
        ' DeepSkyBlue marks the active mode, and ttipodedocumento_SelectedIndexChanged compares
        ' bventa's color against it to tell that venta is active.
        bventa.BackColor = Color.DeepSkyBlue
        bcompra.BackColor = Color.Gainsboro
        bajustes.BackColor = Color.Gainsboro
        btraslados.BackColor = Color.Gainsboro
    End Sub

    Private Sub bcompra_Click(sender As System.Object, e As System.EventArgs) Handles bcompra.Click
        ddatos.Columns(54).Visible = False
        ddatos.Columns(56).Visible = False
        ddatos.Columns(57).Visible = True
        ddatos.Columns(58).Visible = False
        gtipodte.Enabled = True
        ' Of the mode-dependent columns, compra shows only column 57, and it keeps the type group
        ' enabled, unlike ajustes and traslados.
        metodo = "COMPRA"
        bventa.BackColor = Color.Gainsboro
        bcompra.BackColor = Color.DeepSkyBlue
        bajustes.BackColor = Color.Gainsboro
        btraslados.BackColor = Color.Gainsboro
    End Sub

    Private Sub ttipodedocumento_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ttipodedocumento.SelectedIndexChanged
        ' Sujeto excluido is refused only while venta is highlighted; in that case the message is
        ' shown and the selection text is put back to "Factura".
        If ttipodedocumento.Text = "Factura de sujeto excluido" And bventa.BackColor = Color.DeepSkyBlue Then
            MsgBox("Debe estar seleccionado en compra para este dte", MsgBoxStyle.Information)
            ttipodedocumento.Text = "Factura"
        End If
    End Sub

    Private Sub bajustes_Click(sender As System.Object, e As System.EventArgs) Handles bajustes.Click
        ' Ajustes and traslados hide columns 54 and 56 to 58, disable the type group and differ
        ' only in the metodo text.
        ddatos.Columns(54).Visible = False
        ddatos.Columns(56).Visible = False
        ddatos.Columns(57).Visible = False
        ddatos.Columns(58).Visible = False
        gtipodte.Enabled = False
        metodo = "AJUSTE DE INVENTARIOS"
        bventa.BackColor = Color.Gainsboro
        bcompra.BackColor = Color.Gainsboro
        bajustes.BackColor = Color.DeepSkyBlue
        btraslados.BackColor = Color.Gainsboro
    End Sub

    Private Sub btraslados_Click(sender As System.Object, e As System.EventArgs) Handles btraslados.Click
        ddatos.Columns(54).Visible = False
        ddatos.Columns(56).Visible = False
        ddatos.Columns(57).Visible = False
        ddatos.Columns(58).Visible = False
        gtipodte.Enabled = False
        metodo = "TRASLADO"
        bventa.BackColor = Color.Gainsboro
        bcompra.BackColor = Color.Gainsboro
        bajustes.BackColor = Color.Gainsboro
        btraslados.BackColor = Color.DeepSkyBlue
    End Sub
    ''' <summary>
    ''' Returns the selloRecibido member as text. It shows an error box and returns an empty string
    ''' when the text is empty, is not a JSON object, or lacks that member, because indexing a
    ''' missing key gives Nothing and ToString then throws.
    ''' </summary>
    Public Function ObtenerSelloRecibido(jsonString As String) As String
        Try
            ' Convertir el JSON en un objeto JObject
            Dim jsonObject As JObject = JObject.Parse(jsonString)

            ' Obtener el valor de la propiedad "selloRecibido"
            Dim selloRecibido As String = jsonObject("selloRecibido").ToString()

            ' Retornar el valor obtenido
            Return selloRecibido

        Catch ex As Exception
            MessageBox.Show("Error al procesar el JSON: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return String.Empty
        End Try
    End Function


    Private Sub bprocesadossinsellos_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Lists documents with an empty sello but a non-empty json_respuesta. Under MySQL
        ' comparison rules, a NULL in either column fails these tests, so such rows are not
        ' listed.
        ddatos.DataSource = data.consultar("Select * from documentosemitidos where sello = '' and json_respuesta <> ''")
    End Sub

    Private Sub tanuladas_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles tanuladas.LinkClicked
        ' fecha_count is compared as a number of days counted from a fixed base date, so both
        ' picker dates are turned into day numbers the same way; a picker three days after the
        ' base date gives 3.
        Dim fechaInicial As Date = CDate("1/1/2024")
        Dim desdeContador, hastaContador As Integer
        desdeContador = DateDiff(DateInterval.Day, fechaInicial, tdesde.Value.Date)
        ' The inclusive upper bound.
        hastaContador = DateDiff(DateInterval.Day, fechaInicial, thasta.Value.Date)
        ' The range is inclusive at both ends and limited to estado ANULADO and to the current
        ' metodo, which is whatever the last mode button set.
        ddatos.DataSource = data.consultar("Select * from documentosemitidos where fecha_count >= '" & desdeContador & "' and fecha_count <= '" & hastaContador & "' and metodo = '" & metodo & "' and estado = 'ANULADO'")
    End Sub


    Private Sub ttotal_Click(sender As System.Object, e As System.EventArgs) Handles ttotal.Click

    End Sub
End Class
