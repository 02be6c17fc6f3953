' STAND-IN: replaces the tax authority's local signing service ("firmador"), which the program
' calls at POST http://localhost:8113/firmardocumento/ with {"nit", "activo", "passwordPri",
' "dteJson"} (contingencia.vb, f_dteanulacion.vb, pruebasdte.vb) and whose reply it reads as
' {"status", "body"}. It is not the real service: it keeps, per issuer NIT, an RSA 2048 key and the
' private-key password in its own settings file and answers body = the dteJson signed as a
' compact JWS (RS512). A wrong password or an unknown NIT gets status "ERROR" with the reason in
' body (HTTP 200, as the callers read body in both cases).
'
' Usage: mono Firmador.exe <settings file>
'   settings file (JSON): {"prefijos": ["http://localhost:8113/"],
'                          "emisores": [{"nit": "06142010901011", "passwordPri": "..."}]}
'   Keys live beside it in llaves/<nit>.xml (private, RSA XML) and llaves/<nit>.publica.xml
'   (public, read by the ApiMH stand-in); they are made on first start when absent.
Module Firmador

    Private claves As New Dictionary(Of String, String)
    Private llaves As New Dictionary(Of String, RSACryptoServiceProvider)

    Sub Main(args As String())
        Dim archivoConfiguracion As String = Path.GetFullPath(If(args.Length > 0, args(0), "firmador.json"))
        Dim configuracion As JObject = JObject.Parse(File.ReadAllText(archivoConfiguracion))
        Dim carpetaLlaves As String = Path.Combine(Path.GetDirectoryName(archivoConfiguracion), "llaves")
        Directory.CreateDirectory(carpetaLlaves)

        For Each emisor As JToken In configuracion("emisores")
            Dim nit As String = LimpiarNit(emisor("nit").ToString())
            claves(nit) = emisor("passwordPri").ToString()
            llaves(nit) = CargarOCrearLlave(carpetaLlaves, nit)
        Next

        Dim escucha As New HttpListener()
        For Each prefijo As JToken In configuracion("prefijos")
            escucha.Prefixes.Add(prefijo.ToString())
        Next
        escucha.Start()
        Console.WriteLine(Ahora() & " Firmador escuchando en " & String.Join(", ", escucha.Prefixes) & " (" & llaves.Count & " emisor(es))")

        Do
            Dim contexto As HttpListenerContext = escucha.GetContext()
            Try
                Atender(contexto)
            Catch ex As Exception
                Console.WriteLine(Ahora() & " error: " & ex.Message)
                Try
                    contexto.Response.Abort()
                Catch
                End Try
            End Try
        Loop
    End Sub

    Private Function CargarOCrearLlave(carpeta As String, nit As String) As RSACryptoServiceProvider
        Dim archivoPrivado As String = Path.Combine(carpeta, nit & ".xml")
        Dim archivoPublico As String = Path.Combine(carpeta, nit & ".publica.xml")
        Dim rsa As RSACryptoServiceProvider

        If File.Exists(archivoPrivado) Then
            rsa = New RSACryptoServiceProvider()
            rsa.PersistKeyInCsp = False
            rsa.FromXmlString(File.ReadAllText(archivoPrivado))
        Else
            rsa = New RSACryptoServiceProvider(2048)
            rsa.PersistKeyInCsp = False
            File.WriteAllText(archivoPrivado, rsa.ToXmlString(True))
            Console.WriteLine(Ahora() & " llave RSA 2048 creada para el NIT " & nit)
        End If

        File.WriteAllText(archivoPublico, rsa.ToXmlString(False))
        Return rsa
    End Function

    Private Sub Atender(contexto As HttpListenerContext)
        Dim solicitud As HttpListenerRequest = contexto.Request

        If solicitud.Url.AbsolutePath.TrimEnd("/"c).ToLower() <> "/firmardocumento" Then
            Responder(contexto, 404, "ERROR", "Ruta no encontrada: " & solicitud.Url.AbsolutePath)
            Exit Sub
        End If
        If solicitud.HttpMethod <> "POST" Then
            Responder(contexto, 405, "ERROR", "Solo se acepta POST")
            Exit Sub
        End If

        Dim texto As String
        Using lector As New StreamReader(solicitud.InputStream, Encoding.UTF8)
            texto = lector.ReadToEnd()
        End Using

        Dim peticion As JObject
        Try
            peticion = LeerJson(texto)
        Catch ex As Exception
            Responder(contexto, 200, "ERROR", "La solicitud no es JSON valido: " & ex.Message.Replace("""", "'"))
            Exit Sub
        End Try

        Dim nit As String = LimpiarNit(If(peticion("nit"), "").ToString())
        Dim password As String = If(peticion("passwordPri"), "").ToString()
        Dim documento As JToken = peticion("dteJson")

        If Not llaves.ContainsKey(nit) Then
            Responder(contexto, 200, "ERROR", "No existe llave privada registrada para el NIT " & nit)
        ElseIf password <> claves(nit) Then
            Responder(contexto, 200, "ERROR", "Contrasena de la llave privada incorrecta para el NIT " & nit)
        ElseIf documento Is Nothing OrElse documento.Type <> JTokenType.Object Then
            Responder(contexto, 200, "ERROR", "dteJson ausente o no es un objeto JSON")
        Else
            Dim firmado As String = FirmarJws(llaves(nit), documento.ToString(Formatting.None))
            Responder(contexto, 200, "OK", firmado, nit)
        End If
    End Sub

    ' Compact JWS: base64url(header) . base64url(payload) . base64url(RSASSA-PKCS1-v1_5 SHA-512).
    Private Function FirmarJws(rsa As RSACryptoServiceProvider, carga As String) As String
        Dim encabezado As String = "{""alg"":""RS512"",""typ"":""JWS""}"
        Dim entrada As String = Base64Url(Encoding.UTF8.GetBytes(encabezado)) & "." & Base64Url(Encoding.UTF8.GetBytes(carga))
        Dim firma() As Byte = rsa.SignData(Encoding.ASCII.GetBytes(entrada), "SHA512")
        Return entrada & "." & Base64Url(firma)
    End Function

    Private Function Base64Url(datos() As Byte) As String
        Return Convert.ToBase64String(datos).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

    ' Dates and decimals are kept as written, so the signed payload is the document as sent.
    Private Function LeerJson(texto As String) As JObject
        Using lector As New JsonTextReader(New StringReader(texto))
            lector.DateParseHandling = DateParseHandling.None
            lector.FloatParseHandling = FloatParseHandling.Decimal
            Return JObject.Load(lector)
        End Using
    End Function

    Private Function LimpiarNit(nit As String) As String
        Return nit.Replace("-", "").Trim()
    End Function

    Private Sub Responder(contexto As HttpListenerContext, codigoHttp As Integer, estado As String, cuerpo As String, Optional nit As String = "")
        Dim respuesta As New JObject()
        respuesta("status") = estado
        respuesta("body") = cuerpo
        Dim datos() As Byte = Encoding.UTF8.GetBytes(respuesta.ToString(Formatting.None))

        contexto.Response.StatusCode = codigoHttp
        contexto.Response.ContentType = "application/json; charset=utf-8"
        contexto.Response.ContentLength64 = datos.Length
        contexto.Response.OutputStream.Write(datos, 0, datos.Length)
        contexto.Response.OutputStream.Close()

        Console.WriteLine(Ahora() & " " & contexto.Request.HttpMethod & " " & contexto.Request.Url.AbsolutePath & " -> " & estado &
                          If(estado = "OK", " (NIT " & nit & ", " & cuerpo.Length & " caracteres)", ": " & cuerpo))
    End Sub

    Private Function Ahora() As String
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

End Module
