Imports System.Reflection
Imports Newtonsoft.Json.Linq
Imports DTE_Pro

''' <summary>What the administration, accounts, cash and report tests share: the session, documents and answers to dialogs.</summary>
Public MustInherit Class Ventanas
    Private Const NoPublico As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>The program as started: f_menu loads (settings, mail) and admin/admin logs in through f_login.</summary>
    Public Shared Function Menu() As f_menu
        PruebaBase.Preparar()
        Dim m As f_menu = DTE_Pro.My.MyProject.Forms.f_menu
        If Not m.Visible Then m.Show()
        If Not m.Enabled Then
            Dim login As f_login = DTE_Pro.My.MyProject.Forms.f_login
            login.tusuario.Text = "admin"
            login.tcontrasena.Text = "admin"
            login.bingresar.PerformClick()
        End If
        Return m
    End Function

    ''' <summary>Runs accion answering, in order, each modal window it opens: a DialogResult for a message box, a text for an input box, a file or a folder dialog, an Action for another window. Returns the messages shown.</summary>
    Public Shared Function Responder(accion As Action, ParamArray respuestas() As Object) As List(Of String)
        Dim mensajes As New List(Of String), n As Integer = 0, edad As New Dictionary(Of Form, Integer)
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If Not frm.Modal OrElse Not frm.Visible Then Continue For
                                   ' Answered once, when it has been up for three ticks (a file dialog fills itself first).
                                   edad(frm) = If(edad.ContainsKey(frm), edad(frm), 0) + 1
                                   If edad(frm) <> 3 Then Continue For
                                   Dim r As Object = If(n < respuestas.Length, respuestas(n), DialogResult.OK)
                                   n += 1
                                   Dim dueno As Object = frm.GetType.GetField("owner", NoPublico)?.GetValue(frm)
                                   If frm.GetType.Name = "MessageBoxForm" Then
                                       mensajes.Add(CStr(frm.GetType.GetField("msgbox_text", NoPublico).GetValue(frm)))
                                       frm.DialogResult = CType(r, DialogResult)
                                   ElseIf TypeOf dueno Is FolderBrowserDialog Then
                                       CType(dueno, FolderBrowserDialog).SelectedPath = CStr(r)
                                       frm.DialogResult = DialogResult.OK
                                   ElseIf TypeOf r Is Action(Of Form) Then
                                       frm.BeginInvoke(Sub() CType(r, Action(Of Form))(frm))
                                   ElseIf TypeOf r Is DialogResult Then
                                       frm.DialogResult = CType(r, DialogResult)
                                   ElseIf TypeOf dueno Is FileDialog Then
                                       CType(dueno, FileDialog).FileName = CStr(r)
                                       GetType(FileDialog).GetField("disable_form_closed_event", NoPublico).SetValue(dueno, True)
                                       frm.DialogResult = DialogResult.OK
                                   Else
                                       frm.Controls.OfType(Of TextBox).First.Text = CStr(r)
                                       frm.AcceptButton.PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            accion()
        Finally
            t.Stop()
        End Try
        Return mensajes
    End Function

    ''' <summary>A click on a grid cell as the user makes it: the row becomes current, then CellContentClick.</summary>
    Public Shared Sub Clic(g As DataGridView, columna As Integer, fila As Integer)
        g.CurrentCell = g.Rows(fila).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        GetType(DataGridView).GetMethod("OnCellContentClick", NoPublico).Invoke(g, {New DataGridViewCellEventArgs(columna, fila)})
    End Sub

    ''' <summary>Raises a control's event through its On... method (a click on a PictureBox, a LinkLabel...).</summary>
    Public Shared Sub Disparar(c As Control, metodo As String, args As EventArgs)
        c.GetType.GetMethod(metodo, NoPublico, Nothing, {args.GetType}, Nothing).Invoke(c, {args})
    End Sub

    ''' <summary>The rows a report shows: the ReportViewer stand-in on the form, its data source named fuente.</summary>
    Public Shared Function Filas(vista As Form, fuente As String) As Integer
        Dim visor = Todos(vista).OfType(Of Microsoft.Reporting.WinForms.ReportViewer).First
        Return ListBindingHelper.GetList(visor.LocalReport.DataSources.First(Function(d) d.Name = fuente).Value).Count
    End Function

    Private Shared Function Todos(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(h) {h}.Concat(Todos(h)))
    End Function

    Public Shared Function FechaCount(d As Date) As Integer
        Return CInt(DateDiff(DateInterval.Day, CDate("1/1/2024"), d))
    End Function

    ''' <summary>A document as emisordte stores it (documentosemitidos + one kardex line); returns its idoperacion.</summary>
    Public Shared Function Documento(tipo As String, metodo As String, fecha As Date, total As Decimal, Optional estado As String = "PROCESADO", Optional sello As String = "", Optional cliente As String = "CLIENTE ADM", Optional idcliente As Integer = 0, Optional pagado As Decimal = -1D) As Integer
        PruebaBase.Preparar()
        Dim op As Integer = CInt(PruebaBase.Sql("SELECT GREATEST(IFNULL(MAX(idoperacion), 0), 900000) + 1 FROM documentosemitidos").Rows(0)(0))
        Dim texto As String = If(tipo = "", metodo, CStr(PruebaBase.Sql("SELECT valores FROM `cat-002` WHERE codigo = '" & tipo & "'").Rows(0)(0)))
        Dim codigo As String = Guid.NewGuid.ToString.ToUpper
        Dim control As String = "DTE-" & If(tipo = "", "00", tipo) & "-M001P001-" & op.ToString("000000000000000")
        Dim qr As String = "https://admin.factura.gob.sv/consultaPublica?ambiente=00&codGen=" & codigo & "&fechaEmi=" & fecha.ToString("yyyy-MM-dd")
        Dim enviado As New JObject From {
            {"identificacion", New JObject From {{"version", 1}, {"ambiente", "00"}, {"tipoDte", tipo}, {"numeroControl", control}, {"codigoGeneracion", codigo}, {"fecEmi", fecha.ToString("yyyy-MM-dd")}}},
            {"receptor", New JObject From {{"tipoDocumento", "13"}, {"numDocumento", "01234567-8"}, {"nombre", cliente}, {"correo", "adm" & op & "@dtepro.local"}}},
            {"resumen", New JObject From {{"totalPagar", total}}}}
        Dim respuesta As New JObject From {{"estado", estado}, {"codigoGeneracion", codigo}, {"selloRecibido", sello}}
        Dim inv As String = If(metodo = "COMPRA", "ENTRADA", "SALIDA")
        Using cn As New MySql.Data.MySqlClient.MySqlConnection(PruebaBase.Cadena)
            cn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(
                "INSERT INTO documentosemitidos (fecha, fecha_count, idoperacion, tipodocumento, tipodocumento_codigo, cliente, cliente_id, dui, nit, correo, cantidaditem, ventas_afectas, ventas_exentas, ventas_nosujetsa, iva, totalapagar, vuelto, vendedor, caja, fp_efectivo, fp_cheque, fp_cheque_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, fp_otros, fp_otros_ref, codigogeneracion, numerodecontrol, sello, valorenletras, condiciondelaoperacion, qr, estado, json_enviado, json_respuesta, documentorelacionado, desde, para, metodo, tri_turismo, idcaja) " &
                "VALUES (@f, @fc, @op, @td, @tipo, @cli, @idcli, '01234567-8', '', CONCAT('adm', @op, '@dtepro.local'), 1, @t, 0, 0, ROUND(@t - @t / 1.13, 2), @t, 0, 'admin', 'CAJA 1', @pag, 0, '', 0, '', 0, '', 0, '', @cod, @nc, @sello, '', 'CONTADO', @qr, @estado, @env, @resp, '0', @desde, @para, @metodo, 0, 1);" &
                "INSERT INTO kardex (fecha, fecha_count, idoperacion, tipoinventario, codigo, cantidad, descripcion, preciounitario, monto, tipodeventa, tipodocumento, doc_referencia, desde, para, metodo) " &
                "VALUES (@f, @fc, @op, @inv, 'ADM-1', 2, 'ACEITE ADM', @t / 2, @t, 'AFECTAS', @td, @nc, @desde, @para, @metodo)", cn)
            For Each p In New Dictionary(Of String, Object) From {{"@f", CStr(fecha)}, {"@fc", FechaCount(fecha)}, {"@op", op}, {"@td", texto}, {"@tipo", tipo}, {"@cli", cliente}, {"@idcli", idcliente.ToString}, {"@t", total}, {"@pag", If(pagado < 0, total, pagado)}, {"@cod", codigo}, {"@nc", control}, {"@sello", sello}, {"@qr", qr}, {"@estado", estado}, {"@env", enviado.ToString(Newtonsoft.Json.Formatting.None)}, {"@resp", respuesta.ToString(Newtonsoft.Json.Formatting.None)}, {"@metodo", metodo}, {"@inv", inv}, {"@desde", If(metodo = "COMPRA", "Otros", "SUC1")}, {"@para", If(metodo = "COMPRA", "SUC1", "Otros")}}
                cmd.Parameters.AddWithValue(p.Key, p.Value)
            Next
            cmd.ExecuteNonQuery()
        End Using
        Return op
    End Function

    ''' <summary>The folder a configuration file names on its line starting with clave (CUPS-PDF's output, exim's Maildir).</summary>
    Private Shared Function Carpeta(archivo As String, clave As String) As String
        Return File.ReadAllLines(archivo).First(Function(l) l.Trim.StartsWith(clave)).Trim.Substring(clave.Length).Trim(" "c, "="c)
    End Function

    Public Shared Function Impresos() As String()
        Return Directory.GetFiles(Carpeta("/etc/cups/cups-pdf.conf", "Out "))
    End Function

    Public Shared Function Correos() As String()
        Dim nuevos As String = Path.Combine(Carpeta("/etc/exim4/dtepro.conf", "directory"), "new")
        Return If(Directory.Exists(nuevos), Directory.GetFiles(nuevos), {})
    End Function

    ''' <summary>Waits (up to 60 s) for files not in antes (holding texto, when given); returns them.</summary>
    Public Shared Function Nuevos(listar As Func(Of String()), antes As String(), Optional texto As String = "") As String()
        Dim limite As Date = Date.Now.AddSeconds(60)
        Do
            Dim ahora As String() = listar().Except(antes).Where(Function(a) texto = "" OrElse File.ReadAllText(a).Contains(texto)).ToArray
            If ahora.Length > 0 OrElse Date.Now > limite Then Return ahora
            Threading.Thread.Sleep(500)
            Application.DoEvents()
        Loop
    End Function
End Class

''' <summary>Administrador de DTE (f_administradordte) and the forms it opens, from the main menu.</summary>
Public Class AdministradorTests
    Inherits Ventanas

    Private Shared Function Admin(desde As Date, hasta As Date) As f_administradordte
        Dim m As f_menu = Menu()
        m.AdministradorDeDTEToolStripMenuItem.PerformClick()
        Dim f As f_administradordte = DTE_Pro.My.MyProject.Forms.f_administradordte
        f.tdesde.Value = desde
        f.thasta.Value = hasta
        Return f
    End Function

    Private Shared Function Fila(f As f_administradordte, op As Integer) As Integer
        Return f.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(3).Value) = op).Index
    End Function

    <Fact>
    Public Sub Listado_CuatroModos_TotalesBusquedaAnuladasYCorreo()
        Dim dia As New Date(2024, 3, 4)
        Dim v1 = Documento("01", "VENTA", dia, 11.3D, cliente:="CLIENTE LISTADO")
        Dim v2 = Documento("01", "VENTA", dia, 5D, "ANULADO")
        Documento("01", "VENTA", dia.AddDays(-3), 7D)
        Dim c1 = Documento("14", "COMPRA", dia, 20D)
        Dim a1 = Documento("", "AJUSTE DE INVENTARIOS", dia, 3D)
        Dim t1 = Documento("", "TRASLADO", dia, 4D)
        Dim f = Admin(dia, dia)
        Try
            f.bventa.PerformClick()
            f.ttipodedocumento.Text = "Factura"
            f.bbuscardte.PerformClick()
            Assert.Equal({v1, v2}, f.ddatos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(3).Value)).OrderBy(Function(x) x).ToArray)
            Assert.StartsWith("$ 11.30, en Factura ; Anuladas : $ 5.00", f.ttotal.Text)

            f.bcompra.PerformClick()
            f.ttipodedocumento.Text = "Factura de sujeto excluido"
            f.bbuscardte.PerformClick()
            Assert.Equal(c1, CInt(f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value))
            f.bajustes.PerformClick()
            f.bbuscardte.PerformClick()
            Assert.Equal(a1, CInt(f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value))
            f.btraslados.PerformClick()
            f.bbuscardte.PerformClick()
            Assert.Equal(t1, CInt(f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value))

            f.bventa.PerformClick()
            f.tbuscarpersonalizado.Text = "CLIENTE LISTADO"
            Disparar(f.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.Equal(v1, CInt(f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value))
            Disparar(f.tanuladas, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.tanuladas.Links(0)))
            Assert.Equal(v2, CInt(f.ddatos.Rows.Cast(Of DataGridViewRow).Single.Cells(3).Value))

            ' The e-mail typed in the grid is kept.
            f.ddatos.CurrentCell = f.ddatos.Rows(0).Cells(15)
            f.ddatos.BeginEdit(True)
            f.ddatos.EditingControl.Text = "nuevo@dtepro.local"
            f.ddatos.EndEdit()
            Assert.Equal("nuevo@dtepro.local", PruebaBase.Sql("SELECT correo FROM documentosemitidos WHERE idoperacion = " & v2).Rows(0)(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VerDocumento_CadaTipoAbreSuVistaConSusFilas()
        Dim dia As New Date(2024, 3, 16)
        Dim casos = {({"01", "VENTA", "f_factura"}), ({"03", "VENTA", "f_creditofiscal"}), ({"03", "COMPRA", "f_compra_cf_vista"}), ({"05", "VENTA", "f_creditofiscal"}),
                     ({"05", "COMPRA", "f_notadecreditoproveedor"}), ({"14", "COMPRA", "f_sujetoexcluido"}), ({"11", "VENTA", "f_facturaexportacion"}), ({"", "TRASLADO", "f_rajustesetraslados"})}
        Dim f = Admin(dia, dia)
        Try
            For Each c In casos
                Dim op = Documento(c(0), c(1), dia, 22.6D)
                Select Case c(1)
                    Case "VENTA" : f.bventa.PerformClick()
                    Case "COMPRA" : f.bcompra.PerformClick()
                    Case Else : f.btraslados.PerformClick()
                End Select
                If c(0) <> "" Then f.ttipodedocumento.SelectedValue = PruebaBase.Sql("SELECT valores FROM `cat-002` WHERE codigo = '" & c(0) & "'").Rows(0)(0)
                f.bbuscardte.PerformClick()
                PruebaBase.Ejecutar("UPDATE datosgenerales SET qrimagen = NULL")
                Clic(f.ddatos, 57, Fila(f, op))
                Dim vista As Form = CType(CallByName(DTE_Pro.My.MyProject.Forms, c(2), CallType.Get), Form)
                Assert.True(vista.Visible, c(2))
                Assert.Equal(1, Filas(vista, "kardex"))
                If c(0) <> "" Then Assert.False(IsDBNull(PruebaBase.Sql("SELECT qrimagen FROM datosgenerales").Rows(0)(0)))
                vista.Close()
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Ajuste_DeTrasladosYAjustes_SeListaConSumasYSeAnula()
        Menu()
        PruebaBase.Ejecutar("INSERT INTO productos (codigo, descripcion, p1) VALUES ('ADM-3', 'AJUSTE ADM', 4)")
        Dim t As f_trasladosyajustes = DTE_Pro.My.MyProject.Forms.f_trasladosyajustes
        t.Show()
        t.tdesde.Text = "Otros"
        t.tcodigodebarras.Text = "ADM-3"
        Disparar(t.tcodigodebarras, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Responder(Sub() t.bguardar.PerformClick(), DialogResult.OK, DialogResult.No)
        t.Close()
        Dim op As Integer = CInt(PruebaBase.Sql("SELECT numero FROM correlativos WHERE descripcion = 'operacion'").Rows(0)(0))
        Dim f = Admin(Date.Today, Date.Today)
        Try
            f.bajustes.PerformClick()
            f.bbuscardte.PerformClick()
            Assert.Contains("; Exentas: $ 0.00 ; No Sujetas: $ 0.00", f.ttotal.Text)
            Dim avisos = Responder(Sub() Clic(f.ddatos, 62, Fila(f, op)), DialogResult.Yes, DialogResult.OK)
            Assert.Single(avisos, Function(m) m.StartsWith("Desea eliminar"))
            Assert.Equal("ANULADO", PruebaBase.Sql("SELECT estado FROM documentosemitidos WHERE idoperacion = " & op).Rows(0)(0))
            Assert.Equal("ANULADA", PruebaBase.Sql("SELECT desde FROM kardex WHERE idoperacion = " & op).Rows(0)(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub QR_LlevaLaConsultaPublicaAlNavegador()
        Dim dia As New Date(2024, 3, 9)
        Dim v = Documento("01", "VENTA", dia, 11.3D)
        ' The stand-in browser, as ./start points BROWSER at it; it writes navegador.txt in this working folder.
        Environment.SetEnvironmentVariable("BROWSER", "mono " & Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../run/standins/bin/Navegador/Navegador.exe")))
        File.Delete("navegador.txt")
        Dim f = Admin(dia, dia)
        Try
            f.bbuscardte.PerformClick()
            Clic(f.ddatos, 60, Fila(f, v))
            Dim qr As String = CStr(PruebaBase.Sql("SELECT qr FROM documentosemitidos WHERE idoperacion = " & v).Rows(0)(0))
            Assert.Single(Nuevos(Function() Directory.GetFiles(".", "navegador.txt"), {}, qr))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DescargarJson_UneElDocumentoConLaRespuesta()
        Dim dia As New Date(2024, 3, 7)
        Dim v = Documento("01", "VENTA", dia, 11.3D, sello:="2024SELLOJSON")
        Dim f = Admin(dia, dia)
        Try
            f.bbuscardte.PerformClick()
            Dim destino As String = Path.GetFullPath("descarga_" & v & ".json")
            File.Delete(destino)
            Dim avisos = Responder(Sub() Clic(f.ddatos, 58, Fila(f, v)), destino, DialogResult.OK)
            Assert.Equal("JSON guardado con éxito.", avisos.Last)
            Dim json As JObject = JObject.Parse(File.ReadAllText(destino))
            Assert.Equal("DTE-01-M001P001-" & v.ToString("000000000000000"), json("identificacion")("numeroControl").ToString)
            Assert.Equal("2024SELLOJSON", json("selloRecibido").ToString)
            Assert.Equal("PROCESADO", json("estado").ToString)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EnviarPorCorreo_FacturaCreditoFiscalYSujetoExcluido()
        Dim dia As New Date(2024, 3, 8)
        Dim f = Admin(dia, dia)
        Try
            For Each c In {({"01", "VENTA"}), ({"03", "VENTA"}), ({"14", "COMPRA"})}
                Dim op = Documento(c(0), c(1), dia, 11.3D, sello:="2024SELLOCORREO")
                If c(1) = "VENTA" Then f.bventa.PerformClick() Else f.bcompra.PerformClick()
                f.ttipodedocumento.SelectedValue = PruebaBase.Sql("SELECT valores FROM `cat-002` WHERE codigo = '" & c(0) & "'").Rows(0)(0)
                f.bbuscardte.PerformClick()
                Dim antes = Correos()
                Dim avisos = Responder(Sub() Clic(f.ddatos, 59, Fila(f, op)), DialogResult.Yes)
                Dim llegados = Nuevos(AddressOf Correos, antes, "adm" & op & "@")
                Assert.True(llegados.Length = 1, c(0) & ": " & String.Join(" | ", avisos))
                Dim correo As String = File.ReadAllText(llegados(0))
                Dim control As String = "DTE-" & c(0) & "-M001P001-" & op.ToString("000000000000000")
                Assert.Contains("filename=" & control & ".pdf", correo)
                Assert.Contains("filename=" & control & ".json", correo)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EnviarPorCorreo_FacturaSinRespuesta_NoEnviaElJsonAnterior()
        Dim dia As New Date(2024, 3, 8)
        Dim op = Documento("01", "VENTA", dia, 11.3D, sello:="2024SELLOCORREO")
        PruebaBase.Ejecutar("UPDATE documentosemitidos SET json_respuesta = '' WHERE idoperacion = " & op)
        File.WriteAllText(Path.Combine(Directory.CreateDirectory("C:\dte\enviosporcorreo").FullName, "DTE-01-M001P001-" & op.ToString("000000000000000") & ".json"), "{}")
        Dim f = Admin(dia, dia)
        Try
            f.bventa.PerformClick()
            f.bbuscardte.PerformClick()
            Assert.DoesNotContain("Correo enviado exitosamente.", Responder(Sub() Clic(f.ddatos, 59, Fila(f, op)), DialogResult.Yes))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Editar_PagosEstadoClienteConClaveYJson()
        Dim dia As New Date(2024, 3, 10)
        Dim v = Documento("01", "VENTA", dia, 11.3D)
        Dim f = Admin(dia, dia)
        Try
            f.bbuscardte.PerformClick()
            Clic(f.ddatos, 61, Fila(f, v))
            Dim e As f_admindte_edit = DTE_Pro.My.MyProject.Forms.f_admindte_edit
            Assert.Equal("11.30", e.ttotalapagar.Text)
            e.tefectivo.Text = "10.00"
            e.ttarjeta.Text = "1.30"
            Assert.Equal("11.30", e.tpagos.Text)
            ' The customer id and the state open only with an administrator's password.
            Assert.Equal("Contraseña incorrecta", Responder(Sub() Disparar(e.beditarid, "OnClick", EventArgs.Empty), "mala", DialogResult.OK).Last)
            Assert.False(e.tidcliente.Enabled)
            Responder(Sub() Disparar(e.beditarid, "OnClick", EventArgs.Empty), "admin", DialogResult.OK)
            Assert.True(e.tidcliente.Enabled)
            e.tidcliente.Text = "77"
            Responder(Sub() Disparar(e.beditarid, "OnClick", EventArgs.Empty), DialogResult.OK)
            Responder(Sub() Disparar(e.testado, "OnClick", EventArgs.Empty), DialogResult.Yes)
            Assert.Equal("ANULADO", e.testado.Text)
            Responder(Sub() e.bguardar.PerformClick(), DialogResult.OK)
            Dim r As DataRow = PruebaBase.Sql("SELECT * FROM documentosemitidos WHERE idoperacion = " & v).Rows(0)
            Assert.Equal("77", r("cliente_id"))
            Assert.Equal(10D, Math.Round(CDec(r("fp_efectivo")), 2))
            Assert.Equal(1.3D, Math.Round(CDec(r("fp_tarjeta")), 2))
            Assert.Equal("ANULADO", r("estado"))

            ' JSON editor: the edited text is stored compact.
            e.beditarjson.PerformClick()
            Dim j As f_admindte_editjson = DTE_Pro.My.MyProject.Forms.f_admindte_editjson
            Dim json As JObject = JObject.Parse(j.txtJson.Text)
            json("receptor")("nombre") = "NOMBRE CORREGIDO"
            j.txtJson.Text = json.ToString
            Assert.Contains("Guardado correctamente.", Responder(Sub() j.bguardar.PerformClick(), DialogResult.OK))
            Dim guardado As String = CStr(PruebaBase.Sql("SELECT json_enviado FROM documentosemitidos WHERE idoperacion = " & v).Rows(0)(0))
            Assert.Equal(json.ToString(Newtonsoft.Json.Formatting.None), guardado)
            e.Close()
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Anular_SinSello_MarcaAnuladoLocalmenteYEncolaLosCodigos()
        Dim dia As New Date(2024, 3, 11)
        Dim v = Documento("01", "VENTA", dia, 11.3D, idcliente:=5)
        Dim cola As String = "C:\dte\actualizarexistencias.txt"
        File.Delete(cola)
        Dim f = Admin(dia, dia)
        Try
            f.bbuscardte.PerformClick()
            Dim avisos = Responder(Sub() Clic(f.ddatos, 62, Fila(f, v)), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("Documento ha sido anulado exitosamente", avisos.Last)
            Dim r As DataRow = PruebaBase.Sql("SELECT estado, cliente_id FROM documentosemitidos WHERE idoperacion = " & v).Rows(0)
            Assert.Equal("ANULADO", r("estado"))
            Assert.Equal("5_anulado", r("cliente_id"))
            Assert.Equal("ANULADA", PruebaBase.Sql("SELECT desde FROM kardex WHERE idoperacion = " & v).Rows(0)(0))
            Assert.Contains("ADM-1", File.ReadAllLines(cola))
            ' Once annulled it is refused.
            f.bbuscardte.PerformClick()
            Assert.Equal("Este documento ya fue anulado", Responder(Sub() Clic(f.ddatos, 62, Fila(f, v))).Single)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Anular_ConSello_PorLaAutoridad()
        ' A factura of today, stored by the Emisor and sealed by the authority (stand-ins).
        Dim m = Menu()
        Dim e As emisordte = TransmisionTests.Abrir()
        Dim op As Integer = TransmisionTests.Vender(e, "01")
        e.transmitir(op)
        e.Close()
        Dim codigo As String = CStr(PruebaBase.Sql("SELECT codigogeneracion FROM documentosemitidos WHERE idoperacion = " & op).Rows(0)(0))
        Dim existencia = Function() CSng(PruebaBase.Sql("SELECT e1 FROM productos WHERE codigo = 'TRX-A'").Rows(0)(0))
        Dim actualizar = Sub() Responder(Sub() Disparar(m.bactualizarexistencias, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(m.bactualizarexistencias.Links(0))))
        actualizar()
        Dim antes As Single = existencia()
        Dim f = Admin(Date.Today, Date.Today)
        Try
            f.bbuscardte.PerformClick()
            Clic(f.ddatos, 62, Fila(f, op))
            Dim a As f_dteanulacion = DTE_Pro.My.MyProject.Forms.f_dteanulacion
            Assert.True(a.Visible)
            a.resp_nombre.Text = "ADMINISTRADOR"
            a.resp_numerodocumento.Text = "01234567-8"
            a.tmotivo.Text = "ERROR EN EL DOCUMENTO"
            Dim avisos = Responder(Sub() a.binvalidar.PerformClick(), DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
            Assert.Equal("Este DTE ha sido anulado satisfactoriamente.", avisos.Last)
            ' The authority's record of the annulment, with the document's date of issue.
            Dim recibido As JObject = JObject.Parse(File.ReadAllText(Path.Combine(CorreoImpresionTests.Ejecucion("standins"), "apimh", "recibidos", "anulaciones", codigo & ".json")))
            Assert.Equal("PROCESADO", recibido("respuesta")("estado").ToString)
            Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), recibido("documento")("documento")("fecEmi").ToString)
            Assert.Equal("ANULADO", PruebaBase.Sql("SELECT estado FROM documentosemitidos WHERE idoperacion = " & op).Rows(0)(0))
            actualizar()
            Assert.Equal(antes + 2, existencia())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Anular_SinConexionConLaAutoridad_LoAvisaYNoAnula()
        ' The signer answers; the authority is unreachable (a closed proxy port, localhost bypassed).
        Dim dia As New Date(2024, 3, 12)
        Dim op = Documento("01", "VENTA", dia, 11.3D, sello:="2024SELLOSINRED")
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim cerrado As Integer = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Dim f = Admin(dia, dia)
        Try
            f.bbuscardte.PerformClick()
            Clic(f.ddatos, 62, Fila(f, op))
            Dim a As f_dteanulacion = DTE_Pro.My.MyProject.Forms.f_dteanulacion
            a.resp_nombre.Text = "ADMINISTRADOR"
            a.resp_numerodocumento.Text = "01234567-8"
            a.tmotivo.Text = "ERROR EN EL DOCUMENTO"
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & cerrado, True)
            Dim avisos = Responder(Sub() a.binvalidar.PerformClick(), DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
            Assert.StartsWith("Error sin respuesta de Hacienda", avisos.Last)
            Assert.Equal("PROCESADO", PruebaBase.Sql("SELECT estado FROM documentosemitidos WHERE idoperacion = " & op).Rows(0)(0))
            a.Close()
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExportarEnBloque_UnJsonYUnPdfPorDocumento()
        Dim dia As New Date(2024, 3, 13)
        Dim v1 = Documento("01", "VENTA", dia, 11.3D, sello:="2024SELLOA", cliente:="CLIENTE BLOQUE")
        Dim v2 = Documento("11", "VENTA", dia, 5.65D, sello:="2024SELLOB", cliente:="CLIENTE BLOQUE")
        Dim carpeta As String = Path.GetFullPath("bloque_" & v1)
        Directory.CreateDirectory(carpeta)
        Dim f = Admin(dia, dia)
        Try
            ' The search lists every type: a Factura and a Factura de exportación.
            f.tbuscarpersonalizado.Text = "CLIENTE BLOQUE"
            Disparar(f.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.Contains("Archivos OK: 2. Con incidencias: 0", Responder(Sub() f.bdescargarlosjoson.PerformClick(), carpeta, DialogResult.OK).Last)
            Responder(Sub() f.bdescargarlospdf.PerformClick(), carpeta, DialogResult.OK)
            For Each op In {v1, v2}
                Dim control As String = "DTE-" & If(op = v1, "01", "11") & "-M001P001-" & op.ToString("000000000000000")
                Dim json As JObject = JObject.Parse(File.ReadAllText(Path.Combine(carpeta, control & ".json")))
                Assert.Equal(control, json("identificacion")("numeroControl").ToString)
                Assert.StartsWith("2024SELLO", json("selloRecibido").ToString)
                Assert.Contains(control, Text.Encoding.ASCII.GetString(File.ReadAllBytes(Path.Combine(carpeta, control & ".pdf"))))
            Next
            Assert.True(File.Exists(Path.Combine(carpeta, "descarga_json_log.txt")))
        Finally
            f.Close()
        End Try
    End Sub

End Class
