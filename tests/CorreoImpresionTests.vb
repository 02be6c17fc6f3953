Imports System.Reflection
Imports System.Text
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json.Linq
Imports DTE_Pro

''' <summary>
''' Mail and printing: what the program sends through the local mail server and prints on the
''' default printer, read back where scripts/mail-print.sh keeps it (run/mail/new and run/print of the checkout).
''' </summary>
Public Class CorreoImpresionTests
    Inherits Ventanas
    Private Const Oculto As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>run/&lt;carpeta&gt; of the checkout: the first folder above the test's own that holds run/.</summary>
    Public Shared Function Ejecucion(carpeta As String) As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(d.FullName, "run"))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, "run", carpeta)
    End Function

    ''' <summary>A sale as emisordte.guardar stores it (documentosemitidos + one kardex row per line), with the authority's answer stored.</summary>
    Private Shared Shadows Function Documento(tipo As String, correo As String) As Integer
        PruebaBase.Preparar()
        Dim op As Integer = CInt(PruebaBase.Sql("SELECT GREATEST(IFNULL(MAX(idoperacion), 0), 800000) + 1 FROM documentosemitidos").Rows(0)(0))
        Dim control As String = "DTE-" & tipo & "-M001P001-" & op.ToString("000000000000000")
        Dim codigo As String = Guid.NewGuid.ToString.ToUpper
        Dim enviado As New JObject From {
            {"identificacion", New JObject From {{"version", 1}, {"ambiente", "00"}, {"tipoDte", tipo}, {"numeroControl", control}, {"codigoGeneracion", codigo}, {"fecEmi", Date.Today.ToString("yyyy-MM-dd")}}},
            {"resumen", New JObject From {{"totalPagar", 14.69D}}}}
        Dim respuesta As New JObject From {{"estado", "PROCESADO"}, {"codigoGeneracion", codigo}, {"selloRecibido", "2025SELLO" & op}}
        Using cn As New MySqlConnection(PruebaBase.Cadena)
            cn.Open()
            Dim cmd As New MySqlCommand("INSERT INTO documentosemitidos (fecha, fecha_count, idoperacion, tipodocumento, tipodocumento_codigo, cliente, cliente_id, dui, nit, direccion, depto, municipio, correo, telefono, nrc, " &
                "cantidaditem, ventas_afectas, ventas_exentas, ventas_nosujetsa, ivaretenido, iva, renta, totalapagar, vuelto, vendedor, caja, fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros, " &
                "codigogeneracion, numerodecontrol, sello, modelodefacturacion, tipotransmision, fechayhorageneracion, emisor_codigo, valorenletras, condiciondelaoperacion, qr, estado, json_enviado, json_respuesta, documentorelacionado, desde, para, metodo, tri_turismo, idcaja) " &
                "SELECT @fecha, @fc, @op, valores, @tipo, 'CLIENTE CORREO', '', '01234567-8', '', 'COL. ESCALON', 'SAN SALVADOR', 'SAN SALVADOR', @correo, '7777-0000', '', " &
                "2, IF(@tipo = '03', 13.00, 14.69), 0, 0, 0, 1.69, 0, 14.69, 0, 'admin', 'CAJA 1', 14.69, 0, 0, 0, 0, " &
                "@cod, @nc, @sello, '1', '1', NOW(), 'M001P001', 'CATORCE DOLARES CON SESENTA Y NUEVE CENTAVOS', 'CONTADO', @qr, 'PROCESADO', @env, @resp, '0', 'SUC1', 'Otros', 'VENTA', 0, 1 FROM `cat-002` WHERE codigo = @tipo;" &
                "INSERT INTO kardex (fecha, fecha_count, idoperacion, tipoinventario, codigo, cantidad, descripcion, preciounitario, monto, tipodeventa, tipodocumento, doc_referencia, desde, para, metodo) " &
                "SELECT fecha, fecha_count, idoperacion, 'SALIDA', l.codigo, l.cantidad, l.descripcion, l.precio, l.cantidad * l.precio, 'AFECTAS', tipodocumento, numerodecontrol, 'SUC1', 'Otros', 'VENTA' " &
                "FROM documentosemitidos, (SELECT 'COR-1' codigo, 2 cantidad, 'ACEITE 20W50' descripcion, 5.65 precio UNION ALL SELECT 'COR-2', 1, 'FILTRO DE AIRE', 3.39) l WHERE idoperacion = @op", cn)
            For Each p In New Dictionary(Of String, Object) From {{"@fecha", CStr(Date.Today)}, {"@fc", CInt(DateDiff(DateInterval.Day, CDate("1/1/2024"), Date.Today))}, {"@op", op}, {"@tipo", tipo},
                    {"@correo", correo}, {"@cod", codigo}, {"@nc", control}, {"@sello", "2025SELLO" & op}, {"@qr", "https://admin.factura.gob.sv/consultaPublica?ambiente=00&codGen=" & codigo & "&fechaEmi=" & Date.Today.ToString("yyyy-MM-dd")},
                    {"@env", enviado.ToString(Newtonsoft.Json.Formatting.None)}, {"@resp", respuesta.ToString(Newtonsoft.Json.Formatting.None)}}
                cmd.Parameters.AddWithValue(p.Key, p.Value)
            Next
            cmd.ExecuteNonQuery()
        End Using
        Return op
    End Function

    ''' <summary>Administrador de DTE from the menu, listing today's sales of the given type.</summary>
    Private Shared Function Administrador(tipo As String) As f_administradordte
        Menu().AdministradorDeDTEToolStripMenuItem.PerformClick()
        Dim f As f_administradordte = DTE_Pro.My.MyProject.Forms.f_administradordte
        f.tdesde.Value = Date.Today
        f.thasta.Value = Date.Today
        f.bventa.PerformClick()
        f.ttipodedocumento.SelectedValue = PruebaBase.Sql("SELECT valores FROM `cat-002` WHERE codigo = '" & tipo & "'").Rows(0)(0)
        f.bbuscardte.PerformClick()
        Return f
    End Function

    ''' <summary>A click on a cell of the document's row, as the user makes it: the row becomes current, then CellContentClick.</summary>
    Private Shared Shadows Sub Clic(f As f_administradordte, columna As Integer, op As Integer)
        Dim fila As DataGridViewRow = f.ddatos.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(3).Value) = op)
        f.ddatos.CurrentCell = fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        GetType(DataGridView).GetMethod("OnCellContentClick", Oculto).Invoke(f.ddatos, {New DataGridViewCellEventArgs(columna, fila.Index)})
    End Sub

    ''' <summary>Runs accion and waits (up to 60 s) for a new file in carpeta for which es holds; Nothing if none comes.</summary>
    Private Shared Function Esperar(carpeta As String, accion As Action, es As Func(Of String, Boolean)) As String
        Dim antes As String() = If(Directory.Exists(carpeta), Directory.GetFiles(carpeta), {})
        accion()
        Dim limite As Date = Date.Now.AddSeconds(60)
        Do
            For Each archivo In If(Directory.Exists(carpeta), Directory.GetFiles(carpeta), {}).Except(antes)
                If es(archivo) Then Return archivo
            Next
            If Date.Now > limite Then Return Nothing
            Threading.Thread.Sleep(300)
            Application.DoEvents()
        Loop
    End Function

    ''' <summary>The lines of a PDF's text (pdftotext -layout), blanks collapsed; none while the printer is still writing it.</summary>
    Private Shared Function Lineas(pdf As String) As String()
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim texto As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return texto.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) Regex.Replace(l.Trim, "\s+", " ")).ToArray
    End Function

    <Fact>
    Public Sub CorreoDePrueba_ServidorQueRechazaLaCuenta_ElProgramaLoAvisa()
        Menu().CorreoToolStripMenuItem.PerformClick()
        Dim f As f_correo = DTE_Pro.My.MyProject.Forms.f_correo
        Try
            f.tcorredestino.Text = "prueba@dtepro.local"
            f.tcontrasena.Text = "clave-equivocada"
            Assert.Equal({"Actualizado exitosamente"}, Responder(Sub() f.bguardar.PerformClick()))
            Assert.Equal("Error al enviar el correo: 535 Incorrect authentication data", Responder(Sub() f.benviar.PerformClick()).Single.TrimEnd)
        Finally
            f.tcontrasena.Text = "correolocal"
            Responder(Sub() f.bguardar.PerformClick())
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReimprimirTicket_80y58mm_PdfConSusLineasYTotal()
        Dim m As f_menu = Menu()
        Dim op As Integer = Documento("01", "cliente01@dtepro.local")
        Dim control As String = "DTE-01-M001P001-" & op.ToString("000000000000000")
        Dim f As f_administradordte = Administrador("01")
        Try
            For Each pos58 In {"no", "si"}
                m.pos58 = pos58
                Dim pdf As String = Esperar(Ejecucion("print"), Sub() Clic(f, 56, op), Function(a) Lineas(a).Contains(control))
                Assert.NotNull(pdf)
                Dim texto As String() = Lineas(pdf)
                Assert.Contains("2 ACEITE 20W50 11.30 [A]", texto)
                Assert.Contains("1 FILTRO DE AIRE 3.39 [A]", texto)
                Assert.Contains("Total a Pagar : 14.69", texto)
            Next
        Finally
            m.pos58 = "no"
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReimprimirTicket_PagadoConOtros_LoMuestraYEsContado()
        Dim m As f_menu = Menu()
        Dim op As Integer = Documento("01", "cliente01@dtepro.local")
        PruebaBase.Ejecutar("UPDATE documentosemitidos SET fp_efectivo = 0, fp_otros = 14.69 WHERE idoperacion = " & op)
        Dim f As f_administradordte = Administrador("01")
        Try
            For Each pos58 In {"no", "si"}
                m.pos58 = pos58
                Dim pdf As String = Esperar(Ejecucion("print"), Sub() Clic(f, 56, op), Function(a) Lineas(a).Contains("DTE-01-M001P001-" & op.ToString("000000000000000")))
                Assert.Contains("Otros : 14.69", Lineas(pdf))
                Assert.Contains("Condición de Pago : CONTADO", Lineas(pdf))
            Next
        Finally
            m.pos58 = "no"
            f.Close()
        End Try
    End Sub

End Class
