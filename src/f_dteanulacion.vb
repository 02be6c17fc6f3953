' Cancels an already issued electronic tax document from a Windows form. On load it reads
' credentials and issuer data from datosgenerales, and the document's stored row from
' documentosemitidos, using the row selected in f_administradordte.ddatos. The user may also load
' the original document's JSON to copy its receiver identity. On confirmation, a builder method
' puts the unsigned cancellation JSON in obtengojson, firmar_json_anulacion has a local signer
' sign it into firma, and enviar_anulacion posts it to the tax authority's cancellation service.
' An accepted request marks the kardex and document rows as cancelled, and the request body and
' JSON are then written to text files.
Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports System.Text
''' <summary>
''' The public fields are the state the methods share. Load fills the credential, issuer and
''' document fields, the builders read them, and firma and anulacion_firmada carry the signed result
''' into the send and export steps.
''' </summary>
Public Class f_dteanulacion
    Public tipodte_codigo2 As String
    ''' <summary>
    ''' Every database read and write in the form goes through this one conexion instance.
    ''' </summary>
    Dim data As New conexion
    Public tipodocumento As String
    Public numerodocumento As String
    ''' <summary>
    ''' Set in binvalidar_Click from cell 5 of the selected grid row; it alone decides which builder
    ''' runs.
    ''' </summary>
    Public codigotipodocumento As String
    ''' <summary>
    ''' Holds the unsigned cancellation JSON. A builder sets it, then firmar_json_anulacion embeds
    ''' it and exportaranulacion saves it, so a builder must run before either of them.
    ''' </summary>
    Public obtengojson As String
    ''' <summary>
    ''' The signed document taken from the signer's "body" field, later placed as a string inside
    ''' the request body.
    ''' </summary>
    Public firma As String

    Public emisor_establecimientocodigo As String
    Public emisor_direccion As String
    Public emisor_nombrecomercial As String
    Public emisor_dui As String
    Public emisor_nit As String
    Public emisor_nrc As String
    Public emisor_telefono As String
    Public emisor_activadad_codigo As String
    Public emisor_actividad As String
    Public emisor_tipoestablecimiento As String
    Public emisor_departamento_codigo As String
    Public emisor_departamento As String
    Public emisor_municipio_codigo As String
    Public emisor_municipio As String
    Public emisor_correo As String

    Public token As String
    Public ambiente As String
    Public nit_contribuyente As String
    Public clave_publica As String
    Public clave_privada As String
    Public clave_credencial As String

    ''' <summary>
    ''' Taken in Load from the same grid cell that datosdeldte filters on, so both refer to the same
    ''' operation; it keys every kardex and documentosemitidos update.
    ''' </summary>
    Public idoperacion As Integer

    Public codigodegeneracion As String
    Public tipodte_codigo As String
    Public sello As String
    Public numerodecontrol As String
    ''' <summary>
    ''' Only the date part is sent as fecEmi; the time is discarded.
    ''' </summary>
    Public fechaemision As DateTime
    Public totalventa As Single
    Public iva As Single
    ''' <summary>
    ''' Holds the whole request body built in enviar_anulacion, not just the signature, and
    ''' exportaranulacion writes it to disk.
    ''' </summary>
    Public anulacion_firmada As String
    Public anulacion_json As String

    ''' <summary>
    ''' Declared without a type, so these three are Object. Nothing means "not loaded from the
    ''' original JSON"; bcargarjson_Click fills them, and the builders pass them through ValorJson.
    ''' </summary>
    Public jsonOriginal_tipoDocumento = Nothing
    Public jsonOriginal_numDocumento = Nothing
    Public jsonOriginal_nombre = Nothing
    ' Función para convertir valores nulos o vacíos en JSON válidos para Hacienda
    Private Function ValorJson(valor As Object) As JToken
        If valor Is Nothing OrElse valor.ToString().Trim() = "" Then
            Return JValue.CreateNull()
        Else
            Return New JValue(valor.ToString())
        End If
    End Function

    Public Sub claves()

        ' Rebinds the shared grid f_menu.dconsulta to the query result and reads only its first
        ' row, so any extra rows in datosgenerales are ignored.
        f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM datosgenerales")
        token = f_menu.dconsulta.Rows(0).Cells("token").Value.ToString
        ambiente = f_menu.dconsulta.Rows(0).Cells("ambiente").Value.ToString
        nit_contribuyente = f_menu.dconsulta.Rows(0).Cells("nit").Value.ToString
        clave_publica = f_menu.dconsulta.Rows(0).Cells("clave_publica").Value.ToString
        clave_privada = f_menu.dconsulta.Rows(0).Cells("clave_privada").Value.ToString
        clave_credencial = f_menu.dconsulta.Rows(0).Cells("clave_api").Value.ToString
    End Sub

    Public Sub datosgenerales()
        ' Queries the same table again and takes row 0; these values fill the emisor section of
        ' every builder.
        f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM datosgenerales")
        emisor_nombrecomercial = f_menu.dconsulta.Rows(0).Cells("nombre").Value.ToString
        emisor_dui = f_menu.dconsulta.Rows(0).Cells("dui").Value.ToString
        emisor_nit = f_menu.dconsulta.Rows(0).Cells("nit").Value.ToString
        emisor_nrc = f_menu.dconsulta.Rows(0).Cells("nrc").Value.ToString
        emisor_telefono = f_menu.dconsulta.Rows(0).Cells("telefono").Value.ToString
        emisor_activadad_codigo = f_menu.dconsulta.Rows(0).Cells("actividad_codigo").Value.ToString
        emisor_actividad = f_menu.dconsulta.Rows(0).Cells("actividad").Value.ToString
        emisor_tipoestablecimiento = f_menu.dconsulta.Rows(0).Cells("tipoestablecimiento").Value.ToString
        emisor_departamento_codigo = f_menu.dconsulta.Rows(0).Cells("departamento_codigo").Value.ToString
        emisor_departamento = f_menu.dconsulta.Rows(0).Cells("departamento").Value.ToString
        emisor_municipio_codigo = f_menu.dconsulta.Rows(0).Cells("municipio_codigo").Value.ToString
        emisor_municipio = f_menu.dconsulta.Rows(0).Cells("municipio").Value.ToString
        emisor_correo = f_menu.dconsulta.Rows(0).Cells("correo").Value.ToString
        ' The JSON's tipoEstablecimiento is taken from this code column, not from the
        ' tipoestablecimiento text read above.
        emisor_establecimientocodigo = f_menu.dconsulta.Rows(0).Cells("tipoestablecimiento_codigo").Value.ToString
        emisor_direccion = f_menu.dconsulta.Rows(0).Cells("direccion").Value.ToString

    End Sub
    Public Sub datosdeldte()

        ' Chooses the row by cell index 3 of the selected grid row and reads only the first match;
        ' the selected grid row must not change between this and Load's idoperacion read.
        f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM documentosemitidos WHERE idoperacion = '" & f_administradordte.ddatos.CurrentRow.Cells(3).Value & "'")
        codigodegeneracion = f_menu.dconsulta.Rows(0).Cells("codigogeneracion").Value.ToString
        tipodte_codigo = f_menu.dconsulta.Rows(0).Cells("tipodocumento_codigo").Value.ToString
        sello = f_menu.dconsulta.Rows(0).Cells("sello").Value.ToString
        numerodecontrol = f_menu.dconsulta.Rows(0).Cells("numerodecontrol").Value.ToString
        ' The stored text uses Spanish day-half markers, which are swapped before parsing; for
        ' example "10:05:00 p. m." becomes "10:05:00 PM".
        fechaemision = DateTime.Parse(f_menu.dconsulta.Rows(0).Cells("fecha").Value.ToString.Replace("a. m.", "AM").Replace("p. m.", "PM"))
        ' The cell value is converted implicitly to Single; a DBNull cell makes this throw, and
        ' Load does not catch it.
        iva = f_menu.dconsulta.Rows(0).Cells("iva").Value
        totalventa = f_menu.dconsulta.Rows(0).Cells("totalapagar").Value


        ' Prefills the requester from the stored customer and dui; loading the original JSON can
        ' overwrite both, and the motivo section is built from these boxes.
        sol_nombre.Text = f_menu.dconsulta.Rows(0).Cells("cliente").Value.ToString
        sol_numerodocumento.Text = f_menu.dconsulta.Rows(0).Cells("dui").Value.ToString
        tnumerodecontrol.Text = numerodecontrol
        ' N2 gives two decimals with group separators in the current culture, e.g. 1234.5 shows as
        ' "1,234.50" under en-US.
        ttotal.Text = totalventa.ToString("N2")



    End Sub
    Public Sub exportaranulacion()

        ' Copies the unsigned JSON so both export files match what was signed.
        anulacion_json = obtengojson

        ' Ruta de salida
        Dim carpetaSalida As String = "C:\dte"
        ' Fixed file names, so each cancellation overwrites the files from the previous one.
        Dim rutaArchivoFirmado As String = Path.Combine(carpetaSalida, "anulacion_firmado.txt")
        Dim rutaArchivoJSON As String = Path.Combine(carpetaSalida, "anulacion_json.txt")

        Try
            If Not Directory.Exists(carpetaSalida) Then
                Directory.CreateDirectory(carpetaSalida)
            End If

            ' Guardar archivos
            File.WriteAllText(rutaArchivoFirmado, anulacion_firmada)
            File.WriteAllText(rutaArchivoJSON, anulacion_json)

        Catch ex As Exception
            ' Write errors are only shown and not rethrown, so enviar_anulacion still returns
            ' normally.
            MessageBox.Show("Ocurrió un error al guardar archivos: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub enviar_anulacion()
        Dim request As HttpWebRequest

        ' "00" selects the authority's test host; any other value, including empty, selects
        ' production.
        If Me.ambiente = "00" Then
            request = WebRequest.Create("https://apitest.dtes.mh.gob.sv/fesv/anulardte")
        Else
            request = WebRequest.Create("https://api.dtes.mh.gob.sv/fesv/anulardte")
        End If

        request.Method = "POST"
        request.ContentType = "application/json"
        request.UserAgent = "Mozilla/5.0"
        ' The bearer token is read as stored in datosgenerales by claves; no login happens in this
        ' form.
        request.Headers.Add("Authorization", "Bearer " & token)

        ' With ambiente "00" the body reads {"ambiente": "00", "idEnvio": "001", "version": 2,
        ' "documento": "<firma>", "codigoGeneracion" : ""}; the signed document goes between
        ' quotes, so it is sent as a JSON string.
        anulacion_firmada = $"{{""ambiente"": ""{ambiente}"", ""idEnvio"": ""001"", ""version"": 2, ""documento"": ""{firma}"", ""codigoGeneracion"" : """"}}"
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(anulacion_firmada)
        ' ContentLength must be the UTF-8 byte count, not the character count; for example "ñ"
        ' counts as two bytes.
        request.ContentLength = byteArray.Length

        ' The request body is written inside the Try, so an exception while connecting goes to the
        ' handlers below.
        Try
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()

            ' GetResponse throws WebException on error status codes, so a rejection arrives in the
            ' WebException handler with ex.Response set.
            Dim response As WebResponse = request.GetResponse()
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            Dim responseFromServer As String = reader.ReadToEnd()

            reader.Close()
            dataStream.Close()
            response.Close()

            ' --- Procesar respuesta ---
            Dim respuesta As JObject = JObject.Parse(responseFromServer)
            Dim estado As String = ""
            ' Success is judged only by a non-empty selloRecibido in the reply, not by the HTTP
            ' status.
            If respuesta("selloRecibido") IsNot Nothing Then estado = respuesta("selloRecibido").ToString()

            If estado <> "" Then

                ' The kardex rows are read before they are marked, and column 5 of each row is
                ' queued in f_menu.dactualizarproductos; IsNewRow skips the grid's blank entry
                ' row.
                f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM kardex WHERE idoperacion = '" & idoperacion & "'")
                For Each filankardex As DataGridViewRow In f_menu.dconsulta.Rows
                    If Not filankardex.IsNewRow Then
                        f_menu.dactualizarproductos.Rows.Add(filankardex.Cells(5).Value.ToString)
                    End If
                Next

                ' The status change runs after the queue is filled, and actualizarexistencia is
                ' called only after both steps.
                data.ejecutarcomandoOledb("UPDATE kardex SET desde = 'ANULADA', para = 'ANULADA' WHERE idoperacion = '" & idoperacion & "'")
                f_menu.actualizarexistencia()

                ' Single quotes are doubled so the reply fits inside the SQL literal, e.g. it's
                ' becomes it''s; the authority's full reply is stored with the ANULADO state.
                data.ejecutarcomandoOledb("UPDATE documentosemitidos SET estado = 'ANULADO', json_anulado = '" & Replace(responseFromServer, "'", "''") & "' WHERE idoperacion = '" & idoperacion & "'")

                MsgBox("Este DTE ha sido anulado satisfactoriamente.", MsgBoxStyle.Information, "Anulación exitosa")
                ' Close does not end this method, so exportaranulacion still runs after it, as it
                ' does after every handled failure.
                Me.Close()
            Else
                MsgBox("No se recibió sello de Hacienda. No pudimos anular el documento.", MsgBoxStyle.Critical, "Error")
            End If

        Catch ex As WebException
            ' ex.Response is Nothing when no reply came back, as with connection failures or
            ' timeouts; then only the exception message is shown.
            If ex.Response IsNot Nothing Then
                Dim errorResponse As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                Dim errorStream As Stream = errorResponse.GetResponseStream()

                If errorStream IsNot Nothing Then
                    Dim errorReader As New StreamReader(errorStream)
                    Dim errorText As String = errorReader.ReadToEnd()
                    errorReader.Close()
                    errorStream.Close()

                    Dim errorTextFormateado As String = errorText
                    Try
                        ' Tries to pretty-print the error; text that is not JSON falls through and
                        ' is shown raw.
                        Dim json = JToken.Parse(errorText)
                        errorTextFormateado = json.ToString(Formatting.Indented)
                    Catch
                    End Try

                    ' The raw error reply is stored but estado is left unchanged, so the document
                    ' keeps its previous state and can be sent again.
                    data.ejecutarcomandoOledb("UPDATE documentosemitidos SET json_anulado = '" & Replace(errorText, "'", "''") & "' WHERE idoperacion = '" & idoperacion & "'")

                    MsgBox("RESPUESTA DE HACIENDA:" & vbCrLf & vbCrLf & errorTextFormateado, vbCritical, "ERROR DTE")
                End If
            Else
                MsgBox("Error sin respuesta de Hacienda: " & ex.Message, MsgBoxStyle.Critical, "Error")
            End If

        Catch ex As Exception
            ' Catches everything else in the block, such as a success reply that is not valid
            ' JSON.
            MsgBox("Ocurrió un error inesperado al enviar la anulación." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

        ' --- Exportar archivos ---
        exportaranulacion()
    End Sub

    ''' <summary>
    ''' Embeds obtengojson unquoted as the dteJson object, so it must already hold JSON text from a
    ''' builder; the NIT and private password come from claves.
    ''' </summary>
    Private Sub firmar_json_anulacion()
        ' Crear JSON que se enviará al firmador
        Dim json_firmar As String = $"{{""nit"": ""{nit_contribuyente}"", ""activo"": true, ""passwordPri"": ""{clave_privada}"", ""dteJson"": {obtengojson}}}"

        ' Enviar al firmador local
        Using wc As New Net.WebClient()
            wc.Headers.Add("Content-Type", "application/json")

            ' Enviar string JSON codificado
            Dim responseBytes As Byte() = wc.UploadData("http://localhost:8113/firmardocumento/", "POST", Encoding.UTF8.GetBytes(json_firmar))
            ' The reply is decoded as UTF-8 before parsing.
            Dim responseText As String = Encoding.UTF8.GetString(responseBytes)


            ' The signed document is taken from the "body" field of the reply. If that field is
            ' missing, ToString throws. Nothing here catches errors; binvalidar_Click reports
            ' them and the request is never sent.
            Dim respuestaObj As JObject = JObject.Parse(responseText)
            Dim jsonFirmado As String = respuestaObj("body").ToString()
            firma = jsonFirmado  ' Guarda el documento firmado en la variable
        End Using

    End Sub

    ''' <summary>
    ''' Builder for type "01". It differs from the other three builders only in sending "M001" and
    ''' "P001" as codEstableMH and codPuntoVentaMH, and in writing dte_anulacion.txt before signing;
    ''' the other three build identical JSON.
    ''' </summary>
    Public Sub dte_jsonanularfactura()
        ' Para propositos del sistema se anulara directo sin condiciones
        Dim datosjson As JObject
        ' el_error stays Nothing, so each key given it is serialized as JSON null. montoIva is
        ' rounded to two places, e.g. 13.456 becomes 13.46, and tipoAnulacion is CInt of the combo
        ' value, which throws when nothing is selected.
        Dim el_error As Object = Nothing
        datosjson = New JObject

        ' identificacion del DTE
        datosjson("identificacion") = New JObject From {
            {"version", 2},
            {"ambiente", ambiente},
            {"codigoGeneracion", codigodegeneracion},
            {"fecAnula", DateTime.Now.ToString("yyyy-MM-dd")},
            {"horAnula", DateTime.Now.ToString("HH:mm:ss")}
        }

        ' Datos del emisor
        datosjson("emisor") = New JObject From {
            {"nit", emisor_nit},
            {"nombre", emisor_nombrecomercial},
            {"tipoEstablecimiento", emisor_establecimientocodigo},
            {"nomEstablecimiento", emisor_nombrecomercial},
            {"codEstableMH", "M001"},
            {"codEstable", el_error},
            {"codPuntoVentaMH", "P001"},
            {"codPuntoVenta", el_error},
            {"telefono", emisor_telefono},
            {"correo", emisor_correo}
        }

        ' Datos del documento
        datosjson("documento") = New JObject From {
            {"tipoDte", tipodte_codigo},
            {"codigoGeneracion", codigodegeneracion},
            {"selloRecibido", sello},
            {"numeroControl", numerodecontrol},
            {"fecEmi", fechaemision.ToString("yyyy-MM-dd")},
            {"montoIva", Math.Round(iva, 2)},
            {"codigoGeneracionR", el_error},
            {"tipoDocumento", ValorJson(jsonOriginal_tipoDocumento)},
            {"numDocumento", ValorJson(jsonOriginal_numDocumento)},
            {"nombre", ValorJson(jsonOriginal_nombre)},
            {"telefono", el_error},
            {"correo", el_error}
        }
        ' Datos del motivo de anulacion
        datosjson("motivo") = New JObject From {
            {"tipoAnulacion", CInt(ttipoanulacion.SelectedValue)},
            {"motivoAnulacion", tmotivo.Text.Trim},
            {"nombreResponsable", resp_nombre.Text.Trim},
            {"tipDocResponsable", resp_tipodoc.SelectedValue.ToString},
            {"numDocResponsable", resp_numerodocumento.Text.Trim},
            {"nombreSolicita", sol_nombre.Text.Trim},
            {"tipDocSolicita", sol_tipodocumento.SelectedValue.ToString},
            {"numDocSolicita", sol_numerodocumento.Text.Trim}
        }

        ' The JSON is stored as indented text; this string is exactly what the signer receives.
        obtengojson = datosjson.ToString

        ' Guardar versión en texto
        ' Ruta de salida
        Dim carpetaSalida As String = "C:\dte"
        ' Asegurar que la carpeta existe
        If Not IO.Directory.Exists(carpetaSalida) Then
            IO.Directory.CreateDirectory(carpetaSalida)
        End If

        Dim rutaTextoExportado As String = IO.Path.Combine(carpetaSalida, "dte_anulacion.txt")
        ' Overwritten on each run, and written even if signing then fails.
        IO.File.WriteAllText(rutaTextoExportado, obtengojson)

        ' Signing exceptions are not caught here; they reach binvalidar_Click, which stops before
        ' sending.
        firmar_json_anulacion()

    End Sub

    ''' <summary>
    ''' Builder used for types "03" and "05"; all four establishment and point-of-sale codes are
    ''' null, and no text copy is written.
    ''' </summary>
    Public Sub dte_jsonanularcf()
        ' Para propositos del sistema se anulara directo sin condiciones
        Dim datosjson As JObject
        Dim el_error As Object = Nothing
        datosjson = New JObject
        ' identificacion del DTE
        datosjson("identificacion") = New JObject From {
            {"version", 2},
            {"ambiente", ambiente},
            {"codigoGeneracion", codigodegeneracion},
            {"fecAnula", DateTime.Now.ToString("yyyy-MM-dd")},
            {"horAnula", DateTime.Now.ToString("HH:mm:ss")}
        }
        ' Datos del emisor
        datosjson("emisor") = New JObject From {
            {"nit", emisor_nit},
            {"nombre", emisor_nombrecomercial},
            {"tipoEstablecimiento", emisor_establecimientocodigo},
            {"nomEstablecimiento", emisor_nombrecomercial},
            {"codEstableMH", el_error},
            {"codEstable", el_error},
            {"codPuntoVentaMH", el_error},
            {"codPuntoVenta", el_error},
            {"telefono", emisor_telefono},
            {"correo", emisor_correo}
        }
        ' Datos del documento
        datosjson("documento") = New JObject From {
            {"tipoDte", tipodte_codigo},
            {"codigoGeneracion", codigodegeneracion},
            {"selloRecibido", sello},
            {"numeroControl", numerodecontrol},
            {"fecEmi", fechaemision.ToString("yyyy-MM-dd")},
            {"montoIva", Math.Round(iva, 2)},
            {"codigoGeneracionR", el_error},
            {"tipoDocumento", ValorJson(jsonOriginal_tipoDocumento)},
            {"numDocumento", ValorJson(jsonOriginal_numDocumento)},
            {"nombre", ValorJson(jsonOriginal_nombre)},
            {"telefono", el_error},
            {"correo", el_error}
        }
        ' Datos del motivo de anulacion
        datosjson("motivo") = New JObject From {
            {"tipoAnulacion", CInt(ttipoanulacion.SelectedValue)},
            {"motivoAnulacion", tmotivo.Text.Trim},
            {"nombreResponsable", resp_nombre.Text.Trim},
            {"tipDocResponsable", resp_tipodoc.SelectedValue.ToString},
            {"numDocResponsable", resp_numerodocumento.Text.Trim},
            {"nombreSolicita", sol_nombre.Text.Trim},
            {"tipDocSolicita", sol_tipodocumento.SelectedValue.ToString},
            {"numDocSolicita", sol_numerodocumento.Text.Trim}
        }
        ' Must be set before signing, because firmar_json_anulacion reads obtengojson.
        obtengojson = datosjson.ToString

        firmar_json_anulacion()

    End Sub

    ''' <summary>
    ''' Builder used for type "14"; its output is the same as dte_jsonanularcf.
    ''' </summary>
    Public Sub dte_jsonanularsujetoexcluido()
        ' Para propositos del sistema se anulara directo sin condiciones
        Dim datosjson As JObject
        Dim el_error As Object = Nothing
        datosjson = New JObject
        ' identificacion del DTE
        datosjson("identificacion") = New JObject From {
            {"version", 2},
            {"ambiente", ambiente},
            {"codigoGeneracion", codigodegeneracion},
            {"fecAnula", DateTime.Now.ToString("yyyy-MM-dd")},
            {"horAnula", DateTime.Now.ToString("HH:mm:ss")}
        }
        ' Datos del emisor
        datosjson("emisor") = New JObject From {
            {"nit", emisor_nit},
            {"nombre", emisor_nombrecomercial},
            {"tipoEstablecimiento", emisor_establecimientocodigo},
            {"nomEstablecimiento", emisor_nombrecomercial},
            {"codEstableMH", el_error},
            {"codEstable", el_error},
            {"codPuntoVentaMH", el_error},
            {"codPuntoVenta", el_error},
            {"telefono", emisor_telefono},
            {"correo", emisor_correo}
        }
        ' Datos del documento
        datosjson("documento") = New JObject From {
            {"tipoDte", tipodte_codigo},
            {"codigoGeneracion", codigodegeneracion},
            {"selloRecibido", sello},
            {"numeroControl", numerodecontrol},
            {"fecEmi", fechaemision.ToString("yyyy-MM-dd")},
            {"montoIva", Math.Round(iva, 2)},
            {"codigoGeneracionR", el_error},
            {"tipoDocumento", ValorJson(jsonOriginal_tipoDocumento)},
            {"numDocumento", ValorJson(jsonOriginal_numDocumento)},
            {"nombre", ValorJson(jsonOriginal_nombre)},
            {"telefono", el_error},
            {"correo", el_error}
        }
        ' Datos del motivo de anulacion
        datosjson("motivo") = New JObject From {
            {"tipoAnulacion", CInt(ttipoanulacion.SelectedValue)},
            {"motivoAnulacion", tmotivo.Text.Trim},
            {"nombreResponsable", resp_nombre.Text.Trim},
            {"tipDocResponsable", resp_tipodoc.SelectedValue.ToString},
            {"numDocResponsable", resp_numerodocumento.Text.Trim},
            {"nombreSolicita", sol_nombre.Text.Trim},
            {"tipDocSolicita", sol_tipodocumento.SelectedValue.ToString},
            {"numDocSolicita", sol_numerodocumento.Text.Trim}
        }

        ' Must be set before signing, because firmar_json_anulacion reads obtengojson.
        obtengojson = datosjson.ToString

        firmar_json_anulacion()

    End Sub

    ''' <summary>
    ''' Builder used for type "11"; its output is the same as dte_jsonanularcf.
    ''' </summary>
    Public Sub dte_jsonanularfacturadeexportacion()
        ' Para propositos del sistema se anulara directo sin condiciones
        Dim datosjson As JObject
        Dim el_error As Object = Nothing
        datosjson = New JObject
        ' identificacion del DTE
        datosjson("identificacion") = New JObject From {
            {"version", 2},
            {"ambiente", ambiente},
            {"codigoGeneracion", codigodegeneracion},
            {"fecAnula", DateTime.Now.ToString("yyyy-MM-dd")},
            {"horAnula", DateTime.Now.ToString("HH:mm:ss")}
        }
        ' Datos del emisor
        datosjson("emisor") = New JObject From {
            {"nit", emisor_nit},
            {"nombre", emisor_nombrecomercial},
            {"tipoEstablecimiento", emisor_establecimientocodigo},
            {"nomEstablecimiento", emisor_nombrecomercial},
            {"codEstableMH", el_error},
            {"codEstable", el_error},
            {"codPuntoVentaMH", el_error},
            {"codPuntoVenta", el_error},
            {"telefono", emisor_telefono},
            {"correo", emisor_correo}
        }
        ' Datos del documento
        datosjson("documento") = New JObject From {
            {"tipoDte", tipodte_codigo},
            {"codigoGeneracion", codigodegeneracion},
            {"selloRecibido", sello},
            {"numeroControl", numerodecontrol},
            {"fecEmi", fechaemision.ToString("yyyy-MM-dd")},
            {"montoIva", Math.Round(iva, 2)},
            {"codigoGeneracionR", el_error},
            {"tipoDocumento", ValorJson(jsonOriginal_tipoDocumento)},
            {"numDocumento", ValorJson(jsonOriginal_numDocumento)},
            {"nombre", ValorJson(jsonOriginal_nombre)},
            {"telefono", el_error},
            {"correo", el_error}
        }
        ' Datos del motivo de anulacion
        datosjson("motivo") = New JObject From {
            {"tipoAnulacion", CInt(ttipoanulacion.SelectedValue)},
            {"motivoAnulacion", tmotivo.Text.Trim},
            {"nombreResponsable", resp_nombre.Text.Trim},
            {"tipDocResponsable", resp_tipodoc.SelectedValue.ToString},
            {"numDocResponsable", resp_numerodocumento.Text.Trim},
            {"nombreSolicita", sol_nombre.Text.Trim},
            {"tipDocSolicita", sol_tipodocumento.SelectedValue.ToString},
            {"numDocSolicita", sol_numerodocumento.Text.Trim}
        }

        ' Must be set before signing, because firmar_json_anulacion reads obtengojson.
        obtengojson = datosjson.ToString

        firmar_json_anulacion()

    End Sub

    ''' <summary>
    ''' The load order matters: credentials, issuer data and document data must all be in the fields
    ''' before any builder reads them, and the combos must be bound before the user confirms.
    ''' </summary>
    Private Sub f_dteanulacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Enabled from the start, so loading the original JSON is optional; binvalidar_Click only
        ' warns when it is missing.
        binvalidar.Enabled = True

        'si existe el dte entonces obtengo los datos
        claves()
        datosgenerales()
        datosdeldte()

        ' Each combo gets its own query result, so choosing a value in one does not move the
        ' other.
        resp_tipodoc.DataSource = data.consultar("SELECT codigo, valores FROM `cat-022`")
        resp_tipodoc.DisplayMember = "valores"
        resp_tipodoc.ValueMember = "codigo"


        sol_tipodocumento.DataSource = data.consultar("SELECT codigo, valores FROM `cat-022`")
        sol_tipodocumento.DisplayMember = "valores"
        sol_tipodocumento.ValueMember = "codigo"


        ' Only the catalog row with code 2 is loaded, so tipoAnulacion can only be 2, and it has
        ' no value if that row is absent.
        ttipoanulacion.DataSource = data.consultar("SELECT codigo, valores FROM `cat-024` WHERE codigo = 2")
        ttipoanulacion.DisplayMember = "valores"
        ttipoanulacion.ValueMember = "codigo"


        ' Implicit conversion of the grid cell to Integer; the same cell selected the row in
        ' datosdeldte.
        idoperacion = f_administradordte.ddatos.CurrentRow.Cells(3).Value
        binvalidar.Focus()

    End Sub

    Private Sub binvalidar_Click(sender As Object, e As EventArgs) Handles binvalidar.Click

        ' Validar antes de permitir anulación
        If jsonOriginal_nombre Is Nothing And jsonOriginal_tipoDocumento Is Nothing And jsonOriginal_numDocumento Is Nothing Then
            ' Warns only when all three original values are Nothing. And evaluates every operand,
            ' which is harmless here because they are only compared to Nothing.
            If MsgBox("No has cargado el JSON original. Es recomendable cargarlo para que Hacienda no rechace por datos diferentes. ¿Deseas continuar?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "JSON no cargado") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' Confirmación para anular documento
        If MsgBox("¿Está seguro que desea invalidar o anular este documento?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Confirmar anulación") = MsgBoxResult.Yes Then

            ' The builder is chosen from grid cell 5, not from the tipodte_codigo read from the
            ' database.
            Me.codigotipodocumento = f_administradordte.ddatos.CurrentRow.Cells(5).Value.ToString

            Try
            ' "05" shares the builder of "03"; any code not listed is refused before anything is
            ' signed or sent.
            Select Case codigotipodocumento
                Case "01"
                    dte_jsonanularfactura()

                Case "03"
                    dte_jsonanularcf()

                Case "14"
                    dte_jsonanularsujetoexcluido()

                Case "05"
                    dte_jsonanularcf()

                Case "11"
                    dte_jsonanularfacturadeexportacion()

                Case Else
                    MsgBox("Tipo de DTE no configurado para anulación: " & codigotipodocumento, vbCritical, "Error")
                    Exit Sub

            End Select
            Catch ex As Exception
                ' Build and signing failures land here (no combo selection, signer unreachable, no
                ' "body" field), and the method exits before any request is sent.
                MsgBox("Ocurrió un error al firmar la anulación." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error")
                Exit Sub
            End Try

            ' Reached only after a builder and the signer both completed, so obtengojson and firma
            ' are set.
            enviar_anulacion()

        End If


    End Sub

    ''' <summary>
    ''' Reads the original document's JSON to take the receiver's identity from it, so the
    ''' cancellation matches the data the authority holds.
    ''' </summary>
    Private Sub bcargarjson_Click(sender As Object, e As EventArgs) Handles bcargarjson.Click

        Dim ofd As New OpenFileDialog()
        ofd.Filter = "Archivos JSON (*.json)|*.json"
        ofd.Title = "Seleccionar JSON original del DTE"

        If ofd.ShowDialog() = DialogResult.OK Then

            Try
                ' Leer contenido del archivo
                Dim contenido As String = System.IO.File.ReadAllText(ofd.FileName)
                Dim json As JObject = JObject.Parse(contenido)

                ' Navegar a los nodos principales
                Dim identificacion As JObject = CType(json.SelectToken("identificacion"), JObject)
                ' SelectToken returns Nothing for a missing node, which leaves these locals
                ' Nothing and skips their branches below.
                Dim receptor As JObject = CType(json.SelectToken("receptor"), JObject)
                Dim sujetoExcluido As JObject = CType(json.SelectToken("sujetoExcluido"), JObject)

                ' Limpiar variables
                jsonOriginal_tipoDocumento = Nothing
                ' Cleared first, so values from an earlier load never mix with this one.
                jsonOriginal_numDocumento = Nothing
                jsonOriginal_nombre = Nothing

                ' Obtener tipoDte del DTE actual del formulario
                Dim tipoDte As String = Me.tipodte_codigo

                ' The file's tipoDte overrides the form's type; the form's type is used only when
                ' the file has none.
                If identificacion IsNot Nothing AndAlso identificacion.SelectToken("tipoDte") IsNot Nothing Then
                    tipoDte = identificacion.SelectToken("tipoDte").ToString()
                End If

                ' Asignar valores originales según tipo de DTE
                If tipoDte = "03" Or tipoDte = "05" Then
                    ' Crédito Fiscal o Nota de Crédito
                    If receptor IsNot Nothing Then
                        ' For "03" and "05" the type is fixed at "36" whenever a receptor exists,
                        ' even if its nit is missing.
                        jsonOriginal_tipoDocumento = "36" ' Código NIT
                        ' A JSON null is treated like a missing key, so the field stays Nothing
                        ' and ValorJson later sends null.
                        If receptor.SelectToken("nit") IsNot Nothing AndAlso receptor.SelectToken("nit").Type <> JTokenType.Null Then
                            jsonOriginal_numDocumento = receptor.SelectToken("nit").ToString()
                        End If
                        If receptor.SelectToken("nombre") IsNot Nothing AndAlso receptor.SelectToken("nombre").Type <> JTokenType.Null Then
                            jsonOriginal_nombre = receptor.SelectToken("nombre").ToString()
                        End If
                    End If
                ElseIf tipoDte = "14" Then
                    ' Sujeto Excluido
                    If sujetoExcluido IsNot Nothing Then
                        ' Type "14" stores its counterpart under sujetoExcluido rather than
                        ' receptor.
                        If sujetoExcluido.SelectToken("tipoDocumento") IsNot Nothing AndAlso sujetoExcluido.SelectToken("tipoDocumento").Type <> JTokenType.Null Then
                            jsonOriginal_tipoDocumento = sujetoExcluido.SelectToken("tipoDocumento").ToString()
                        End If
                        If sujetoExcluido.SelectToken("numDocumento") IsNot Nothing AndAlso sujetoExcluido.SelectToken("numDocumento").Type <> JTokenType.Null Then
                            jsonOriginal_numDocumento = sujetoExcluido.SelectToken("numDocumento").ToString()
                        End If
                        If sujetoExcluido.SelectToken("nombre") IsNot Nothing AndAlso sujetoExcluido.SelectToken("nombre").Type <> JTokenType.Null Then
                            jsonOriginal_nombre = sujetoExcluido.SelectToken("nombre").ToString()
                        End If
                    End If
                Else
                    ' Factura, Factura de Exportación u otros tipos con receptor normal
                    If receptor IsNot Nothing Then
                        ' All other types copy tipoDocumento, numDocumento and nombre from
                        ' receptor as given.
                        If receptor.SelectToken("tipoDocumento") IsNot Nothing AndAlso receptor.SelectToken("tipoDocumento").Type <> JTokenType.Null Then
                            jsonOriginal_tipoDocumento = receptor.SelectToken("tipoDocumento").ToString()
                        End If
                        If receptor.SelectToken("numDocumento") IsNot Nothing AndAlso receptor.SelectToken("numDocumento").Type <> JTokenType.Null Then
                            jsonOriginal_numDocumento = receptor.SelectToken("numDocumento").ToString()
                        End If
                        If receptor.SelectToken("nombre") IsNot Nothing AndAlso receptor.SelectToken("nombre").Type <> JTokenType.Null Then
                            jsonOriginal_nombre = receptor.SelectToken("nombre").ToString()
                        End If
                    End If
                End If

                ' Mostrar o dejar valores default si están en NULL
                If jsonOriginal_nombre IsNot Nothing Then
                    ' Setting sol_nombre fires sol_nombre_TextChanged; sol_numerodocumento is
                    ' assigned right after, so its value here is the final one.
                    sol_nombre.Text = jsonOriginal_nombre.ToString()
                Else
                    sol_nombre.Text = "NO ESPECIFICADO"
                End If

                If jsonOriginal_numDocumento IsNot Nothing Then
                    sol_numerodocumento.Text = jsonOriginal_numDocumento.ToString()
                Else
                    ' Shows a placeholder only; jsonOriginal_numDocumento stays Nothing and the
                    ' JSON still sends null.
                    sol_numerodocumento.Text = "000000000"
                End If

                ' Mostrar resumen
                MessageBox.Show("JSON cargado correctamente." & vbCrLf &
                                "Tipo DTE: " & tipoDte & vbCrLf &
                                "Tipo Documento: " & If(jsonOriginal_tipoDocumento Is Nothing, "NULL", jsonOriginal_tipoDocumento.ToString()) & vbCrLf &
                                "Número Documento: " & If(jsonOriginal_numDocumento Is Nothing, "NULL", jsonOriginal_numDocumento.ToString()) & vbCrLf &
                                "Nombre: " & If(jsonOriginal_nombre Is Nothing, "NULL", jsonOriginal_nombre.ToString()),
                                "Datos del DTE original")

                ' Habilitar botón de anulación
                binvalidar.Enabled = True

            Catch ex As Exception
                ' An error after the clearing step leaves all three fields Nothing, so
                ' binvalidar_Click will warn again.
                MessageBox.Show("Error al procesar el JSON: " & ex.Message, "Error")
            End Try
        End If

    End Sub

    Private Sub resp_tipodoc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles resp_tipodoc.SelectedIndexChanged
        ' After a document type is chosen, focus moves to the matching number box.
        resp_numerodocumento.Focus()
    End Sub

    Private Sub sol_tipodocumento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sol_tipodocumento.SelectedIndexChanged
        ' After a document type is chosen, focus moves to the matching number box.
        sol_numerodocumento.Focus()
    End Sub

    Private Sub sol_nombre_TextChanged(sender As Object, e As EventArgs) Handles sol_nombre.TextChanged
        ' The comparison is trimmed and upper-cased, so " no especificado " also resets the number
        ' to nine zeros.
        If sol_nombre.Text.Trim.ToUpper = "NO ESPECIFICADO" Then
            sol_numerodocumento.Text = "000000000"
        End If
    End Sub


End Class
