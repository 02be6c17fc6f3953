Imports System.Net
Imports Newtonsoft.Json.Linq
Imports DTE_Pro

''' <summary>
''' emisordte.transmitir against the stand-ins (signing service on localhost:8113, authority API as
''' https://apitest.dtes.mh.gob.sv): a stored sale is signed, sent and its answer stored; contingencia
''' sends what could not be sent.
''' </summary>
Public Class TransmisionTests

    ''' <summary>Runs accion closing every message box it shows; returns their titles.</summary>
    Private Shared Function Avisos(accion As Action) As List(Of String)
        Dim titulos As New List(Of String)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If frm.Modal AndAlso frm.GetType.Name.Contains("MessageBox") Then
                                       titulos.Add(frm.Text)
                                       frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            accion()
        Finally
            t.Stop()
        End Try
        Return titulos
    End Function

    ''' <summary>
    ''' A fresh emisordte on the session's register with 2 × 2.26 + 1.13 = 5.65 (IVA 0.65) paid in
    ''' cash, of type tipo (03 to a customer with NIT and NRC), stored by guardar. Returns the idoperacion.
    ''' </summary>
    Public Shared Function Vender(f As emisordte, tipo As String) As Integer
        PruebaBase.Ejecutar("DELETE FROM productos WHERE codigo IN ('TRX-A','TRX-B')")
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, costo, p1, p2, p3, tipodeventa) VALUES ('TRX-A','ACEITE 15W40',1.50,2.26,2.10,2.00,'AFECTAS'),('TRX-B','FILTRO DE ACEITE',0.80,1.13,1.10,1.00,'AFECTAS')")
        f.idcaja = 1
        f.caja = "CAJA TRX"
        f.ttipodte.SelectedValue = tipo
        f.tnombrecliente.Text = "TALLER EL PISTON, S.A. DE C.V."
        f.tnit.Text = "0614-010190-102-3"
        f.tnrc.Text = "765432-1"
        f.tactividad_codigo.Text = "45200"
        f.tactividad.Text = "Mantenimiento y reparación de vehículos automotores"
        f.tdepto_codigo.Text = "06"
        f.tmunicipio_codigo.Text = "14"
        f.tdireccion.Text = "BLVD. DE LOS HEROES"
        f.agregarproducto("TRX-A")
        f.agregarproducto("TRX-A")
        f.agregarproducto("TRX-B")
        f.fp_efectivo = 5.65D
        Assert.Equal("", f.validar())
        Return f.guardar()
    End Function

    Public Shared Function Abrir() As emisordte
        PruebaBase.Preparar()
        Dim menu As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        menu.tsucursal.Text = "SUC1"
        menu.tusuario.Text = "admin"
        menu.conf_1 = "no"
        menu.atributo_producto = "no"
        Dim f As emisordte = DTE_Pro.My.MyProject.Forms.emisordte
        f.Show()
        Return f
    End Function

    Private Shared Function Documento(id As Integer) As DataRow
        Return PruebaBase.Sql("SELECT * FROM documentosemitidos WHERE idoperacion = " & id).Rows(0)
    End Function

    <Theory>
    <InlineData("01")>
    <InlineData("03")>
    Public Sub Venta_SeFirmaYEnviaYQuedaProcesadaConSello(tipo As String)
        Dim f As emisordte = Abrir()
        Try
            Dim id As Integer = Vender(f, tipo)
            Assert.Empty(Avisos(Sub() f.transmitir(id)))

            Dim r As DataRow = Documento(id)
            Assert.Equal("PROCESADO", r("estado"))
            ' The stand-in's sello: the year of fecEmi and 36 hex digits.
            Assert.Matches("^" & Date.Now.Year & "[0-9A-F]{36}$", r("sello").ToString)
            Dim respuesta As JObject = JObject.Parse(r("json_respuesta").ToString)
            Assert.Equal(r("sello").ToString, respuesta("selloRecibido").ToString)
            Assert.Equal(r("codigogeneracion").ToString, respuesta("codigoGeneracion").ToString)
            Assert.Equal("https://admin.factura.gob.sv/consultaPublica?ambiente=00&codGen=" & r("codigogeneracion").ToString & "&fechaEmi=" & Date.Now.ToString("yyyy-MM-dd"), r("qr"))

            ' The unsigned document as it was signed: its items and totals.
            Dim json As JObject = JObject.Parse(r("json_enviado").ToString)
            Assert.Equal(r("numerodecontrol").ToString, json("identificacion")("numeroControl").ToString)
            Dim items As JArray = CType(json("cuerpoDocumento"), JArray)
            Assert.Equal(2, items.Count)
            Assert.Equal("ACEITE 15W40", items(0)("descripcion").ToString)
            Assert.Equal(2D, CDec(items(0)("cantidad")))
            Assert.Equal(CDec(json("resumen")("totalGravada")), items.Sum(Function(i) CDec(i("ventaGravada"))))
            Assert.Equal(5.65D, CDec(json("resumen")("totalPagar")))
            If tipo = "03" Then
                ' Crédito fiscal: prices without IVA, the IVA as a tributo.
                Assert.Equal(5D, CDec(json("resumen")("totalGravada")))
                Assert.Equal(0.65D, CDec(json("resumen")("tributos")(0)("valor")))
                Assert.Equal("7654321", json("receptor")("nrc").ToString)
            Else
                Assert.Equal(5.65D, CDec(json("resumen")("totalGravada")))
                Assert.Equal(0.65D, CDec(json("resumen")("totalIva")))
            End If
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Venta_ConTokenEquivocado_QuedaRechazadaConElMensajeDeHacienda()
        Dim f As emisordte = Abrir()
        PruebaBase.Ejecutar("UPDATE datosgenerales SET token = 'token-vencido'")
        Try
            Dim id As Integer = Vender(f, "01")
            Assert.Equal({"DTE rechazado"}, Avisos(Sub() f.transmitir(id)))

            Dim r As DataRow = Documento(id)
            Assert.Equal("RECHAZADO", r("estado"))
            Assert.Equal("", r("sello").ToString)
            Assert.Contains("NO AUTORIZADO", JObject.Parse(r("json_respuesta").ToString)("descripcionMsg").ToString)
        Finally
            PruebaBase.Ejecutar("UPDATE datosgenerales SET token = 'dtepro-token-local'")
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Venta_ConClavePrivadaEquivocada_QuedaRechazadaConLaNegativaDelFirmador()
        Dim f As emisordte = Abrir()
        PruebaBase.Ejecutar("UPDATE datosgenerales SET clave_privada = 'otra-clave'")
        Try
            Dim id As Integer = Vender(f, "01")
            Assert.Equal({"DTE rechazado"}, Avisos(Sub() f.transmitir(id)))

            Dim r As DataRow = Documento(id)
            Assert.Equal("RECHAZADO", r("estado"))
            Assert.Contains("Contrasena de la llave privada incorrecta", r("json_respuesta").ToString)
        Finally
            PruebaBase.Ejecutar("UPDATE datosgenerales SET clave_privada = 'clavelocal123'")
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CompraConElDocumentoDelProveedor_NoSeTransmiteYQuedaProcesada()
        Dim f As emisordte = Abrir()
        Try
            f.tmetodo.SelectedItem = "COMPRA"
            Dim id As Integer = Vender(f, "03")
            Assert.Empty(Avisos(Sub() f.transmitir(id)))

            Dim r As DataRow = Documento(id)
            Assert.Equal("", r("numerodecontrol").ToString)
            Assert.Equal("PROCESADO", r("estado"))
            Assert.Equal("", r("sello").ToString)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The signer's URL is fixed in the code, so it is made unreachable for this process alone: the
    ''' default proxy, which HttpWebRequest and WebClient use, points at a closed local port and is
    ''' used for localhost too. The shared stand-ins keep running.
    ''' </summary>
    <Fact>
    Public Sub FirmadorInalcanzable_QuedaEnContingenciaYContingenciaLaEnvia()
        Dim f As emisordte = Abrir()
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim cerrado As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim c As contingencia = Nothing
        Try
            Dim id As Integer = Vender(f, "01")
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & cerrado, False)
            Assert.Equal({"DTE en contingencia"}, Avisos(Sub() f.transmitir(id)))
            WebRequest.DefaultWebProxy = proxy
            Dim r As DataRow = Documento(id)
            Assert.Equal("CONTINGENCIA", r("estado"))
            Assert.Equal("", r("sello").ToString)

            ' The contingency event, then the document itself.
            c = DTE_Pro.My.MyProject.Forms.contingencia
            c.Show()
            c.tmotivocontingencia.Text = "Firmador local sin respuesta"
            Avisos(Sub()
                       c.cargardtespendientes()
                       c.procesar_contingencia_automatica()
                   End Sub)

            r = Documento(id)
            Assert.Equal("PROCESADO", r("estado"))
            Assert.Matches("^" & Date.Now.Year & "[0-9A-F]{36}$", r("sello").ToString)
            Assert.Equal("RECIBIDO", JObject.Parse(r("json_anulado").ToString)("estado").ToString)
            Dim control As DataTable = PruebaBase.Sql("SELECT sello_evento_contingencia, sello_dte_recibido FROM contingencia_sellos WHERE id_documentoemitido = " & r("id").ToString)
            Assert.NotEqual("", control.Rows(0)(0).ToString)
            Assert.Equal(r("sello").ToString, control.Rows(0)(1).ToString)
        Finally
            WebRequest.DefaultWebProxy = proxy
            If c IsNot Nothing Then c.Close()
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PruebasMasivas_NotaDeCredito_LlevaLaFechaDelDocumentoRelacionado()
        Dim op = Ventanas.Documento("03", "VENTA", New Date(2024, 3, 14), 11.3D)
        Using p As New pruebasdte
            p.Show()
            p.cbTipoDte.SelectedValue = "05"
            p.tIdOperacionNC.Text = op.ToString
            Ventanas.Responder(Sub() p.bFacturarMasivo.PerformClick(), DialogResult.OK)
            Dim json As JObject = JObject.Parse(CStr(PruebaBase.Sql("SELECT json_enviado FROM documentosemitidos WHERE tipodocumento_codigo = '05' ORDER BY id DESC LIMIT 1").Rows(0)(0)))
            Assert.Equal("2024-03-14", json("documentoRelacionado")(0)("fechaEmision").ToString)
        End Using
    End Sub

End Class
