' Lists documents from documentosemitidos that are in contingency or were rejected, builds a
' contingency event JSON from them and from the emitter data held by emisordte, has it signed by a
' signing service on localhost, and posts it to the MH contingency endpoint with the emitter's
' bearer token. When the event comes back with a seal, each listed document is signed and
' submitted on its own to the reception endpoint, and both documentosemitidos and the
' contingencia_sellos tracking table record the outcome. The event steps must run in the order
' generar_json_contingencia, firmar_contingencia, enviar_contingencia, because each one reads the
' private fields the one before it filled. All of them work on the rows of the ddetalle grid that
' cargardtespendientes fills. A separate sealing path submits the listed documents directly, with
' no event and no tracking rows, and every path writes its requests, responses and errors as text
' files under C:\dte.
Imports Newtonsoft.Json.Linq

''' <summary>
''' Form whose state lives across button clicks: the grid rows and the private fields below carry
''' data from one step of the contingency process to the next.
''' </summary>
Public Class contingencia
    ''' <summary>
    ''' Every database read in this class goes through consultar, which returns a DataTable, and
    ''' every write goes through ejecutarcomandoOledb; the SQL built here uses MySQL syntax (LIMIT,
    ''' IFNULL, NOW(), AUTO_INCREMENT).
    ''' </summary>
    Private data As New conexion
    ''' <summary>
    ''' Indented event JSON set by generar_json_contingencia; firmar_contingencia refuses to run
    ''' while it is blank, and enviar_contingencia writes it to a debug file.
    ''' </summary>
    Private contingencia_json_sin_firmar As String = ""
    ''' <summary>
    ''' Signer output for the event; enviar_contingencia sends nothing while it is blank, and
    ''' firmar_contingencia clears it first, so a failed signing never leaves an older signature to
    ''' be sent.
    ''' </summary>
    Private contingencia_json_firmado As String = ""
    ''' <summary>
    ''' Holds the same text as contingencia_json_firmado; here it is only written to
    ''' contingencia_firma.txt.
    ''' </summary>
    Private contingencia_firma As String = ""
    ''' <summary>
    ''' Uppercase GUID created again on every generar_json_contingencia call; it is the event's
    ''' codigoGeneracion and is copied into codigo_generacion_contingencia of every tracking row
    ''' written afterwards.
    ''' </summary>
    Private contingencia_codigogeneracion As String = ""
    ''' <summary>
    ''' Seal returned for the event by enviar_contingencia; enviar_dte_individual uses it first and
    ''' only falls back to the stored seal when this is blank.
    ''' </summary>
    Private contingencia_sello_evento As String = ""

    ''' <summary>
    ''' Idempotent table creation, called before every read or write of contingencia_sellos so those
    ''' methods also work against a database that lacks the table. A failure only shows a message
    ''' box, and the caller goes on to its own query.
    ''' </summary>
    Public Sub crear_tabla_contingencia_sellos_si_no_existe()
        Try
            Dim sql As String = ""

            sql += "CREATE TABLE IF NOT EXISTS contingencia_sellos ("
            sql += "id INT NOT NULL AUTO_INCREMENT,"
            sql += "id_documentoemitido INT NOT NULL,"
            sql += "codigo_generacion_dte VARCHAR(100) NOT NULL,"
            sql += "codigo_generacion_contingencia VARCHAR(100) NULL,"
            sql += "sello_evento_contingencia TEXT NULL,"
            sql += "sello_dte_recibido TEXT NULL,"
            sql += "estado_evento VARCHAR(50) NULL,"
            sql += "estado_dte VARCHAR(50) NULL,"
            sql += "respuesta_evento LONGTEXT NULL,"
            sql += "respuesta_dte LONGTEXT NULL,"
            ' The default sets the time on insert; guardar_control_sello_contingencia also sets it
            ' to NOW() on each update, so it holds the time of the last change, not of creation.
            sql += "fecha_registro DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,"
            sql += "PRIMARY KEY (id),"
            ' These two indexes match the lookups by document id and by DTE generation code that
            ' the save and read methods below perform.
            sql += "KEY idx_id_documentoemitido (id_documentoemitido),"
            sql += "KEY idx_codigo_generacion_dte (codigo_generacion_dte)"
            sql += ")"

            data.ejecutarcomandoOledb(sql)

        Catch ex As Exception
            MsgBox("Error al crear tabla contingencia_sellos: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Upsert keyed on the document id and, when given, the DTE generation code. An existing row
    ''' only receives the optional fields that are non-blank, so separate calls add to one row
    ''' without erasing each other. For example, the event call passes blank
    ''' selloDte/estadoDte/respuestaDte and leaves those columns alone; the later per-DTE call
    ''' passes blank estadoEvento/respuestaEvento and keeps the event values. Both generation codes
    ''' are always overwritten, even when blank. Errors are only shown, never raised to the caller.
    ''' </summary>
    Public Sub guardar_control_sello_contingencia(ByVal idDoc As String,
                                                  ByVal codigoGeneracionDte As String,
                                                  ByVal codigoGeneracionContingencia As String,
                                                  ByVal selloEvento As String,
                                                  ByVal selloDte As String,
                                                  ByVal estadoEvento As String,
                                                  ByVal estadoDte As String,
                                                  ByVal respuestaEvento As String,
                                                  ByVal respuestaDte As String)
        Try
            crear_tabla_contingencia_sellos_si_no_existe()

            Dim ssql As String = ""
            Dim dt As DataTable

            ssql = ""
            ' Values are compared as quoted literals, and single quotes are doubled so that an
            ' apostrophe in the value cannot end the literal.
            ssql = "SELECT id FROM contingencia_sellos WHERE id_documentoemitido='" & Replace(idDoc, "'", "''") & "'"

            ' With a blank DTE code the match falls back to the document id alone, so the newest
            ' row for that document is updated whatever code it holds.
            If Trim(codigoGeneracionDte) <> "" Then
                ssql = ssql & " AND codigo_generacion_dte='" & Replace(codigoGeneracionDte, "'", "''") & "'"
            End If

            ' If several rows match, only the newest one (highest id) is updated.
            ssql = ssql & " ORDER BY id DESC LIMIT 1"

            dt = data.consultar(ssql)

            ' Update path: each optional assignment ends in ", " because the fixed fecha_registro
            ' clause always closes the SET list; keep that clause last when adding columns.
            If dt.Rows.Count > 0 Then
                Dim idControl As String = dt.Rows(0)("id").ToString()
                Dim sql As String = ""

                sql = ""
                sql += "UPDATE contingencia_sellos SET "
                sql += "codigo_generacion_dte='" & Replace(codigoGeneracionDte, "'", "''") & "', "
                sql += "codigo_generacion_contingencia='" & Replace(codigoGeneracionContingencia, "'", "''") & "', "

                If Trim(selloEvento) <> "" Then
                    sql += "sello_evento_contingencia='" & Replace(selloEvento, "'", "''") & "', "
                End If

                If Trim(selloDte) <> "" Then
                    sql += "sello_dte_recibido='" & Replace(selloDte, "'", "''") & "', "
                End If

                If Trim(estadoEvento) <> "" Then
                    sql += "estado_evento='" & Replace(estadoEvento, "'", "''") & "', "
                End If

                If Trim(estadoDte) <> "" Then
                    sql += "estado_dte='" & Replace(estadoDte, "'", "''") & "', "
                End If

                If Trim(respuestaEvento) <> "" Then
                    sql += "respuesta_evento='" & Replace(respuestaEvento, "'", "''") & "', "
                End If

                If Trim(respuestaDte) <> "" Then
                    sql += "respuesta_dte='" & Replace(respuestaDte, "'", "''") & "', "
                End If

                sql += "fecha_registro=NOW() "
                ' idControl comes from the id column read just above.
                sql += "WHERE id='" & idControl & "'"

                data.ejecutarcomandoOledb(sql)
            Else
                ' Insert path: blank arguments are stored as empty strings rather than NULL, which
                ' is why the read method below tests IFNULL(...,'')<>'' and not only IS NULL.
                Dim sql As String = ""

                sql = ""
                sql += "INSERT INTO contingencia_sellos ("
                sql += "id_documentoemitido, codigo_generacion_dte, codigo_generacion_contingencia, "
                sql += "sello_evento_contingencia, sello_dte_recibido, estado_evento, estado_dte, respuesta_evento, respuesta_dte"
                sql += ") VALUES ("
                sql += "'" & Replace(idDoc, "'", "''") & "',"
                sql += "'" & Replace(codigoGeneracionDte, "'", "''") & "',"
                sql += "'" & Replace(codigoGeneracionContingencia, "'", "''") & "',"
                sql += "'" & Replace(selloEvento, "'", "''") & "',"
                sql += "'" & Replace(selloDte, "'", "''") & "',"
                sql += "'" & Replace(estadoEvento, "'", "''") & "',"
                sql += "'" & Replace(estadoDte, "'", "''") & "',"
                sql += "'" & Replace(respuestaEvento, "'", "''") & "',"
                sql += "'" & Replace(respuestaDte, "'", "''") & "')"

                data.ejecutarcomandoOledb(sql)
            End If

        Catch ex As Exception
            ' Swallowing the error here keeps the callers' per-row loops going when one tracking
            ' write fails.
            MsgBox("Error al guardar control de sellos: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the newest non-empty event seal stored for the document (narrowed by DTE code when
    ''' given), trimmed; returns "" when no row matches or when anything fails, because the Catch is
    ''' empty. The per-DTE sending code calls it when contingencia_sello_evento is blank, so that a
    ''' seal saved earlier still reaches the tracking row.
    ''' </summary>
    Public Function obtener_sello_evento_contingencia_guardado(ByVal idDoc As String,
                                                                ByVal codigoGeneracionDte As String) As String
        Try
            crear_tabla_contingencia_sellos_si_no_existe()

            Dim ssql As String = ""
            Dim dt As DataTable

            ssql = ""
            ssql += "SELECT sello_evento_contingencia "
            ssql += "FROM contingencia_sellos "
            ssql += "WHERE id_documentoemitido='" & Replace(idDoc, "'", "''") & "' "

            If Trim(codigoGeneracionDte) <> "" Then
                ssql += "AND codigo_generacion_dte='" & Replace(codigoGeneracionDte, "'", "''") & "' "
            End If

            ' Skips rows whose seal is NULL or an empty string, so a later row written without a
            ' seal cannot hide an earlier one that has one.
            ssql += "AND IFNULL(sello_evento_contingencia,'')<>'' "
            ssql += "ORDER BY id DESC LIMIT 1"

            dt = data.consultar(ssql)

            If dt.Rows.Count > 0 Then
                Return dt.Rows(0)("sello_evento_contingencia").ToString().Trim()
            End If

        Catch ex As Exception
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Prepares the form: makes sure the tracking table exists, loads the emitter data that the
    ''' JSON and the HTTP calls read from emisordte, and fills the contingency type list.
    ''' </summary>
    Private Sub contingencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        crear_tabla_contingencia_sellos_si_no_existe()
        ' The credentials read below from emisordte, current even when only pos_venta was opened.
        My.Forms.emisordte.cargaremisor()
        ' obtener_tipo_contingencia reads the type from the first character of the chosen text, so
        ' every item must keep its leading digit.
        ttipocontingencia.Items.Clear()
        ttipocontingencia.Items.Add("1 - No disponibilidad de sistema del MH")
        ttipocontingencia.Items.Add("2 - No disponibilidad de sistema del emisor")
        ttipocontingencia.Items.Add("3 - Falla en Internet")
        ttipocontingencia.Items.Add("4 - Falla de energía eléctrica")
        ttipocontingencia.Items.Add("5 - Otro")
        ttipocontingencia.SelectedIndex = 0

        ' The dates and the times are taken from separate pickers; generar_json_contingencia
        ' formats only the date of the fecha pickers and only the time of the hora pickers.
        tfiniciofecha.Value = DateTime.Now
        tfiniciohora.Value = DateTime.Now
        tffinfecha.Value = DateTime.Now
        tffinhora.Value = DateTime.Now

        ' testado is checked for Nothing before use here and in cambiar_estado.
        If Not testado Is Nothing Then
            testado.Text = "Listo."
        End If
    End Sub

    ''' <summary>
    ''' Requires at least 10 characters of trimmed reason text before documents are loaded. Only
    ''' this button applies the check: procesar_contingencia_automatica calls cargardtespendientes
    ''' directly when the grid is empty.
    ''' </summary>
    Private Sub bcargardtespendientes_Click(sender As Object, e As EventArgs) Handles bcargardtespendientes.Click
        If tmotivocontingencia.Text.Trim.Length < 10 Then
            MsgBox("⚠️ Información incompleta" & vbCrLf & vbCrLf &
                   "El motivo de contingencia debe contener al menos 10 caracteres." & vbCrLf &
                   "Esto es requerido para cumplir con los lineamientos del Ministerio de Hacienda." & vbCrLf & vbCrLf,
                   MsgBoxStyle.Critical, "Validación de contingencia")
            tmotivocontingencia.Focus()
            Exit Sub
        End If

        cargardtespendientes()
    End Sub

    ''' <summary>
    ''' Builds the event JSON only, without signing or sending it; each click creates a new event
    ''' GUID, so signing after a click signs the latest JSON.
    ''' </summary>
    Private Sub bgenerarjson_Click(sender As Object, e As EventArgs) Handles bgenerarjson.Click
        generar_json_contingencia()
        MsgBox("JSON de contingencia generado correctamente.")
    End Sub

    ''' <summary>
    ''' Runs the whole event process and then reloads the grid, so documents that became PROCESADO
    ''' drop out of the list while rejected ones stay.
    ''' </summary>
    Private Sub benviarcontingencia_Click(sender As Object, e As EventArgs) Handles benviarcontingencia.Click
        procesar_contingencia_automatica()
        cargardtespendientes()
    End Sub

    ''' <summary>
    ''' Application.DoEvents lets the label repaint during the long synchronous HTTP loops, but it
    ''' also lets button clicks run mid-process, which is why enviar_dtes_uno_a_uno disables the
    ''' buttons while it runs.
    ''' </summary>
    Public Sub cambiar_estado(ByVal texto As String)
        If Not testado Is Nothing Then
            testado.Text = texto
            testado.Refresh()
        End If
        Me.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Replaces the grid contents with the pending documents, numbers them from 1, and enables the
    ''' JSON and send buttons only when at least one row was loaded.
    ''' </summary>
    Public Sub cargardtespendientes()
        Try
            cambiar_estado("Cargando documentos en contingencia...")
            ddetalle.Rows.Clear()

            ' AND binds tighter than OR, so this selects CONTINGENCIA rows whose sello is
            ' 'CONTINGENCIA', NULL or empty, plus every RECHAZADO row whatever its sello.
            Dim dt As DataTable = data.consultar("SELECT id, codigogeneracion, tipodocumento_codigo FROM documentosemitidos WHERE estado='CONTINGENCIA' AND (sello='CONTINGENCIA' OR sello IS NULL OR sello='') or estado = 'RECHAZADO'")

            Dim correlativo As Integer = 0

            For Each dr As DataRow In dt.Rows
                correlativo += 1
                ' Values are added by position and are later read by column name ("id", "noItem",
                ' "codigoGeneracion", "tipoDoc"), so this order must match the grid's column
                ' order; the counter becomes noItem in detalleDTE.
                ddetalle.Rows.Add(dr("id").ToString(), correlativo, dr("codigogeneracion").ToString(), dr("tipodocumento_codigo").ToString())
            Next

            cambiar_estado("Se cargaron " & ddetalle.Rows.Count & " documentos.")
            ' This box appears on every reload, including the reload after sending or sealing.
            MsgBox("Se cargaron " & ddetalle.Rows.Count & " documentos.")
        Catch ex As Exception
            cambiar_estado("Error al cargar documentos.")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' Placed outside the Try so the buttons follow the grid even after an error; an error
        ' after Rows.Clear leaves 0 rows and disables both buttons.
        If ddetalle.Rows.Count > 0 Then
            bgenerarjson.Enabled = True
            benviarcontingencia.Enabled = True
        Else
            bgenerarjson.Enabled = False
            benviarcontingencia.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs load, build, sign and send in order, since each step reads what the one before it
    ''' stored. firmar_contingencia and enviar_contingencia catch their own errors, so a signing
    ''' failure does not stop this method; instead firmar leaves contingencia_json_firmado blank and
    ''' enviar then stops at its own check.
    ''' </summary>
    Public Sub procesar_contingencia_automatica()
        Try
            '1- Si no hay registros, cargar documentos
            If ddetalle.Rows.Count = 0 Then
                cargardtespendientes()
            End If
            '2- Generar json para contingencia
            Dim total As Integer = contar_filas_validas()

            ' Counted after the optional load, so an empty database ends here with a warning
            ' rather than sending an event with an empty detalleDTE.
            If total = 0 Then
                MsgBox("No hay documentos en contingencia para procesar.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            cambiar_estado("Generando JSON de contingencia...")
            generar_json_contingencia()
            '3 firmar contingencia
            cambiar_estado("Firmando contingencia...")
            firmar_contingencia()
            '4 Enviar contingencia
            cambiar_estado("Enviando evento de contingencia...")
            enviar_contingencia()

        Catch ex As Exception
            cambiar_estado("Error en proceso automático.")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Counts grid rows without the placeholder new row that a DataGridView adds when users may add
    ''' rows; the other loops use the same IsNewRow skip, so their counts line up.
    ''' </summary>
    Public Function contar_filas_validas() As Integer
        Dim total As Integer = 0

        For Each fila As DataGridViewRow In ddetalle.Rows
            If Not fila.IsNewRow Then
                total += 1
            End If
        Next

        Return total
    End Function

    ''' <summary>
    ''' Produces a value like 8-4-4-4-12 hexadecimal groups in uppercase; the previous value is
    ''' replaced, so the tracking rows always receive the GUID of the last generated JSON.
    ''' </summary>
    Public Sub generar_codigogeneracion_contingencia()
        contingencia_codigogeneracion = System.Guid.NewGuid.ToString.ToUpper
    End Sub

    ''' <summary>
    ''' Maps the chosen text to 1–5 by its first character; any other text, for example an empty
    ''' box, gives 3.
    ''' </summary>
    Public Function obtener_tipo_contingencia() As Integer
        Dim texto As String = ttipocontingencia.Text.Trim()

        If texto.StartsWith("1") Then Return 1
        If texto.StartsWith("2") Then Return 2
        If texto.StartsWith("3") Then Return 3
        If texto.StartsWith("4") Then Return 4
        If texto.StartsWith("5") Then Return 5

        Return 3
    End Function

    ''' <summary>
    ''' Types 1–4 send a fixed description; type 5 sends the user's own reason text, which may be
    ''' empty and is then replaced by the caller.
    ''' </summary>
    Public Function obtener_motivo_contingencia_descripcion() As String
        Dim tipo As Integer = obtener_tipo_contingencia()

        Select Case tipo
            Case 1
                Return "No disponibilidad de sistema del MH"
            Case 2
                Return "No disponibilidad de sistema del emisor"
            Case 3
                Return "Falla en el suministro de servicio de Internet del Emisor"
            Case 4
                Return "Falla en el suministro de energía eléctrica del Emisor"
            Case 5
                Return tmotivocontingencia.Text.Trim()
            Case Else
                Return "Contingencia generada desde el sistema"
        End Select
    End Function

    ''' <summary>
    ''' Builds the event JSON from the grid rows, the emitter data and the date/time pickers, stores
    ''' it in contingencia_json_sin_firmar, and writes it to C:\dte\dte_contingencia.txt. It starts
    ''' by generating a new event GUID, so every call produces a different event.
    ''' </summary>
    Public Sub generar_json_contingencia()
        generar_codigogeneracion_contingencia()

        ' fTransmision and hTransmision are taken from the local clock at build time, not from the
        ' pickers.
        Dim fecha_actual As String = DateTime.Now.ToString("yyyy-MM-dd")
        Dim hora_actual As String = DateTime.Now.ToString("HH:mm:ss")

        Dim ffin As String = tffinfecha.Value.ToString("yyyy-MM-dd")
        Dim hfin As String = tffinhora.Value.ToString("HH:mm:ss")
        Dim finicio As String = tfiniciofecha.Value.ToString("yyyy-MM-dd")
        Dim hinicio As String = tfiniciohora.Value.ToString("HH:mm:ss")

        Dim ruta_archivo As String
        Dim ruta_carpeta As String

        Dim ptipocontingencia As Integer = obtener_tipo_contingencia()
        Dim pmotivocontingenciadetail As String = obtener_motivo_contingencia_descripcion()

        ' Only reachable with type 5 and an empty reason, since types 1–4 always return text.
        If pmotivocontingenciadetail = "" Then
            pmotivocontingenciadetail = "Contingencia generada desde el sistema"
        End If

        Dim json_dte As JObject = New JObject()
        Dim detalle_dte As JArray = New JArray()

        ' Rows without a generation code or document type are left out of detalleDTE, but noItem
        ' keeps the grid number, so gaps can appear: with rows 1, 2 and 3 where row 2 has no type,
        ' the array holds noItem 1 and 3.
        For Each fila As DataGridViewRow In ddetalle.Rows
            If fila.IsNewRow Then Continue For

            Dim pnoItem As Integer = 0
            ' TryParse leaves pnoItem at 0 when the cell is not an integer.
            If fila.Cells("noItem").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("noItem").Value) Then
                Integer.TryParse(fila.Cells("noItem").Value.ToString(), pnoItem)
            End If

            Dim pcodigoGeneracion As String = ""

            If fila.Cells("codigoGeneracion").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("codigoGeneracion").Value) Then
                pcodigoGeneracion = fila.Cells("codigoGeneracion").Value.ToString().Trim()
            End If

            Dim ptipoDoc As String = ""

            If fila.Cells("tipoDoc").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("tipoDoc").Value) Then
                ptipoDoc = fila.Cells("tipoDoc").Value.ToString().Trim()
            End If

            If pcodigoGeneracion <> "" And ptipoDoc <> "" Then
                Dim detalle As JObject = New JObject()
                detalle.Add("noItem", pnoItem)
                detalle.Add("codigoGeneracion", pcodigoGeneracion)
                detalle.Add("tipoDoc", ptipoDoc)
                detalle_dte.Add(detalle)
            End If
        Next

        ' version is fixed at 3 and ambiente is copied from emisordte; the same ambiente value
        ' also selects the test or production host in enviar_contingencia.
        json_dte.Add("identificacion",
                     New JObject(
                         New JProperty("version", 3),
                         New JProperty("ambiente",
                                       My.Forms.emisordte.ambiente),
                         New JProperty("codigoGeneracion",
                                       contingencia_codigogeneracion),
                         New JProperty("fTransmision", fecha_actual),
                         New JProperty("hTransmision", hora_actual)
                     ))

        ' The NIT is sent without hyphens. codEstableMH removes "P001" and hyphens from the
        ' combined establishment/point-of-sale code, so "M001P001" and "M001-P001" both give
        ' "M001", while codPuntoVenta is always "P001". The responsible-person fields are fixed
        ' literals and the commercial name is used for both names.
        json_dte.Add("emisor",
                     New JObject(
                         New JProperty("nit",
                                       My.Forms.emisordte.emisor_nit.Replace("-", "")),
                         New JProperty("nombre",
                                       My.Forms.emisordte.emisor_nombrecomercial),
                         New JProperty("nombreResponsable",
                                       My.Forms.emisordte.emisor_nombrecomercial),
                         New JProperty("tipoDocResponsable", "13"),
                         New JProperty("numeroDocResponsable", "00000000-0"),
                         New JProperty("tipoEstablecimiento",
                                       My.Forms.emisordte.emisor_tipoestablecimiento_codigo),
                         New JProperty("codEstableMH",
                                       Replace(My.Forms.emisordte.estableciemientoypuntodeventa, "P001", "").Replace("-", "")),
                         New JProperty("codPuntoVenta", "P001"),
                         New JProperty("telefono",
                                       My.Forms.emisordte.emisor_telefono),
                         New JProperty("correo",
                                       My.Forms.emisordte.emisor_correo)
                     ))

        ' Added even when empty, for example when no row had both a code and a type.
        json_dte.Add("detalleDTE", detalle_dte)

        ' Each date is paired with a time from a different picker; nothing checks that the end is
        ' after the start.
        json_dte.Add("motivo",
                     New JObject(
                         New JProperty("fFin", ffin),
                         New JProperty("fInicio", finicio),
                         New JProperty("hFin", hfin),
                         New JProperty("hInicio", hinicio),
                         New JProperty("tipoContingencia", ptipocontingencia),
                         New JProperty("motivoContingencia", pmotivocontingenciadetail)
                     ))

        ' JObject.ToString() gives indented JSON; firmar_contingencia embeds this text unquoted as
        ' the dteJson object of the signer request.
        contingencia_json_sin_firmar = json_dte.ToString()

        ' The folder is created when missing, and WriteAllText overwrites the previous file on
        ' each build.
        ruta_carpeta = "C:\dte"
        If Not IO.Directory.Exists(ruta_carpeta) Then
            IO.Directory.CreateDirectory(ruta_carpeta)
        End If

        ruta_archivo = IO.Path.Combine(ruta_carpeta, "dte_contingencia.txt")

        IO.File.WriteAllText(ruta_archivo, contingencia_json_sin_firmar)
    End Sub

    ''' <summary>
    ''' Sends the event JSON to the local signer and keeps the returned body as the signed event.
    ''' Both output fields are cleared first, so any failure leaves them blank and
    ''' enviar_contingencia refuses to send.
    ''' </summary>
    Public Sub firmar_contingencia()
        Try
            contingencia_firma = ""
            contingencia_json_firmado = ""
            ' Requires generar_json_contingencia to have run in this form instance.
            If Trim(contingencia_json_sin_firmar) = "" Then
                MsgBox("No existe JSON de contingencia para firmar.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim ruta_carpeta As String = "C:\dte"
            If Not IO.Directory.Exists(ruta_carpeta) Then
                IO.Directory.CreateDirectory(ruta_carpeta)
            End If

            '2- generar el objeto para solicitar firma del documento
            Dim requestJson As String = String.Format("{{" & Chr(34) & "nit" & Chr(34) & ": ""{0}"", " &
                                                       Chr(34) & "activo" & Chr(34) & ": true, " &
                                                       Chr(34) & "passwordPri" & Chr(34) & ": ""{1}"", " &
                                                       Chr(34) & "dteJson" & Chr(34) & ": {2}}}",
                                                       My.Forms.emisordte.emisor_nit.Replace("-", ""),
                                                       My.Forms.emisordte.clave_privada,
                                                       contingencia_json_sin_firmar)

            ' The request is built by hand: String.Format needs doubled braces, and the event JSON
            ' goes in unquoted as an object. The file copy swaps the password value for asterisks
            ' by matching the exact text `"passwordPri": "<value>"`, so the spacing of the format
            ' above must stay the same or the masking stops matching.
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_json_para_firmar.txt"),
                                 requestJson.Replace("""passwordPri"": """ & My.Forms.emisordte.clave_privada & """", """passwordPri"": ""********"""))

            '3- aplicar firma al documento 
            Dim result As String = ""

            ' WebClient.UploadData throws a WebException when the signer answers with an error
            ' status or cannot be reached; the outer Catch turns that into a message box.
            Using request As New Net.WebClient()
                request.Headers.Add("Content-Type", "application/json")
                Dim url As String = "http://localhost:8113/firmardocumento/"
                Dim body() As Byte = System.Text.Encoding.UTF8.GetBytes(requestJson)
                Dim response() As Byte = request.UploadData(url, "POST", body)
                result = System.Text.Encoding.UTF8.GetString(response)
            End Using

            ' The raw signer reply is saved before parsing, so it can be inspected even when
            ' JObject.Parse fails on it.
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_respuesta_firmador.txt"), result)

            '4- procesar respuesta del firmador 
            Dim json As JObject = JObject.Parse(result)

            Dim fstatus As String = ""
            Dim fbody As String = ""
            Dim fdescripcion As String = ""

            ' Only the body decides success: a missing or blank body ends the method with the
            ' signer's full reply shown to the user.
            If Not json("status") Is Nothing Then
                fstatus = json("status").ToString()
            End If

            If Not json("body") Is Nothing Then
                fbody = json("body").ToString().Trim()
            End If

            If Not json("descripcion") Is Nothing Then
                fdescripcion = json("descripcion").ToString()
            End If

            '5- verificar que la firma no este vacia.
            If fbody = "" Then
                ' The fields were cleared at the start, so this exit leaves no signature behind.
                MsgBox("El firmador no devolvió firma válida." & vbCrLf & result, MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The signed result is the body text exactly as the signer returned it, trimmed.
            contingencia_firma = fbody
            contingencia_json_firmado = fbody
            '6- esta parte guarda la firma en un texto para debug
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_firma.txt"), contingencia_firma)

        Catch ex As Exception
            MsgBox("Error al firmar contingencia: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Posts the signed event to the MH contingency endpoint, saves the seal and the response for
    ''' each grid row, and when a seal came back sends every document one by one. Errors from the
    ''' server are read from the HTTP error body, saved to contingencia_error_mh.txt and shown.
    ''' </summary>
    Public Sub enviar_contingencia()
        Dim srcontingenciamsjerror As String = ""

        Dim srequest As Net.HttpWebRequest = Nothing
        Dim rstream As IO.Stream = Nothing
        Dim rwebResponse As Net.WebResponse = Nothing
        Dim rstreamReader As IO.StreamReader = Nothing

        Try
            ' Guards against sending without a successful firmar_contingencia in this instance.
            If Trim(contingencia_json_firmado) = "" Then
                MsgBox("La contingencia no está firmada o la firma está vacía.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim ruta_carpeta As String = "C:\dte"
            If Not IO.Directory.Exists(ruta_carpeta) Then
                IO.Directory.CreateDirectory(ruta_carpeta)
            End If

            Dim durlrecepcion As String = ""

            ' An ambiente of "00" selects the test host; any other value selects production.
            If My.Forms.emisordte.ambiente = "00" Then
                durlrecepcion = "https://apitest.dtes.mh.gob.sv/fesv/contingencia"
            Else
                durlrecepcion = "https://api.dtes.mh.gob.sv/fesv/contingencia"
            End If

            srequest = Net.WebRequest.Create(durlrecepcion)
            srequest.Method = "POST"
            srequest.ContentType = "application/json"
            srequest.UserAgent = "Mozilla/5.0"
            ' The bearer token is taken as emisordte holds it; no token is requested or renewed
            ' here.
            srequest.Headers.Add("Authorization", "Bearer " & My.Forms.emisordte.token)

            ' Escaping the double quotes lets the signed text be placed as a JSON string value in
            ' the hand-built body below.
            Dim srecepcionbodymh As String = contingencia_json_firmado.Replace("""", "\""")

            Dim srequestJson As String = String.Format("{{" & Chr(34) & "ambiente" & Chr(34) & ":" & Chr(34) & "{0}" & Chr(34) & "," &
                                                        Chr(34) & "version" & Chr(34) & ":3," &
                                                        Chr(34) & "documento" & Chr(34) & ":" & Chr(34) & "{1}" & Chr(34) & "}}",
                                                        My.Forms.emisordte.ambiente,
                                                        srecepcionbodymh)

            ' These copies are written before the request, so they exist even when sending fails.
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_postdata_envio.txt"), srequestJson)
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_documento_firmado.txt"), contingencia_json_firmado)
            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_json_sin_firmar_debug.txt"), contingencia_json_sin_firmar)

            ' This local array shadows the class field data for the rest of the method, so any
            ' database call added below must use Me.data.
            Dim data() As Byte = System.Text.Encoding.UTF8.GetBytes(srequestJson)

            ' ContentLength is the UTF-8 byte count, not the character count, and it must be set
            ' before GetRequestStream.
            srequest.ContentLength = data.Length
            rstream = srequest.GetRequestStream()
            rstream.Write(data, 0, data.Length)
            rstream.Close()
            rstream = Nothing

            ' GetResponse throws a WebException on an HTTP error status; the Catch then reads the
            ' server's error body from the exception.
            rwebResponse = srequest.GetResponse()
            rstream = rwebResponse.GetResponseStream()
            rstreamReader = New IO.StreamReader(rstream)

            Dim responseString As String = rstreamReader.ReadToEnd()

            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_respuesta_mh.txt"), responseString)

            Dim responseJson As JObject = JObject.Parse(responseString)

            Dim sello_evento As String = ""
            Dim estado_evento As String = ""

            ' The Type check makes an explicit JSON null count as missing, leaving the seal blank.
            If Not responseJson("selloRecibido") Is Nothing AndAlso responseJson("selloRecibido").Type <> JTokenType.Null Then
                sello_evento = responseJson("selloRecibido").ToString()
            End If

            If Not responseJson("estado") Is Nothing AndAlso responseJson("estado").Type <> JTokenType.Null Then
                estado_evento = responseJson("estado").ToString()
            End If

            ' Kept in the field so enviar_dte_individual can pass it to each tracking row without
            ' a database read.
            contingencia_sello_evento = sello_evento

            '1- SE GUARDA EL SELLO OBTENIDO POR EVENTO DE CONTINGENCIA

            guardar_respuesta_evento_contingencia(responseString, sello_evento)

            '2- PROCESAR DTE DE FORMA INDIVIDUAL

            If sello_evento <> "" Then
                ' The response is saved for each row first even without a seal; documents are only
                ' sent once the event has a seal. enviar_dtes_uno_a_uno shows its own summary
                ' before this box.
                cambiar_estado("Evento aceptado. Enviando DTE uno por uno...")
                enviar_dtes_uno_a_uno()
                MsgBox("Contingencia enviada correctamente y DTE procesados." & vbCrLf & responseString, MsgBoxStyle.OkOnly)
            Else
                MsgBox("El evento de contingencia no devolvió sello." & vbCrLf & responseString, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            srcontingenciamsjerror = "Error al enviar contingencia."

            ' For an HTTP error status, the server's response body replaces the generic exception
            ' text, so the user and the error file see the server's reason.
            If TypeOf ex Is Net.WebException Then
                Dim response2 As Net.HttpWebResponse =
                    TryCast(CType(ex, Net.WebException).Response, Net.HttpWebResponse)

                If Not response2 Is Nothing Then
                    Using responseReader2 As New IO.StreamReader(response2.GetResponseStream())
                        srcontingenciamsjerror = responseReader2.ReadToEnd()
                    End Using
                Else
                    srcontingenciamsjerror = ex.Message
                End If
            Else
                srcontingenciamsjerror = ex.Message
            End If

            Dim ruta_carpeta As String = "C:\dte"
            If Not IO.Directory.Exists(ruta_carpeta) Then
                IO.Directory.CreateDirectory(ruta_carpeta)
            End If

            IO.File.WriteAllText(IO.Path.Combine(ruta_carpeta, "contingencia_error_mh.txt"), srcontingenciamsjerror)

            cambiar_estado("Error al enviar contingencia.")
            MsgBox(srcontingenciamsjerror, MsgBoxStyle.Critical)

        Finally
            ' Closes whatever was opened, in the reverse order of opening, whether the send
            ' succeeded or not.
            If Not rstreamReader Is Nothing Then
                rstreamReader.Close()
            End If

            If Not rstream Is Nothing Then
                rstream.Close()
            End If

            If Not rwebResponse Is Nothing Then
                rwebResponse.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the whole event response into json_anulado of every listed document and records the
    ''' event seal, state and response in the tracking table for each one. Errors are only shown.
    ''' </summary>
    Public Sub guardar_respuesta_evento_contingencia(ByVal respuestaEvento As String, ByVal selloEvento As String)
        Try
            Dim estado_evento As String = ""

            '1- EXTRAE EL ESTADO DEL EVENTO.
            Try
                ' Parsed in its own Try so a response that is not JSON is still stored, with a
                ' blank state.
                Dim jsonEvento As JObject = JObject.Parse(respuestaEvento)

                If Not jsonEvento("estado") Is Nothing AndAlso jsonEvento("estado").Type <> JTokenType.Null Then
                    estado_evento = jsonEvento("estado").ToString().Trim()
                End If
            Catch ex As Exception

            End Try

            '2- ACTUALIZA CADA DTE SELECCIONADO CON EL MISMO SELLO DEL EVENTO DE CONTINGENCIA
            For Each fila As DataGridViewRow In ddetalle.Rows
                If fila.IsNewRow Then Continue For

                Dim idDoc As String = ""
                Dim codigoGeneracionDteSeleccionado As String = ""

                ' Rows without an id are skipped, so they get neither the document update nor a
                ' tracking row.
                If fila.Cells("id").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("id").Value) Then
                    idDoc = fila.Cells("id").Value.ToString().Trim()
                End If

                If fila.Cells("codigoGeneracion").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("codigoGeneracion").Value) Then
                    codigoGeneracionDteSeleccionado = fila.Cells("codigoGeneracion").Value.ToString().Trim()
                End If

                ' Every document receives the same response and event seal; the blank DTE
                ' arguments leave any DTE results already in the tracking row untouched.
                If idDoc <> "" Then
                    '3- AQUI SE GUARDA EL SELLO RECIBIDO EN UPDATE DEL DTE
                    data.ejecutarcomandoOledb("UPDATE documentosemitidos SET " &
                                              "json_anulado='" & Replace(respuestaEvento, "'", "''") & "' " &
                                              "WHERE id='" & idDoc & "'")

                    '4- REGISTRA EN LA TABLA DE CONTINGENCIA SELLOS
                    guardar_control_sello_contingencia(idDoc,
                                                       codigoGeneracionDteSeleccionado,
                                                       contingencia_codigogeneracion,
                                                       selloEvento,
                                                       "",
                                                       estado_evento,
                                                       "",
                                                       respuestaEvento,
                                                       "")
                End If
            Next

        Catch ex As Exception
            MsgBox("Error al guardar respuesta del evento de contingencia: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sends each listed document that has no real seal yet and reports how many were sent and how
    ''' many were skipped. The four buttons are disabled so a click processed by DoEvents cannot
    ''' start a second run, and they are restored to their earlier states in Finally.
    ''' </summary>
    Public Sub enviar_dtes_uno_a_uno()
        Dim botonesActivos() As Boolean = {bcargardtespendientes.Enabled, bgenerarjson.Enabled, benviarcontingencia.Enabled, bsellar.Enabled}
        bcargardtespendientes.Enabled = False
        bgenerarjson.Enabled = False
        benviarcontingencia.Enabled = False
        bsellar.Enabled = False
        Try
            ' total includes rows without an id, while actual only counts rows with one, so the "X
            ' of Y" status can end below Y.
            Dim total As Integer = contar_filas_validas()
            Dim actual As Integer = 0
            Dim enviados As Integer = 0
            Dim omitidos As Integer = 0

            For Each fila As DataGridViewRow In ddetalle.Rows
                If fila.IsNewRow Then Continue For

                Dim idDoc As String = ""

                If fila.Cells("id").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("id").Value) Then
                    idDoc = fila.Cells("id").Value.ToString().Trim()
                End If

                If idDoc <> "" Then
                    actual += 1

                    ' A document counts as sealed when its sello is non-empty and not
                    ' 'CONTINGENCIA'; see dte_ya_tiene_sello.
                    If dte_ya_tiene_sello(idDoc) Then
                        omitidos += 1
                        cambiar_estado("Omitido " & actual & " de " & total & " (ya tiene sello)")
                    Else
                        cambiar_estado("Enviando DTE " & actual & " de " & total & "...")
                        enviar_dte_individual(idDoc, actual, total)
                        ' enviar_dte_individual handles its own failures, so enviados counts
                        ' submission attempts, including documents then marked RECHAZADO.
                        enviados += 1
                    End If
                End If
            Next

            cambiar_estado("Proceso finalizado.")
            MsgBox("Proceso terminado." & vbCrLf &
                   "Enviados: " & enviados & vbCrLf &
                   "Omitidos por ya tener sello: " & omitidos,
                   MsgBoxStyle.Information)

        Catch ex As Exception
            cambiar_estado("Error enviando DTE.")
            MsgBox("Error al enviar DTE uno a uno: " & ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Restores the states saved on entry rather than enabling everything.
            bcargardtespendientes.Enabled = botonesActivos(0)
            bgenerarjson.Enabled = botonesActivos(1)
            benviarcontingencia.Enabled = botonesActivos(2)
            bsellar.Enabled = botonesActivos(3)
        End Try
    End Sub

    ''' <summary>
    ''' Signs one document's stored json_enviado through the local signer, posts it to the MH
    ''' reception endpoint, marks the document PROCESADO with the seal or RECHAZADO with the
    ''' response, and updates its tracking row. Every failure, including HTTP errors and a missing
    ''' signature, ends in RECHAZADO with a message instead of an exception.
    ''' </summary>
    Public Sub enviar_dte_individual(ByVal idDoc As String, ByVal actual As Integer, ByVal total As Integer)
        Dim srequest As Net.HttpWebRequest = Nothing
        Dim rstream As IO.Stream = Nothing
        Dim rwebResponse As Net.WebResponse = Nothing
        Dim rstreamReader As IO.StreamReader = Nothing
        Try
            ' SELECT * must return tipodocumento_codigo and json_enviado; codigogeneracion is read
            ' only when the column exists.
            Dim dt As DataTable = data.consultar("SELECT * FROM documentosemitidos WHERE id='" & Replace(idDoc, "'", "''") & "'")

            ' A missing document exits silently, with no status change and no tracking row.
            If dt.Rows.Count = 0 Then
                Exit Sub
            End If

            Dim dr As DataRow = dt.Rows(0)

            Dim tipoDoc As String = ""
            Dim jsonDocumento As String = ""
            Dim codigoGeneracionDte As String = ""

            Dim selloEvento As String = ""

            If Not dr("tipodocumento_codigo") Is DBNull.Value Then
                tipoDoc = dr("tipodocumento_codigo").ToString().Trim()
            End If

            If Not dr("json_enviado") Is DBNull.Value Then
                jsonDocumento = dr("json_enviado").ToString().Trim()
            End If

            If dr.Table.Columns.Contains("codigogeneracion") Then
                If Not dr("codigogeneracion") Is DBNull.Value Then
                    codigoGeneracionDte = dr("codigogeneracion").ToString().Trim()
                End If
            End If

            ' Checked here as well so direct callers also skip documents that already hold a seal.
            If dte_ya_tiene_sello(idDoc) Then
                cambiar_estado("DTE " & actual & " de " & total & " ya tiene sello.")
                Exit Sub
            End If

            ' The seal of the event just sent takes precedence; the stored one is only used when
            ' the field is blank.
            selloEvento = contingencia_sello_evento.Trim()

            If selloEvento = "" Then
                selloEvento = obtener_sello_evento_contingencia_guardado(idDoc, codigoGeneracionDte)
            End If

            ' An empty stored JSON cannot be signed, so the document is rejected with a fixed
            ' reason and the tracking row records the same reason as the DTE response.
            If jsonDocumento = "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET estado='RECHAZADO', json_respuesta='JSON del DTE vacío.' WHERE id='" & Replace(idDoc, "'", "''") & "'")
                guardar_control_sello_contingencia(idDoc,
                                                   codigoGeneracionDte,
                                                   contingencia_codigogeneracion,
                                                   selloEvento,
                                                   "",
                                                   "",
                                                   "RECHAZADO",
                                                   "",
                                                   "JSON del DTE vacío.")
                Exit Sub
            End If
            '1- firmar el documento
            Dim rdocumentofirmado As String = ""

            ' Same signer request as for the event, with the stored DTE JSON embedded unquoted, so
            ' json_enviado must hold a JSON object or the request body is malformed; no copy of
            ' this request is written to disk.
            Dim requestJsonFirma As String = String.Format("{{" & Chr(34) & "nit" & Chr(34) & ": ""{0}"", " &
                                                           Chr(34) & "activo" & Chr(34) & ": true, " &
                                                           Chr(34) & "passwordPri" & Chr(34) & ": ""{1}"", " &
                                                           Chr(34) & "dteJson" & Chr(34) & ": {2}}}",
                                                           My.Forms.emisordte.emisor_nit.Replace("-", ""),
                                                           My.Forms.emisordte.clave_privada,
                                                           jsonDocumento)

            ' A signer error status throws a WebException, which the Catch below records as a
            ' rejection.
            Using requestfirma As New Net.WebClient()
                requestfirma.Headers.Add("Content-Type", "application/json")
                Dim urlfirma As String = "http://localhost:8113/firmardocumento/"
                Dim bodyfirma() As Byte = System.Text.Encoding.UTF8.GetBytes(requestJsonFirma)
                Dim responsefirma() As Byte = requestfirma.UploadData(urlfirma, "POST", bodyfirma)
                Dim resultfirma As String = System.Text.Encoding.UTF8.GetString(responsefirma)

                Dim jsonFirma As JObject = JObject.Parse(resultfirma)

                If Not jsonFirma("body") Is Nothing AndAlso jsonFirma("body").Type <> JTokenType.Null Then
                    rdocumentofirmado = jsonFirma("body").ToString().Trim()
                End If
            End Using

            ' A reply without a body is treated as a signing failure and recorded as a rejection
            ' without contacting MH.
            If rdocumentofirmado = "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET estado='RECHAZADO', json_respuesta='No se obtuvo documento firmado.' WHERE id='" & Replace(idDoc, "'", "''") & "'")
                guardar_control_sello_contingencia(idDoc,
                                                   codigoGeneracionDte,
                                                   contingencia_codigogeneracion,
                                                   selloEvento,
                                                   "",
                                                   "",
                                                   "RECHAZADO",
                                                   "",
                                                   "No se obtuvo documento firmado.")
                Exit Sub
            End If
            '2- enviar recepcion para DTE
            Dim durlrecepcion As String = ""

            ' Same host selection as the event: "00" is the test host, anything else production.
            If My.Forms.emisordte.ambiente = "00" Then
                durlrecepcion = "https://apitest.dtes.mh.gob.sv/fesv/recepciondte"
            Else
                durlrecepcion = "https://api.dtes.mh.gob.sv/fesv/recepciondte"
            End If

            srequest = Net.HttpWebRequest.Create(durlrecepcion)
            srequest.Method = "POST"
            srequest.ContentType = "application/json"
            srequest.UserAgent = "Mozilla/5.0"
            srequest.Headers.Add("Authorization", "Bearer " & My.Forms.emisordte.token)

            ' idEnvio is the document id padded to at least three digits: "7" becomes "007", while
            ' "1234" stays as it is.
            Dim rcontrolid As String = idDoc

            If rcontrolid.Length < 3 Then
                rcontrolid = rcontrolid.PadLeft(3, "0"c)
            End If

            ' The version sent depends on the document type: "01" gives 1, "03" and "05" give 3,
            ' and any other type gives 1.
            Dim version_mh As Integer = 1

            Select Case tipoDoc
                Case "01"
                    version_mh = 1
                Case "03"
                    version_mh = 3
                Case "05"
                    version_mh = 3
                Case Else
                    version_mh = 1
            End Select

            ' Same escaping as for the event, so the signed document can sit inside the string
            ' value of "documento".
            Dim recepcionbodymh As String = rdocumentofirmado.Replace("""", "\""")

            ' Hand-built body with doubled braces for String.Format; codigoGeneracion is always
            ' sent as an empty string.
            Dim srequestJson As String = String.Format("{{" &
                                                        Chr(34) & "ambiente" & Chr(34) & ":" & Chr(34) & "{0}" & Chr(34) & "," &
                                                        Chr(34) & "idEnvio" & Chr(34) & ":" & Chr(34) & "{1}" & Chr(34) & "," &
                                                        Chr(34) & "version" & Chr(34) & ":{2}," &
                                                        Chr(34) & "tipoDte" & Chr(34) & ":" & Chr(34) & "{3}" & Chr(34) & "," &
                                                        Chr(34) & "documento" & Chr(34) & ":" & Chr(34) & "{4}" & Chr(34) & "," &
                                                        Chr(34) & "codigoGeneracion" & Chr(34) & ":" & Chr(34) & Chr(34) & "" &
                                                        "}}",
                                                        My.Forms.emisordte.ambiente,
                                                        rcontrolid,
                                                        version_mh,
                                                        tipoDoc,
                                                        recepcionbodymh)

            If Not System.IO.Directory.Exists("C:\dte") Then
                System.IO.Directory.CreateDirectory("C:\dte")
            End If

            ' One file per document id, overwritten when the same document is sent again.
            System.IO.File.WriteAllText("C:\dte\postdata_" & idDoc & ".txt", srequestJson)

            Dim datos() As Byte = System.Text.Encoding.UTF8.GetBytes(srequestJson)

            srequest.ContentLength = datos.Length
            rstream = srequest.GetRequestStream()
            rstream.Write(datos, 0, datos.Length)
            rstream.Close()
            rstream = Nothing

            rwebResponse = srequest.GetResponse()
            rstream = rwebResponse.GetResponseStream()
            rstreamReader = New IO.StreamReader(rstream)
            Dim sresponseString As String = rstreamReader.ReadToEnd()
            ' The response is not saved to disk on this path; it goes into json_respuesta and the
            ' tracking row below.
            Dim responseJson As JObject = JObject.Parse(sresponseString)

            Dim rselloRecibidomh As String = ""
            Dim estadodte As String = ""

            If Not responseJson("selloRecibido") Is Nothing AndAlso responseJson("selloRecibido").Type <> JTokenType.Null Then
                rselloRecibidomh = responseJson("selloRecibido").ToString().Trim()
            End If

            If Not responseJson("estado") Is Nothing AndAlso responseJson("estado").Type <> JTokenType.Null Then
                estadodte = responseJson("estado").ToString().Trim()
            End If

            ' A seal marks the document PROCESADO; without one it becomes RECHAZADO with sello
            ' unchanged, so cargardtespendientes lists it again.
            If rselloRecibidomh <> "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET " &
                                          "sello='" & Replace(rselloRecibidomh, "'", "''") & "', " &
                                          "json_respuesta='" & Replace(sresponseString, "'", "''") & "', " &
                                          "estado='PROCESADO' " &
                                          "WHERE id='" & Replace(idDoc, "'", "''") & "'")
            Else
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET " &
                                          "json_respuesta='" & Replace(sresponseString, "'", "''") & "', " &
                                          "estado='RECHAZADO' " &
                                          "WHERE id='" & Replace(idDoc, "'", "''") & "'")
            End If
            ' DTE seal and state go in, while the blank event state and event response keep what
            ' guardar_respuesta_evento_contingencia wrote earlier.
            guardar_control_sello_contingencia(idDoc,
                                               codigoGeneracionDte,
                                               contingencia_codigogeneracion,
                                               selloEvento,
                                               rselloRecibidomh,
                                               "",
                                               estadodte,
                                               "",
                                               sresponseString)

            cambiar_estado("Procesado " & actual & " de " & total)

        Catch ex As Exception
            ' Locals from the Try are out of scope here, so the generation code and the seal are
            ' read again to fill the tracking row.
            Dim srcontingenciamsjerror As String = ex.Message
            Dim codigoGeneracionDte As String = ""
            Dim selloEvento As String = contingencia_sello_evento.Trim()

            Try
                ' Lookup errors are ignored so the rejection below is still recorded.
                Dim dtDoc As DataTable = data.consultar("SELECT codigogeneracion FROM documentosemitidos WHERE id='" & Replace(idDoc, "'", "''") & "'")

                If dtDoc.Rows.Count > 0 Then
                    If Not dtDoc.Rows(0)("codigogeneracion") Is DBNull.Value Then
                        codigoGeneracionDte = dtDoc.Rows(0)("codigogeneracion").ToString().Trim()
                    End If
                End If
            Catch exDoc As Exception
            End Try

            If selloEvento = "" Then
                selloEvento = obtener_sello_evento_contingencia_guardado(idDoc, codigoGeneracionDte)
            End If

            ' An HTTP error status from the signer or from MH supplies the server's body as the
            ' stored reason instead of the exception text.
            If TypeOf ex Is Net.WebException Then
                Dim response2 As Net.HttpWebResponse =
                    TryCast(CType(ex, Net.WebException).Response, Net.HttpWebResponse)

                If Not response2 Is Nothing Then
                    Using responseReader2 As New IO.StreamReader(response2.GetResponseStream())
                        srcontingenciamsjerror = responseReader2.ReadToEnd()
                    End Using
                End If
            End If

            ' Any failure leaves the document RECHAZADO with the reason in json_respuesta, so it
            ' shows up again on the next load.
            data.ejecutarcomandoOledb("UPDATE documentosemitidos SET json_respuesta='" & Replace(srcontingenciamsjerror, "'", "''") & "', estado='RECHAZADO' WHERE id='" & Replace(idDoc, "'", "''") & "'")
            guardar_control_sello_contingencia(idDoc,
                                               codigoGeneracionDte,
                                               contingencia_codigogeneracion,
                                               selloEvento,
                                               "",
                                               "",
                                               "RECHAZADO",
                                               "",
                                               srcontingenciamsjerror)

        Finally
            ' Closes the reader, the stream and the response in reverse order whether or not the
            ' request succeeded.
            If Not rstreamReader Is Nothing Then
                rstreamReader.Close()
            End If

            If Not rstream Is Nothing Then
                rstream.Close()
            End If

            If Not rwebResponse Is Nothing Then
                rwebResponse.Close()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Submits every listed document directly to the reception endpoint after a confirmation, with
    ''' no contingency event; unlike enviar_dtes_uno_a_uno, no seal check is made, so every row with
    ''' an id is submitted.
    ''' </summary>
    Private Sub bsellar_Click(sender As Object, e As EventArgs) Handles bsellar.Click
        Try
            Dim total As Integer = contar_filas_validas()
            Dim actual As Integer = 0

            If total = 0 Then
                MsgBox("No hay documentos cargados para sellar.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Answering No leaves all documents untouched.
            If MsgBox("¿Desea sellar los documentos cargados sin enviar evento de contingencia?", vbQuestion + vbYesNo, "Confirmación") = vbNo Then
                Exit Sub
            End If

            cambiar_estado("Sellando documentos sin contingencia...")

            For Each fila As DataGridViewRow In ddetalle.Rows
                If fila.IsNewRow Then Continue For

                Dim idDoc As String = ""

                If fila.Cells("id").Value IsNot Nothing AndAlso Not IsDBNull(fila.Cells("id").Value) Then
                    idDoc = fila.Cells("id").Value.ToString().Trim()
                End If

                If idDoc <> "" Then
                    actual += 1
                    cambiar_estado("Sellando DTE " & actual & " de " & total & "...")
                    ' sellar_dte_sin_contingencia records its own failures, so one rejected
                    ' document does not stop the loop.
                    sellar_dte_sin_contingencia(idDoc, actual, total)
                End If
            Next

            cambiar_estado("Proceso de sellado finalizado.")
            MsgBox("Documentos sellados sin contingencia.", MsgBoxStyle.Information)

            ' Reloading drops documents that became PROCESADO and shows the load message box as
            ' well.
            cargardtespendientes()

        Catch ex As Exception
            cambiar_estado("Error al sellar documentos.")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Same sign-and-submit sequence as enviar_dte_individual, but it writes no tracking rows,
    ''' keeps more debug copies per document id under C:\dte, and records failures only in
    ''' documentosemitidos as RECHAZADO.
    ''' </summary>
    Public Sub sellar_dte_sin_contingencia(ByVal idDoc As String, ByVal actual As Integer, ByVal total As Integer)
        Dim srequest As Net.HttpWebRequest = Nothing
        Dim rstream As IO.Stream = Nothing
        Dim rwebResponse As Net.WebResponse = Nothing
        Dim rstreamReader As IO.StreamReader = Nothing

        Try
            ' The id goes straight into the literal here, without doubling quotes.
            Dim dt As DataTable = data.consultar("SELECT * FROM documentosemitidos WHERE id='" & idDoc & "'")

            If dt.Rows.Count = 0 Then
                Exit Sub
            End If

            Dim dr As DataRow = dt.Rows(0)

            Dim tipoDoc As String = ""

            If Not dr("tipodocumento_codigo") Is DBNull.Value Then
                tipoDoc = dr("tipodocumento_codigo").ToString().Trim()
            End If

            Dim jsonDocumento As String = ""

            If Not dr("json_enviado") Is DBNull.Value Then
                jsonDocumento = dr("json_enviado").ToString().Trim()
            End If

            ' An empty stored JSON cannot be signed, so the document is rejected before any HTTP
            ' call.
            If jsonDocumento = "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET json_respuesta='JSON del DTE vacío.', estado='RECHAZADO' WHERE id='" & idDoc & "'")
                Exit Sub
            End If

            Dim rdocumentofirmado As String = ""
            Dim jsonFirmadoDebug As String = ""

            Dim requestJsonFirma As String = String.Format("{{" & Chr(34) & "nit" & Chr(34) & ": ""{0}"", " &
                                                           Chr(34) & "activo" & Chr(34) & ": true, " &
                                                           Chr(34) & "passwordPri" & Chr(34) & ": ""{1}"", " &
                                                           Chr(34) & "dteJson" & Chr(34) & ": {2}}}",
                                                           My.Forms.emisordte.emisor_nit.Replace("-", ""),
                                                           My.Forms.emisordte.clave_privada,
                                                           jsonDocumento)

            If Not System.IO.Directory.Exists("C:\dte") Then
                System.IO.Directory.CreateDirectory("C:\dte")
            End If

            ' The saved request has the password replaced by asterisks through an exact text match
            ' on the "passwordPri" pair built above.
            System.IO.File.WriteAllText("C:\dte\json_firma_" & idDoc & ".txt",
                                        requestJsonFirma.Replace("""passwordPri"": """ & My.Forms.emisordte.clave_privada & """", """passwordPri"": ""********"""))

            Using requestfirma As New Net.WebClient()
                requestfirma.Headers.Add("Content-Type", "application/json")
                Dim urlfirma As String = "http://localhost:8113/firmardocumento/"
                Dim bodyfirma() As Byte = System.Text.Encoding.UTF8.GetBytes(requestJsonFirma)
                Dim responsefirma() As Byte = requestfirma.UploadData(urlfirma, "POST", bodyfirma)
                jsonFirmadoDebug = System.Text.Encoding.UTF8.GetString(responsefirma)
            End Using

            ' The raw signer reply is kept per document before parsing, so a reply that fails
            ' JObject.Parse can still be read.
            System.IO.File.WriteAllText("C:\dte\respuesta_firma_" & idDoc & ".txt", jsonFirmadoDebug)

            Dim jsonFirma As JObject = JObject.Parse(jsonFirmadoDebug)

            If Not jsonFirma("body") Is Nothing AndAlso jsonFirma("body").Type <> JTokenType.Null Then
                rdocumentofirmado = jsonFirma("body").ToString().Trim()
            End If

            ' A missing signature rejects the document without contacting MH.
            If rdocumentofirmado = "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET json_respuesta='No se obtuvo documento firmado.', estado='RECHAZADO' WHERE id='" & idDoc & "'")
                Exit Sub
            End If

            System.IO.File.WriteAllText("C:\dte\documento_firmado_" & idDoc & ".txt", rdocumentofirmado)

            Dim durlrecepcion As String = ""

            ' "00" selects the test host, any other ambiente production.
            If My.Forms.emisordte.ambiente = "00" Then
                durlrecepcion = "https://apitest.dtes.mh.gob.sv/fesv/recepciondte"
            Else
                durlrecepcion = "https://api.dtes.mh.gob.sv/fesv/recepciondte"
            End If

            srequest = Net.HttpWebRequest.Create(durlrecepcion)
            srequest.Method = "POST"
            srequest.ContentType = "application/json"
            srequest.UserAgent = "Mozilla/5.0"
            srequest.Headers.Add("Authorization", "Bearer " & My.Forms.emisordte.token)

            Dim rcontrolid As String = idDoc

            ' Same idEnvio rule as enviar_dte_individual: ids shorter than three characters are
            ' padded with leading zeros.
            If rcontrolid.Length < 3 Then
                rcontrolid = rcontrolid.PadLeft(3, "0"c)
            End If

            Dim version_mh As Integer = 1

            ' Same version mapping as enviar_dte_individual; the two must be changed together to
            ' stay consistent.
            Select Case tipoDoc
                Case "01"
                    version_mh = 1
                Case "03"
                    version_mh = 3
                Case "05"
                    version_mh = 3
                Case Else
                    version_mh = 1
            End Select

            ' Double quotes are escaped so the signed text can be the "documento" string value.
            Dim recepcionbodymh As String = rdocumentofirmado.Replace("""", "\""")

            Dim srequestJson As String = String.Format("{{" &
                                                        Chr(34) & "ambiente" & Chr(34) & ":" & Chr(34) & "{0}" & Chr(34) & "," &
                                                        Chr(34) & "idEnvio" & Chr(34) & ":" & Chr(34) & "{1}" & Chr(34) & "," &
                                                        Chr(34) & "version" & Chr(34) & ":{2}," &
                                                        Chr(34) & "tipoDte" & Chr(34) & ":" & Chr(34) & "{3}" & Chr(34) & "," &
                                                        Chr(34) & "documento" & Chr(34) & ":" & Chr(34) & "{4}" & Chr(34) & "," &
                                                        Chr(34) & "codigoGeneracion" & Chr(34) & ":" & Chr(34) & Chr(34) & "" &
                                                        "}}",
                                                        My.Forms.emisordte.ambiente,
                                                        rcontrolid,
                                                        version_mh,
                                                        tipoDoc,
                                                        recepcionbodymh)

            ' The request is saved before sending so it exists even when the post fails.
            System.IO.File.WriteAllText("C:\dte\postdata_sellar_" & idDoc & ".txt", srequestJson)

            Dim datos() As Byte = System.Text.Encoding.UTF8.GetBytes(srequestJson)

            srequest.ContentLength = datos.Length
            rstream = srequest.GetRequestStream()
            rstream.Write(datos, 0, datos.Length)
            rstream.Close()
            rstream = Nothing

            rwebResponse = srequest.GetResponse()
            rstream = rwebResponse.GetResponseStream()
            rstreamReader = New IO.StreamReader(rstream)

            Dim sresponseString As String = rstreamReader.ReadToEnd()

            ' The MH reply is saved before parsing.
            System.IO.File.WriteAllText("C:\dte\respuesta_mh_" & idDoc & ".txt", sresponseString)

            Dim responseJson As JObject = JObject.Parse(sresponseString)

            Dim rselloRecibidomh As String = ""
            Dim estadodte As String = ""

            If Not responseJson("selloRecibido") Is Nothing AndAlso responseJson("selloRecibido").Type <> JTokenType.Null Then
                rselloRecibidomh = responseJson("selloRecibido").ToString()
            End If

            If Not responseJson("estado") Is Nothing AndAlso responseJson("estado").Type <> JTokenType.Null Then
                estadodte = responseJson("estado").ToString()
            End If

            ' A seal gives PROCESADO; without one the document is RECHAZADO with the reply stored
            ' and appears again on the next load.
            If rselloRecibidomh <> "" Then
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET " &
                                          "sello='" & Replace(rselloRecibidomh, "'", "''") & "', " &
                                          "json_respuesta='" & Replace(sresponseString, "'", "''") & "', " &
                                          "estado='PROCESADO' WHERE id='" & idDoc & "'")
            Else
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET " &
                                          "json_respuesta='" & Replace(sresponseString, "'", "''") & "', " &
                                          "estado='RECHAZADO' WHERE id='" & idDoc & "'")
            End If

            cambiar_estado("Sellado " & actual & " de " & total)

        Catch ex As Exception
            ' Starts from the exception text and replaces it with the server's body when an HTTP
            ' error response is available.
            Dim srcontingenciamsjerror As String = ex.Message

            If TypeOf ex Is Net.WebException Then
                Dim response2 As Net.HttpWebResponse =
                    TryCast(CType(ex, Net.WebException).Response, Net.HttpWebResponse)

                If Not response2 Is Nothing Then
                    Using responseReader2 As New IO.StreamReader(response2.GetResponseStream())
                        srcontingenciamsjerror = responseReader2.ReadToEnd()
                    End Using
                End If
            End If

            If Not System.IO.Directory.Exists("C:\dte") Then
                System.IO.Directory.CreateDirectory("C:\dte")
            End If

            ' The error is written to a per-document file and then stored as the rejection reason.
            System.IO.File.WriteAllText("C:\dte\error_sellar_" & idDoc & ".txt", srcontingenciamsjerror)

            data.ejecutarcomandoOledb("UPDATE documentosemitidos SET json_respuesta='" & Replace(srcontingenciamsjerror, "'", "''") & "', estado='RECHAZADO' WHERE id='" & idDoc & "'")

        Finally
            ' Closes whatever the Try opened, in reverse order.
            If Not rstreamReader Is Nothing Then
                rstreamReader.Close()
            End If

            If Not rstream Is Nothing Then
                rstream.Close()
            End If

            If Not rwebResponse Is Nothing Then
                rwebResponse.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' True only when the stored sello is non-empty and is not CONTINGENCIA in any letter case;
    ''' NULL, "", "contingencia" and a missing row give False. Any error also gives False, so the
    ''' callers go on to send the document.
    ''' </summary>
    Private Function dte_ya_tiene_sello(ByVal idDoc As String) As Boolean
        Try
            Dim sello As String = ""

            Dim dt As DataTable = data.consultar("SELECT sello FROM documentosemitidos WHERE id='" & Replace(idDoc, "'", "''") & "' LIMIT 1")

            If dt Is Nothing Then
                Return False
            End If

            If dt.Rows.Count = 0 Then
                Return False
            End If

            If Not IsDBNull(dt.Rows(0)("sello")) Then
                sello = Trim(dt.Rows(0)("sello").ToString())
            End If

            If sello <> "" Then
                If UCase(sello) <> "CONTINGENCIA" Then
                    Return True
                End If
            End If

            Return False

        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
