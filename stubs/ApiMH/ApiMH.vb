' STAND-IN: replaces the tax authority's (Ministerio de Hacienda) DTE reception API that the
' program calls at https://apitest.dtes.mh.gob.sv (ambiente "00") and https://api.dtes.mh.gob.sv:
' POST /fesv/recepciondte (pruebasdte.vb, contingencia.vb), /fesv/anulardte (f_dteanulacion.vb) and
' /fesv/contingencia (contingencia.vb), each with "Authorization: Bearer <token>". It is not the
' real service. It checks the token (401), verifies the JWS in "documento" with the signing
' service stand-in's public key for the issuer's NIT, checks the envelope against the signed
' document, the control number's form and repeated codigoGeneracion, and answers PROCESADO with a
' selloRecibido derived from the document (year + SHA-256 of the JWS) or RECHAZADO (HTTP 400) with
' codigoMsg, descripcionMsg and observaciones. What it receives is kept in its data folder.
' Plain HTTP only: TLS for the authority's host names is put in front of it (scripts/standins.sh).
'
' Usage: mono ApiMH.exe <settings file>
'   settings file (JSON): {"prefijos": ["http://127.0.0.1:8114/", ...], "token": "...",
'                          "llavesFirmador": "<folder of the signer's <nit>.publica.xml>",
'                          "datos": "<folder for what is received>"}  (paths relative to the file)
'   datos/: dte/<codigoGeneracion>.json (processed DTEs), anulaciones/<codigoGeneracion>.json,
'   contingencias/<codigoGeneracion>.json, rechazados/*.json and registro.log (one line a request).
Module ApiMH

    Private token As String
    Private carpetaLlaves As String
    Private carpetaDatos As String

    Private ReadOnly formatoGuid As New Regex("^[A-F0-9]{8}-[A-F0-9]{4}-[A-F0-9]{4}-[A-F0-9]{4}-[A-F0-9]{12}$")
    Private ReadOnly formatoNumeroControl As New Regex("^DTE-(\d{2})-([A-Z0-9]{8})-(\d{15})$")

    Sub Main(args As String())
        Dim archivoConfiguracion As String = Path.GetFullPath(If(args.Length > 0, args(0), "apimh.json"))
        Dim carpeta As String = Path.GetDirectoryName(archivoConfiguracion)
        Dim configuracion As JObject = JObject.Parse(File.ReadAllText(archivoConfiguracion))

        token = configuracion("token").ToString()
        carpetaLlaves = Path.GetFullPath(Path.Combine(carpeta, configuracion("llavesFirmador").ToString()))
        carpetaDatos = Path.GetFullPath(Path.Combine(carpeta, configuracion("datos").ToString()))
        For Each subcarpeta As String In {"dte", "anulaciones", "contingencias", "rechazados"}
            Directory.CreateDirectory(Path.Combine(carpetaDatos, subcarpeta))
        Next

        Dim escucha As New HttpListener()
        For Each prefijo As JToken In configuracion("prefijos")
            escucha.Prefixes.Add(prefijo.ToString())
        Next
        escucha.Start()
        Console.WriteLine(Ahora() & " ApiMH escuchando en " & String.Join(", ", escucha.Prefixes) & "; datos en " & carpetaDatos)

        Do
            Dim contexto As HttpListenerContext = escucha.GetContext()
            Try
                Atender(contexto)
            Catch ex As Exception
                Console.WriteLine(Ahora() & " error: " & ex.ToString())
                Try
                    contexto.Response.Abort()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Private Sub Atender(contexto As HttpListenerContext)
        Dim solicitud As HttpListenerRequest = contexto.Request
        Dim ruta As String = solicitud.Url.AbsolutePath.TrimEnd("/"c).ToLower()
        Dim servidor As String = solicitud.Url.Host.ToLower()
        Dim errores As New List(Of String())

        If ruta <> "/fesv/recepciondte" AndAlso ruta <> "/fesv/anulardte" AndAlso ruta <> "/fesv/contingencia" Then
            Falla(errores, "404", "RUTA NO ENCONTRADA: " & solicitud.Url.AbsolutePath)
            Responder(contexto, 404, ArmarRespuesta("", "RECHAZADO", "", "", errores), ruta, servidor)
            Exit Sub
        End If
        If solicitud.HttpMethod <> "POST" Then
            Falla(errores, "405", "METODO NO PERMITIDO: " & solicitud.HttpMethod)
            Responder(contexto, 405, ArmarRespuesta("", "RECHAZADO", "", "", errores), ruta, servidor)
            Exit Sub
        End If
        If If(solicitud.Headers("Authorization"), "").Trim() <> "Bearer " & token Then
            Falla(errores, "401", "NO AUTORIZADO: TOKEN INVALIDO O AUSENTE")
            Responder(contexto, 401, ArmarRespuesta("", "RECHAZADO", "", "", errores), ruta, servidor)
            Exit Sub
        End If

        Dim texto As String
        Using lector As New StreamReader(solicitud.InputStream, Encoding.UTF8)
            texto = lector.ReadToEnd()
        End Using

        Dim envio As JObject = Nothing
        Try
            envio = LeerJson(texto)
        Catch ex As Exception
            Falla(errores, "002", "LA SOLICITUD NO ES JSON VALIDO: " & ex.Message)
        End Try

        Dim respuesta As JObject
        If envio Is Nothing Then
            respuesta = ArmarRespuesta("", "RECHAZADO", "", "", errores)
        ElseIf ruta = "/fesv/recepciondte" Then
            respuesta = Recepcion(envio, servidor)
        ElseIf ruta = "/fesv/anulardte" Then
            respuesta = Anulacion(envio, servidor)
        Else
            respuesta = Contingencia(envio, servidor)
        End If

        Dim aceptado As Boolean = Valor(respuesta, "selloRecibido") <> ""
        If Not aceptado Then
            Dim registro As New JObject()
            registro("fecha") = Ahora()
            registro("ruta") = ruta
            registro("servidor") = servidor
            registro("recibido") = If(envio IsNot Nothing, CType(envio, JToken), New JValue(texto))
            registro("respuesta") = respuesta
            Dim nombre As String = DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & ruta.Substring(6) & ".json"
            File.WriteAllText(Path.Combine(carpetaDatos, "rechazados", nombre), registro.ToString())
        End If

        Responder(contexto, If(aceptado, 200, 400), respuesta, ruta, servidor)
    End Sub

#Region "Endpoints"

    Private Function Recepcion(envio As JObject, servidor As String) As JObject
        Dim errores As New List(Of String())
        Requeridos(envio, errores, "ambiente", "version", "tipoDte", "documento")

        Dim documento As JObject = Nothing
        If errores.Count = 0 Then documento = AbrirJws(Valor(envio, "documento"), errores)

        Dim codigo As String = Valor(envio, "codigoGeneracion")
        If documento IsNot Nothing Then
            codigo = Valor(documento, "identificacion.codigoGeneracion")
            Comparar(errores, "ambiente", Valor(envio, "ambiente"), Valor(documento, "identificacion.ambiente"))
            Comparar(errores, "tipoDte", Valor(envio, "tipoDte"), Valor(documento, "identificacion.tipoDte"))
            Comparar(errores, "version", Valor(envio, "version"), Valor(documento, "identificacion.version"))
            If Valor(envio, "codigoGeneracion") <> "" Then
                Comparar(errores, "codigoGeneracion", Valor(envio, "codigoGeneracion"), codigo)
            End If
            AmbienteDelServidor(errores, servidor, Valor(envio, "ambiente"))

            Dim numeroControl As String = Valor(documento, "identificacion.numeroControl")
            Dim partes As Match = formatoNumeroControl.Match(numeroControl)
            If Not partes.Success Then
                Falla(errores, "006", "[identificacion.numeroControl] FORMATO INVALIDO, SE ESPERA DTE-tt-xxxxxxxx-nnnnnnnnnnnnnnn: '" & numeroControl & "'")
            ElseIf partes.Groups(1).Value <> Valor(documento, "identificacion.tipoDte") Then
                Falla(errores, "006", "[identificacion.numeroControl] EL TIPO " & partes.Groups(1).Value & " NO CORRESPONDE AL tipoDte " & Valor(documento, "identificacion.tipoDte"))
            End If

            If Not formatoGuid.IsMatch(codigo) Then
                Falla(errores, "002", "[identificacion.codigoGeneracion] FORMATO INVALIDO: '" & codigo & "'")
            ElseIf File.Exists(Path.Combine(carpetaDatos, "dte", codigo & ".json")) Then
                Falla(errores, "004", "[identificacion.codigoGeneracion] YA EXISTE UN REGISTRO CON ESE VALOR")
            End If
        End If

        If errores.Count > 0 Then Return ArmarRespuesta(Valor(envio, "ambiente"), "RECHAZADO", codigo, "", errores)

        Dim respuesta As JObject = ArmarRespuesta(Valor(envio, "ambiente"), "PROCESADO", codigo,
                                             Sello(Valor(documento, "identificacion.fecEmi"), Valor(envio, "documento")), errores)
        Guardar("dte", codigo, envio, documento, respuesta)
        Return respuesta
    End Function

    Private Function Anulacion(envio As JObject, servidor As String) As JObject
        Dim errores As New List(Of String())
        Requeridos(envio, errores, "ambiente", "version", "documento")

        Dim evento As JObject = Nothing
        If errores.Count = 0 Then evento = AbrirJws(Valor(envio, "documento"), errores)

        Dim codigo As String = ""
        Dim codigoDte As String = ""
        If evento IsNot Nothing Then
            codigo = Valor(evento, "identificacion.codigoGeneracion")
            codigoDte = Valor(evento, "documento.codigoGeneracion")
            Comparar(errores, "ambiente", Valor(envio, "ambiente"), Valor(evento, "identificacion.ambiente"))
            Comparar(errores, "version", Valor(envio, "version"), Valor(evento, "identificacion.version"))
            AmbienteDelServidor(errores, servidor, Valor(envio, "ambiente"))

            Dim archivoDte As String = Path.Combine(carpetaDatos, "dte", codigoDte & ".json")
            If Not formatoGuid.IsMatch(codigoDte) Then
                Falla(errores, "002", "[documento.codigoGeneracion] FORMATO INVALIDO: '" & codigoDte & "'")
            ElseIf Not File.Exists(archivoDte) Then
                Falla(errores, "008", "[documento.codigoGeneracion] NO EXISTE UN DTE PROCESADO CON ESE VALOR")
            ElseIf File.Exists(Path.Combine(carpetaDatos, "anulaciones", codigoDte & ".json")) Then
                Falla(errores, "008", "[documento.codigoGeneracion] EL DTE YA FUE ANULADO")
            Else
                Dim original As JObject = LeerJson(File.ReadAllText(archivoDte))
                Comparar(errores, "documento.tipoDte", Valor(original, "documento.identificacion.tipoDte"), Valor(evento, "documento.tipoDte"))
                Comparar(errores, "documento.numeroControl", Valor(original, "documento.identificacion.numeroControl"), Valor(evento, "documento.numeroControl"))
                Comparar(errores, "documento.selloRecibido", Valor(original, "respuesta.selloRecibido"), Valor(evento, "documento.selloRecibido"))
                Comparar(errores, "emisor.nit", LimpiarNit(Valor(original, "documento.emisor.nit")), LimpiarNit(Valor(evento, "emisor.nit")))
            End If
        End If

        If errores.Count > 0 Then Return ArmarRespuesta(Valor(envio, "ambiente"), "RECHAZADO", codigo, "", errores)

        Dim respuesta As JObject = ArmarRespuesta(Valor(envio, "ambiente"), "PROCESADO", codigo,
                                             Sello(Valor(evento, "identificacion.fecAnula"), Valor(envio, "documento")), errores)
        Guardar("anulaciones", codigoDte, envio, evento, respuesta)
        Return respuesta
    End Function

    Private Function Contingencia(envio As JObject, servidor As String) As JObject
        Dim errores As New List(Of String())
        Requeridos(envio, errores, "ambiente", "version", "documento")

        Dim evento As JObject = Nothing
        If errores.Count = 0 Then evento = AbrirJws(Valor(envio, "documento"), errores)

        Dim codigo As String = ""
        If evento IsNot Nothing Then
            codigo = Valor(evento, "identificacion.codigoGeneracion")
            Comparar(errores, "ambiente", Valor(envio, "ambiente"), Valor(evento, "identificacion.ambiente"))
            Comparar(errores, "version", Valor(envio, "version"), Valor(evento, "identificacion.version"))
            AmbienteDelServidor(errores, servidor, Valor(envio, "ambiente"))

            If Not formatoGuid.IsMatch(codigo) Then
                Falla(errores, "002", "[identificacion.codigoGeneracion] FORMATO INVALIDO: '" & codigo & "'")
            ElseIf File.Exists(Path.Combine(carpetaDatos, "contingencias", codigo & ".json")) Then
                Falla(errores, "004", "[identificacion.codigoGeneracion] YA EXISTE UN EVENTO CON ESE VALOR")
            End If

            Dim detalle As JArray = TryCast(evento("detalleDTE"), JArray)
            If detalle Is Nothing OrElse detalle.Count = 0 Then
                Falla(errores, "002", "[detalleDTE] DEBE CONTENER AL MENOS UN DTE")
            Else
                For Each item As JToken In detalle
                    If Not formatoGuid.IsMatch(Valor(item, "codigoGeneracion")) Then
                        Falla(errores, "002", "[detalleDTE.noItem " & Valor(item, "noItem") & "] codigoGeneracion INVALIDO: '" & Valor(item, "codigoGeneracion") & "'")
                    End If
                    If Not Regex.IsMatch(Valor(item, "tipoDoc"), "^\d{2}$") Then
                        Falla(errores, "002", "[detalleDTE.noItem " & Valor(item, "noItem") & "] tipoDoc INVALIDO: '" & Valor(item, "tipoDoc") & "'")
                    End If
                Next
            End If

            For Each campo As String In {"fInicio", "fFin"}
                If Not Regex.IsMatch(Valor(evento, "motivo." & campo), "^\d{4}-\d{2}-\d{2}$") Then
                    Falla(errores, "002", "[motivo." & campo & "] FECHA INVALIDA: '" & Valor(evento, "motivo." & campo) & "'")
                End If
            Next
            For Each campo As String In {"hInicio", "hFin"}
                If Not Regex.IsMatch(Valor(evento, "motivo." & campo), "^\d{2}:\d{2}:\d{2}$") Then
                    Falla(errores, "002", "[motivo." & campo & "] HORA INVALIDA: '" & Valor(evento, "motivo." & campo) & "'")
                End If
            Next
            If Not Regex.IsMatch(Valor(evento, "motivo.tipoContingencia"), "^[1-5]$") Then
                Falla(errores, "002", "[motivo.tipoContingencia] DEBE SER DE 1 A 5: '" & Valor(evento, "motivo.tipoContingencia") & "'")
            End If
        End If

        ' The event reply has its own shape: estado, fechaHora, mensaje, selloRecibido, observaciones.
        Dim respuesta As New JObject()
        respuesta("estado") = If(errores.Count = 0, "RECIBIDO", "RECHAZADO")
        respuesta("fechaHora") = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        respuesta("mensaje") = If(errores.Count = 0, "EVENTO RECIBIDO", errores(0)(1))
        If errores.Count = 0 Then
            respuesta("selloRecibido") = Sello(Valor(evento, "identificacion.fTransmision"), Valor(envio, "documento"))
        Else
            respuesta("selloRecibido") = Nothing
        End If
        respuesta("observaciones") = Observaciones(errores)

        If errores.Count = 0 Then Guardar("contingencias", codigo, envio, evento, respuesta)
        Return respuesta
    End Function

#End Region

#Region "Checks"

    ' Decodes the compact JWS and verifies its RS512 signature with the public key that the
    ' signing service stand-in keeps for the document's emisor.nit. Nothing when it fails.
    Private Function AbrirJws(jws As String, errores As List(Of String())) As JObject
        Dim partes() As String = jws.Split("."c)
        Dim encabezado As JObject
        Dim carga As JObject

        Try
            If partes.Length <> 3 Then Throw New FormatException()
            encabezado = LeerJson(Encoding.UTF8.GetString(DesdeBase64Url(partes(0))))
            carga = LeerJson(Encoding.UTF8.GetString(DesdeBase64Url(partes(1))))
        Catch ex As Exception
            Falla(errores, "003", "[documento] NO ES UN JWS COMPACTO VALIDO; RECIBIDO: '" & Recortar(jws, 300) & "'")
            Return Nothing
        End Try

        If Valor(encabezado, "alg") <> "RS512" Then
            Falla(errores, "003", "[documento] ALGORITMO DE FIRMA NO ADMITIDO: '" & Valor(encabezado, "alg") & "'")
            Return Nothing
        End If

        Dim nit As String = LimpiarNit(Valor(carga, "emisor.nit"))
        Dim archivoLlave As String = Path.Combine(carpetaLlaves, nit & ".publica.xml")
        If nit = "" OrElse Not File.Exists(archivoLlave) Then
            Falla(errores, "003", "[emisor.nit] NO HAY CERTIFICADO REGISTRADO PARA EL NIT '" & nit & "'")
            Return Nothing
        End If

        Dim valida As Boolean = False
        Using rsa As New RSACryptoServiceProvider()
            rsa.PersistKeyInCsp = False
            rsa.FromXmlString(File.ReadAllText(archivoLlave))
            Try
                valida = rsa.VerifyData(Encoding.ASCII.GetBytes(partes(0) & "." & partes(1)), "SHA512", DesdeBase64Url(partes(2)))
            Catch ex As Exception
                valida = False
            End Try
        End Using

        If Not valida Then
            Falla(errores, "003", "[documento] LA FIRMA NO CORRESPONDE AL CERTIFICADO DEL NIT " & nit)
            Return Nothing
        End If
        Return carga
    End Function

    Private Sub Requeridos(envio As JObject, errores As List(Of String()), ParamArray campos() As String)
        For Each campo As String In campos
            If Valor(envio, campo) = "" Then Falla(errores, "002", "[" & campo & "] CAMPO REQUERIDO")
        Next
    End Sub

    Private Sub Comparar(errores As List(Of String()), campo As String, enviado As String, enDocumento As String)
        If enviado <> enDocumento Then
            Falla(errores, "005", "[" & campo & "] NO COINCIDE: ENVIADO '" & enviado & "', EN EL DOCUMENTO '" & enDocumento & "'")
        End If
    End Sub

    ' apitest.* is the test environment ("00"), api.* production ("01"); other host names (a
    ' direct call on the local port) are not checked.
    Private Sub AmbienteDelServidor(errores As List(Of String()), servidor As String, ambiente As String)
        Dim esperado As String = ""
        If servidor = "apitest.dtes.mh.gob.sv" Then esperado = "00"
        If servidor = "api.dtes.mh.gob.sv" Then esperado = "01"
        If esperado <> "" AndAlso ambiente <> esperado Then
            Falla(errores, "005", "[ambiente] '" & ambiente & "' NO CORRESPONDE AL SERVIDOR " & servidor & " (ambiente " & esperado & ")")
        End If
    End Sub

    Private Sub Falla(errores As List(Of String()), codigo As String, texto As String)
        errores.Add(New String() {codigo, texto})
    End Sub

#End Region

#Region "Replies and records"

    Private Function ArmarRespuesta(ambiente As String, estado As String, codigo As String, sello As String, errores As List(Of String())) As JObject
        Dim r As New JObject()
        r("version") = 2
        r("ambiente") = ambiente
        r("versionApp") = 2
        r("estado") = estado
        r("codigoGeneracion") = If(codigo = "", Nothing, codigo)
        r("selloRecibido") = If(sello = "", Nothing, sello)
        r("fhProcesamiento") = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
        r("clasificaMsg") = If(errores.Count = 0, "10", "20")
        r("codigoMsg") = If(errores.Count = 0, "001", errores(0)(0))
        r("descripcionMsg") = If(errores.Count = 0, "RECIBIDO", errores(0)(1))
        r("observaciones") = Observaciones(errores)
        Return r
    End Function

    ' The first fault is the message; the others go to observaciones.
    Private Function Observaciones(errores As List(Of String())) As JArray
        Dim lista As New JArray()
        For i As Integer = 1 To errores.Count - 1
            lista.Add(errores(i)(1))
        Next
        Return lista
    End Function

    ' Year of the document's date followed by the first 36 hex digits of the SHA-256 of the JWS.
    Private Function Sello(fecha As String, jws As String) As String
        Dim anio As String = If(Regex.IsMatch(fecha, "^\d{4}"), fecha.Substring(0, 4), DateTime.Now.Year.ToString())
        Using sha As SHA256 = SHA256.Create()
            Dim hash As String = BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(jws))).Replace("-", "")
            Return anio & hash.Substring(0, 36)
        End Using
    End Function

    Private Sub Guardar(subcarpeta As String, codigo As String, envio As JObject, documento As JObject, respuesta As JObject)
        Dim registro As New JObject()
        registro("fecha") = Ahora()
        registro("recibido") = envio
        registro("documento") = documento
        registro("respuesta") = respuesta
        File.WriteAllText(Path.Combine(carpetaDatos, subcarpeta, codigo & ".json"), registro.ToString())
    End Sub

    Private Sub Responder(contexto As HttpListenerContext, codigoHttp As Integer, respuesta As JObject, ruta As String, servidor As String)
        Dim datos() As Byte = Encoding.UTF8.GetBytes(respuesta.ToString(Formatting.None))
        contexto.Response.StatusCode = codigoHttp
        contexto.Response.ContentType = "application/json; charset=utf-8"
        contexto.Response.ContentLength64 = datos.Length
        contexto.Response.OutputStream.Write(datos, 0, datos.Length)
        contexto.Response.OutputStream.Close()

        Dim linea As String = Ahora() & " | " & ruta & " | " & servidor & " | " & codigoHttp & " | " & Valor(respuesta, "codigoGeneracion") & " | " &
                              Valor(respuesta, "estado") & " | " & Valor(respuesta, "selloRecibido") & " | " &
                              If(Valor(respuesta, "descripcionMsg"), "") & Valor(respuesta, "mensaje")
        File.AppendAllText(Path.Combine(carpetaDatos, "registro.log"), linea & Environment.NewLine)
        Console.WriteLine(linea)
    End Sub

#End Region

#Region "Helpers"

    Private Function Valor(objeto As JToken, ruta As String) As String
        If objeto Is Nothing OrElse objeto.Type <> JTokenType.Object Then Return ""
        Dim hallado As JToken = objeto.SelectToken(ruta)
        If hallado Is Nothing OrElse hallado.Type = JTokenType.Null Then Return ""
        Return hallado.ToString().Trim()
    End Function

    Private Function LeerJson(texto As String) As JObject
        Using lector As New JsonTextReader(New StringReader(texto))
            lector.DateParseHandling = DateParseHandling.None
            lector.FloatParseHandling = FloatParseHandling.Decimal
            Return JObject.Load(lector)
        End Using
    End Function

    Private Function DesdeBase64Url(texto As String) As Byte()
        Dim b64 As String = texto.Replace("-"c, "+"c).Replace("_"c, "/"c)
        Return Convert.FromBase64String(b64.PadRight(b64.Length + (4 - b64.Length Mod 4) Mod 4, "="c))
    End Function

    Private Function LimpiarNit(nit As String) As String
        Return nit.Replace("-", "").Trim()
    End Function

    Private Function Recortar(texto As String, largo As Integer) As String
        Return If(texto.Length <= largo, texto, texto.Substring(0, largo) & "...")
    End Function

    Private Function Ahora() As String
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

#End Region

End Module
