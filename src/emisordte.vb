Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json.Linq
Imports System.Globalization

''' <summary>
''' Emisor de DTE: the sale (or purchase) document of the register chosen in f_caja_selector. Items
''' come from the barcode box, f_productos ("facturacion"), f_itempersonalizado and f_mesasadmin;
''' the customer from f_registrohumano. bfacturar takes the payment in f_formadepagos, stores the
''' document, its kardex rows and counters (guardar), then transmitir and the ticket.
''' </summary>
Public Class emisordte
    Dim data As New conexion

    ' Issuer and credentials, read from datosgenerales by position as f_menu.datosgenerales does.
    ' contingencia reads them from here.
    Public ambiente As String = ""
    Public token As String = ""
    Public clave_privada As String = ""
    Public emisor_nit As String = ""
    Public emisor_nombrecomercial As String = ""
    Public emisor_tipoestablecimiento_codigo As String = ""
    Public estableciemientoypuntodeventa As String = ""
    Public emisor_telefono As String = ""
    Public emisor_correo As String = ""

    ' Register chosen in f_caja_selector.
    Public idcaja As Integer
    Public caja As String = ""

    Public idcliente As Integer
    ' "VENTA", or "COMPRA" to record a purchase (stock in, price is the cost).
    Public metododeingreso As String = "VENTA"
    ' Control number of the document just stored; the mail forms name their files with it.
    Public dte_numeroControl As String = ""
    Public dte_numerocontrol_anterior As String = ""

    ' Totals computed by sumar(). Prices carry the IVA, so iva is the part of the taxed sales.
    Public ventas_afectas, ventas_exentas, ventas_nosujetas, iva, totalapagar As Decimal

    ' Payment taken in f_formadepagos; fp_efectivo is the cash kept (cash given less the change).
    Public fp_efectivo, fp_tarjeta, fp_cheque, fp_transferencia, fp_otros, vuelto As Decimal
    Public fp_cheque_ref As String = "", fp_transferencia_ref As String = "", fp_otros_ref As String = ""

#Region "CARGA"

    Private Sub emisordte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        cargaremisor()
        ttipodte.DataSource = data.consultar("Select codigo, valores from `cat-002` where uso = 'x' order by codigo")
        ttipodte.DisplayMember = "valores"
        ttipodte.ValueMember = "codigo"
        tmetodo.SelectedItem = "VENTA"
        restablecertipo()
        btipoprecio.Text = "Precio 1"
        mostrarcaja()
        sumar()
        Me.ActiveControl = tcodigodebarras
        ' The screens that work on the documents transmitted here: on the right-click menu and F8 / F9.
        Dim menu As New ContextMenuStrip()
        menu.Items.Add("Contingencia [F8]", Nothing, Sub() contingencia.Show())
        menu.Items.Add("Pruebas DTE - Masivo [F9]", Nothing, Sub() pruebasdte.Show())
        Me.ContextMenuStrip = menu
        Panel1.ContextMenuStrip = menu
    End Sub

    Sub cargaremisor()
        Dim dt As DataTable = data.consultar("Select * from datosgenerales")
        If dt.Rows.Count > 0 Then
            Dim r As DataRow = dt.Rows(0)
            emisor_nombrecomercial = r(2).ToString
            emisor_nit = r(4).ToString
            emisor_telefono = r(6).ToString
            emisor_tipoestablecimiento_codigo = r(9).ToString
            emisor_correo = r(15).ToString
            ambiente = r(20).ToString
            token = r(21).ToString
            clave_privada = r(24).ToString
        End If
        ' Establishment and point of sale of the session's branch, e.g. "M001-P001".
        Dim establecimiento As String = "M001", puntodeventa As String = "P001"
        Dim suc As DataTable = data.consultar("SELECT cod_establecimiento, cod_puntodeventa FROM sucursales WHERE nombre = @nombre", "@nombre", f_menu.tsucursal.Text)
        If suc.Rows.Count > 0 Then
            If suc.Rows(0)(0).ToString.Trim <> "" Then establecimiento = suc.Rows(0)(0).ToString.Trim
            If suc.Rows(0)(1).ToString.Trim <> "" Then puntodeventa = suc.Rows(0)(1).ToString.Trim
        End If
        estableciemientoypuntodeventa = establecimiento & "-" & puntodeventa
    End Sub

    Public Sub mostrarcaja()
        lcaja.Text = "CAJA : " & caja & "   SUCURSAL : " & f_menu.tsucursal.Text & "   " & estableciemientoypuntodeventa
    End Sub

    ''' <summary>
    ''' Goes back to f_menu.restablecertipodte, or "Factura" when it is not set.
    ''' </summary>
    Sub restablecertipo()
        Dim tipo As String = f_menu.restablecertipodte
        If String.IsNullOrEmpty(tipo) Then tipo = "Factura"
        Dim i As Integer = ttipodte.FindStringExact(tipo)
        If i >= 0 Then ttipodte.SelectedIndex = i
    End Sub

    ''' <summary>
    ''' cat-002 code of the chosen document type ("01", "03", "05", "11", "14").
    ''' </summary>
    Public Function tipodte() As String
        If ttipodte.SelectedValue Is Nothing Then Return "01"
        Return ttipodte.SelectedValue.ToString.Trim
    End Function

#End Region

#Region "ITEMS Y TOTALES"

    ''' <summary>
    ''' Adds the product with this code at the price btipoprecio selects (its cost in a purchase).
    ''' A code already listed with the same description gets its quantity raised instead.
    ''' </summary>
    Public Sub agregarproducto(ByVal codigoproducto As String)
        Dim dt As DataTable = data.consultar("SELECT * FROM productos WHERE codigo = @codigo", "@codigo", codigoproducto.Trim)
        If dt.Rows.Count = 0 Then
            MsgBox("Código ingresado no existe", vbCritical)
            tcodigodebarras.SelectAll()
            Exit Sub
        End If
        ' productos by position, as f_productos reads it: 1 codigo, 2 descripcion, 9 costo,
        ' 10-12 p1-p3, 24 tipodeventa.
        Dim r As DataRow = dt.Rows(0)
        Dim p As Decimal
        If metododeingreso = "COMPRA" Then
            p = valor(r(9))
        Else
            Select Case btipoprecio.Text
                Case "Precio 2" : p = valor(r(11))
                Case "Precio 3" : p = valor(r(12))
                Case Else : p = valor(r(10))
            End Select
        End If
        Dim item As String = r(2).ToString
        Dim tipodeventa As String = r(24).ToString.Trim
        If tipodeventa = "" Then tipodeventa = "AFECTAS"

        Dim cant As Decimal = 1
        If f_menu.conf_1 = "si" Then
            Dim c As String = InputBox("Cantidad de " & item, "Cantidad", "1")
            cant = valor(c)
            If cant <= 0 Then Exit Sub
        End If
        If f_menu.atributo_producto = "si" Then
            Dim atributo As String = InputBox("Atributo de " & item & " (vacío si no lleva)", "Atributo del producto")
            If atributo.Trim <> "" Then item = item & " (" & atributo.Trim & ")"
        End If

        Dim existe As Boolean = False
        For Each fila As DataGridViewRow In ddatos.Rows
            If Convert.ToString(fila.Cells(0).Value) = r(1).ToString AndAlso Convert.ToString(fila.Cells(2).Value) = item Then
                fila.Cells(1).Value = valor(fila.Cells(1).Value) + cant
                existe = True
                Exit For
            End If
        Next
        If Not existe Then ddatos.Rows.Add(r(1).ToString, cant, item, p, cant * p, tipodeventa, "NO")
        sumar()
        tcodigodebarras.Clear()
        tcodigodebarras.Focus()
    End Sub

    ''' <summary>
    ''' Recomputes each row's total (quantity × price) and the document totals by sale type.
    ''' Prices include IVA: 4.52 of taxed sales carry 0.52 of IVA. Export (11) and excluded-subject
    ''' (14) documents carry none.
    ''' </summary>
    Public Sub sumar()
        ventas_afectas = 0 : ventas_exentas = 0 : ventas_nosujetas = 0
        For Each fila As DataGridViewRow In ddatos.Rows
            If fila.IsNewRow Then Continue For
            Dim monto As Decimal = Math.Round(valor(fila.Cells(1).Value) * valor(fila.Cells(3).Value), 2)
            fila.Cells(4).Value = monto
            Select Case Convert.ToString(fila.Cells(5).Value)
                Case "EXENTAS" : ventas_exentas += monto
                Case "NO SUJETAS" : ventas_nosujetas += monto
                Case Else : ventas_afectas += monto
            End Select
        Next
        Select Case tipodte()
            Case "11", "14" : iva = 0
            Case Else : iva = Math.Round(ventas_afectas / 1.13D * 0.13D, 2)
        End Select
        totalapagar = ventas_afectas + ventas_exentas + ventas_nosujetas

        tafectas.Text = "GRAVADAS : $ " & ventas_afectas.ToString("n2")
        texentas.Text = "EXENTAS : $ " & ventas_exentas.ToString("n2")
        tnosujetas.Text = "NO SUJETAS : $ " & ventas_nosujetas.ToString("n2")
        tiva.Text = "IVA 13% : $ " & iva.ToString("n2")
        ttotal.Text = "TOTAL : $ " & totalapagar.ToString("n2")
        If ddatos.Rows.Count > 0 AndAlso ddatos.IsHandleCreated Then
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
        End If
    End Sub

    Private Sub tcodigodebarras_KeyDown(sender As Object, e As KeyEventArgs) Handles tcodigodebarras.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If tcodigodebarras.Text.Trim <> "" Then agregarproducto(tcodigodebarras.Text)
        End If
    End Sub

    Private Sub emisordte_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2 : bbuscarproducto.PerformClick()
            Case Keys.F3 : bbuscarcliente.PerformClick()
            Case Keys.F12 : bfacturar.PerformClick()
            Case Keys.F8 : contingencia.Show()
            Case Keys.F9 : pruebasdte.Show()
        End Select
    End Sub

    Private Sub bbuscarproducto_Click(sender As Object, e As EventArgs) Handles bbuscarproducto.Click
        ' As in f_trasladosyajustes: llamadodesde tells f_itempersonalizado which grid gets the item.
        f_productos.Close()
        f_productos.Show()
        f_productos.llamadodesde = "facturacion"
    End Sub

    Private Sub btipoprecio_Click(sender As Object, e As EventArgs) Handles btipoprecio.Click
        Select Case btipoprecio.Text
            Case "Precio 1" : btipoprecio.Text = "Precio 2"
            Case "Precio 2" : btipoprecio.Text = "Precio 3"
            Case Else : btipoprecio.Text = "Precio 1"
        End Select
        tcodigodebarras.Focus()
    End Sub

    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 7 Then
            ddatos.Rows.RemoveAt(e.RowIndex)
            sumar()
            tcodigodebarras.Focus()
        End If
    End Sub

    Private Sub ddatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        sumar()
    End Sub

    Private Sub ttipodte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ttipodte.SelectedIndexChanged
        ' Sujeto excluido is a purchase, as f_administradordte lists it.
        If tipodte() = "14" Then tmetodo.SelectedItem = "COMPRA"
        tdocrelacionado.Visible = (tipodte() = "05")
        sumar()
    End Sub

    Private Sub tmetodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tmetodo.SelectedIndexChanged
        metododeingreso = Convert.ToString(tmetodo.SelectedItem)
        colprecio.ReadOnly = (metododeingreso <> "COMPRA")
    End Sub

#End Region

#Region "CLIENTE"

    Private Sub bbuscarcliente_Click(sender As Object, e As EventArgs) Handles bbuscarcliente.Click
        f_registrohumano.Show()
    End Sub

    Private Sub bactividad_Click(sender As Object, e As EventArgs) Handles bactividad.Click
        actividades.Show()
    End Sub

    Private Sub blimpiarcliente_Click(sender As Object, e As EventArgs) Handles blimpiarcliente.Click
        limpiarcliente()
    End Sub

    Sub limpiarcliente()
        idcliente = 0
        For Each t As TextBox In New TextBox() {tnombrecliente, tdui, tnit, tnrc, tdepartamento, tdepto_codigo, tmunicipio, tmunicipio_codigo,
                                                tdireccion, ttelefono, tcorreo, tactividad, tactividad_codigo, tpais, tcodigopais}
            t.Clear()
        Next
    End Sub

#End Region

#Region "FACTURAR"

    ''' <summary>
    ''' Why the document cannot be stored yet, or "" when it can.
    ''' </summary>
    Public Function validar() As String
        sumar()
        If ddatos.Rows.Count = 0 Then Return "Agregue al menos un producto al documento."
        If totalapagar <= 0 Then Return "El total del documento debe ser mayor que cero."
        Select Case tipodte()
            Case "03", "14", "11"
                If tnombrecliente.Text.Trim = "" Then Return "Este tipo de documento necesita un cliente: búsquelo en Registro Humano [F3]."
        End Select
        If tipodte() = "03" AndAlso (tnit.Text.Trim = "" OrElse tnrc.Text.Trim = "") Then Return "El Comprobante de crédito fiscal necesita el NIT y el NRC del cliente."
        If tipodte() = "05" AndAlso tdocrelacionado.Text.Trim = "" Then Return "La Nota de crédito necesita el documento relacionado (id de operación del crédito fiscal)."
        If idcaja = 0 Then Return "No hay caja seleccionada: abra el emisor desde DTE > Emisor de DTE."
        Return ""
    End Function

    Private Sub bfacturar_Click(sender As Object, e As EventArgs) Handles bfacturar.Click
        Dim motivo As String = validar()
        If motivo <> "" Then
            MsgBox(motivo, vbExclamation)
            tcodigodebarras.Focus()
            Exit Sub
        End If

        Using fp As New f_formadepagos
            fp.tcliente.Text = tnombrecliente.Text
            fp.LabelX2.Text = ttipodte.Text & " - TOTAL A PAGAR : $ " & totalapagar.ToString("n2")
            fp.Button1.Visible = False
            fp.Button2.Visible = False
            fp.Button3.Visible = False
            If fp.ShowDialog(Me) <> DialogResult.OK Then
                tcodigodebarras.Focus()
                Exit Sub
            End If
            Dim efectivo As Decimal = fp.monto(fp.tefectivo)
            fp_tarjeta = fp.monto(fp.ttarjeta)
            fp_cheque = fp.monto(fp.tcheque)
            fp_transferencia = fp.monto(fp.ttransferencia)
            fp_otros = fp.monto(fp.totraformadepago)
            fp_cheque_ref = fp.tcheque_ref.Text
            fp_transferencia_ref = fp.ttransferencia_ref.Text
            fp_otros_ref = fp.totra_ref.Text
            vuelto = Math.Max(0D, efectivo + fp_tarjeta + fp_cheque + fp_transferencia + fp_otros - totalapagar)
            fp_efectivo = Math.Max(0D, efectivo - vuelto)
        End Using

        Dim idoperacion As Integer
        Try
            idoperacion = guardar()
        Catch ex As Exception
            MsgBox("No se pudo guardar el documento" & vbCrLf & ex.Message, vbCritical)
            Exit Sub
        End Try

        Dim tipo As String = tipodte()
        Dim correo As String = tcorreo.Text.Trim
        transmitir(idoperacion)
        If vuelto > 0 Then MsgBox("CAMBIO : $ " & vuelto.ToString("n2"), vbInformation, "Cambio")
        nuevo()
        imprimir(idoperacion, tipo, dte_numeroControl, correo)
    End Sub

    ''' <summary>
    ''' Stores the document in one transaction: the next 'operacion' number, the control number from
    ''' the branch's cat-002 counter, the documentosemitidos row with the unsigned JSON, one kardex row
    ''' per item and the counters advanced. Returns the idoperacion.
    ''' </summary>
    Public Function guardar() As Integer
        sumar()
        completaractividad()
        Dim tipo As String = tipodte()
        Dim tipotexto As String = ttipodte.Text
        Dim fecha As Date = Date.Now
        Dim fechatexto As String = CStr(fecha.Date)
        Dim fechacount As Integer = CInt(DateDiff(DateInterval.Day, CDate("1/1/2024"), fecha.Date))
        Dim codigogeneracion As String = Guid.NewGuid().ToString().ToUpper()
        Dim sucursal As String = f_menu.tsucursal.Text
        ' A return (05) brings goods back; a purchase brings them in.
        Dim entrada As Boolean = (metododeingreso = "COMPRA") Xor (tipo = "05")
        Dim desde As String = If(entrada, "Otros", sucursal)
        Dim para As String = If(entrada, sucursal, "Otros")

        Dim relacionado As DataRow = Nothing
        If tipo = "05" Then
            Dim rel As DataTable = data.consultar("SELECT * FROM documentosemitidos WHERE idoperacion = @id", "@id", tdocrelacionado.Text.Trim)
            If rel.Rows.Count = 0 Then Throw New Exception("No se encontró el documento relacionado " & tdocrelacionado.Text)
            relacionado = rel.Rows(0)
            If tnombrecliente.Text.Trim = "" Then clientedesde(relacionado)
        End If

        Dim idoperacion As Integer
        Dim numerodecontrol As String = ""
        Using cn As New MySqlConnection(conexion.ConexionActual())
            cn.Open()
            Using tr As MySqlTransaction = cn.BeginTransaction()
                idoperacion = CInt(Val(Convert.ToString(escalar(cn, tr, "SELECT numero FROM correlativos WHERE descripcion = 'operacion' FOR UPDATE")))) + 1

                ' A purchase on the supplier's document (03/05) gets no control number of ours.
                If metododeingreso <> "COMPRA" OrElse tipo = "14" Then
                    Dim columna As String = columnacorrelativo(sucursal)
                    Dim n As Integer = CInt(Val(Convert.ToString(escalar(cn, tr, "SELECT " & columna & " FROM `cat-002` WHERE TRIM(codigo) = @codigo FOR UPDATE", "@codigo", tipo)))) + 1
                    numerodecontrol = "DTE-" & tipo & "-" & estableciemientoypuntodeventa.Replace("-", "") & "-" & n.ToString("000000000000000")
                    ejecutar(cn, tr, "UPDATE `cat-002` SET " & columna & " = @n WHERE TRIM(codigo) = @codigo", "@n", n, "@codigo", tipo)
                End If

                Dim json As JObject = crearjson(tipo, codigogeneracion, numerodecontrol, fecha, relacionado)
                Dim qr As String = "https://admin.factura.gob.sv/consultaPublica?ambiente=" & ambiente & "&codGen=" & codigogeneracion & "&fechaEmi=" & fecha.ToString("yyyy-MM-dd")
                ' Credit notes and credit fiscal show the taxed sales without IVA; the others with it.
                Dim afectas As Decimal = If(tipo = "03" OrElse tipo = "05", ventas_afectas - iva, ventas_afectas)

                Dim sql As String = "INSERT INTO documentosemitidos (fecha, fecha_count, idoperacion, tipodocumento, tipodocumento_codigo, cliente, cliente_id, dui, nit, direccion, depto, depto_codigo, municipio, municipio_codigo, correo, telefono, nrc, actividad, actividad_codigo, " &
                    "cantidaditem, ventas_afectas, ventas_exentas, ventas_nosujetsa, ivaretenido, iva, renta, totalapagar, vuelto, vendedor, caja, fp_efectivo, fp_cheque, fp_cheque_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, fp_otros, fp_otros_ref, " &
                    "codigogeneracion, numerodecontrol, sello, modelodefacturacion, tipotransmision, fechayhorageneracion, emisor_codigo, valorenletras, condiciondelaoperacion, qr, estado, json_enviado, json_respuesta, documentorelacionado, desde, para, metodo, pais, pais_codigo, tri_turismo, idcaja) VALUES (" &
                    "@fecha, @fecha_count, @idoperacion, @tipodocumento, @tipodocumento_codigo, @cliente, @cliente_id, @dui, @nit, @direccion, @depto, @depto_codigo, @municipio, @municipio_codigo, @correo, @telefono, @nrc, @actividad, @actividad_codigo, " &
                    "@cantidaditem, @ventas_afectas, @ventas_exentas, @ventas_nosujetas, 0, @iva, 0, @totalapagar, @vuelto, @vendedor, @caja, @fp_efectivo, @fp_cheque, @fp_cheque_ref, @fp_tarjeta, '', @fp_transferencia, @fp_transferencia_ref, @fp_otros, @fp_otros_ref, " &
                    "@codigogeneracion, @numerodecontrol, '', '1', '1', @fechayhora, @emisor_codigo, @valorenletras, @condicion, @qr, 'PENDIENTE', @json, '', @documentorelacionado, @desde, @para, @metodo, @pais, @pais_codigo, 0, @idcaja)"
                ejecutar(cn, tr, sql,
                    "@fecha", fechatexto, "@fecha_count", fechacount, "@idoperacion", idoperacion, "@tipodocumento", tipotexto, "@tipodocumento_codigo", tipo,
                    "@cliente", tnombrecliente.Text.Trim, "@cliente_id", If(idcliente > 0, idcliente.ToString, ""), "@dui", tdui.Text.Trim, "@nit", tnit.Text.Trim,
                    "@direccion", tdireccion.Text.Trim, "@depto", tdepartamento.Text.Trim, "@depto_codigo", tdepto_codigo.Text.Trim, "@municipio", tmunicipio.Text.Trim,
                    "@municipio_codigo", tmunicipio_codigo.Text.Trim, "@correo", tcorreo.Text.Trim, "@telefono", ttelefono.Text.Trim, "@nrc", tnrc.Text.Trim,
                    "@actividad", tactividad.Text.Trim, "@actividad_codigo", tactividad_codigo.Text.Trim, "@cantidaditem", ddatos.Rows.Count,
                    "@ventas_afectas", afectas, "@ventas_exentas", ventas_exentas, "@ventas_nosujetas", ventas_nosujetas, "@iva", iva, "@totalapagar", totalapagar,
                    "@vuelto", vuelto, "@vendedor", f_menu.tusuario.Text, "@caja", caja, "@fp_efectivo", fp_efectivo, "@fp_cheque", fp_cheque, "@fp_cheque_ref", fp_cheque_ref,
                    "@fp_tarjeta", fp_tarjeta, "@fp_transferencia", fp_transferencia, "@fp_transferencia_ref", fp_transferencia_ref, "@fp_otros", fp_otros, "@fp_otros_ref", fp_otros_ref,
                    "@codigogeneracion", codigogeneracion, "@numerodecontrol", numerodecontrol, "@fechayhora", fecha.ToString("yyyy-MM-dd HH:mm:ss"),
                    "@emisor_codigo", estableciemientoypuntodeventa, "@valorenletras", letras(totalapagar), "@condicion", If(CInt(json("resumen")("condicionOperacion")) = 2, "CREDITO", "CONTADO"), "@qr", qr, "@json", json.ToString(Newtonsoft.Json.Formatting.None),
                    "@documentorelacionado", If(relacionado Is Nothing, "0", relacionado("idoperacion").ToString), "@desde", desde, "@para", para, "@metodo", metododeingreso,
                    "@pais", tpais.Text.Trim, "@pais_codigo", tcodigopais.Text.Trim, "@idcaja", idcaja)

                For Each fila As DataGridViewRow In ddatos.Rows
                    Dim cant As Decimal = valor(fila.Cells(1).Value)
                    Dim p As Decimal = valor(fila.Cells(3).Value)
                    Dim tipodeventa As String = Convert.ToString(fila.Cells(5).Value)
                    If tipodeventa = "" Then tipodeventa = "AFECTAS"
                    ejecutar(cn, tr, "INSERT INTO kardex (fecha, fecha_count, idoperacion, tipoinventario, codigo, cantidad, descripcion, preciounitario, monto, tipodeventa, tipodocumento, doc_referencia, desde, para, metodo) " &
                        "VALUES (@fecha, @fecha_count, @idoperacion, @tipoinventario, @codigo, @cantidad, @descripcion, @precio, @monto, @tipodeventa, @tipodocumento, @doc_referencia, @desde, @para, @metodo)",
                        "@fecha", fechatexto, "@fecha_count", fechacount, "@idoperacion", idoperacion, "@tipoinventario", If(entrada, "ENTRADA", "SALIDA"),
                        "@codigo", Convert.ToString(fila.Cells(0).Value), "@cantidad", cant, "@descripcion", Convert.ToString(fila.Cells(2).Value), "@precio", p,
                        "@monto", valor(fila.Cells(4).Value), "@tipodeventa", tipodeventa, "@tipodocumento", tipotexto, "@doc_referencia", numerodecontrol,
                        "@desde", desde, "@para", para, "@metodo", metododeingreso)
                    If metododeingreso = "COMPRA" AndAlso tipo <> "05" Then aplicarcosto(cn, tr, Convert.ToString(fila.Cells(0).Value), cant, p, fechatexto, fechacount)
                Next

                ' The credit note is listed with its credit fiscal (f_creditofiscal reads them by the
                ' credit fiscal's idoperacion).
                If relacionado IsNot Nothing Then
                    Dim idrel As String = relacionado("idoperacion").ToString
                    If Val(Convert.ToString(escalar(cn, tr, "SELECT COUNT(*) FROM documentosrelacionados WHERE idoperacion = @id AND codigogeneracion = @cod", "@id", idrel, "@cod", relacionado("codigogeneracion").ToString))) = 0 Then
                        ejecutar(cn, tr, "INSERT INTO documentosrelacionados (idoperacion, fecha, fecha_count, tipodte, codigogeneracion, total) VALUES (@id, @fecha, @fc, @tipo, @cod, @total)",
                            "@id", idrel, "@fecha", relacionado("fecha").ToString, "@fc", relacionado("fecha_count").ToString, "@tipo", relacionado("tipodocumento").ToString,
                            "@cod", relacionado("codigogeneracion").ToString, "@total", valor(relacionado("totalapagar")))
                    End If
                    ejecutar(cn, tr, "INSERT INTO documentosrelacionados (idoperacion, fecha, fecha_count, tipodte, codigogeneracion, total) VALUES (@id, @fecha, @fc, @tipo, @cod, @total)",
                        "@id", idrel, "@fecha", fechatexto, "@fc", fechacount.ToString, "@tipo", tipotexto, "@cod", codigogeneracion, "@total", totalapagar)
                End If

                ' The table's order is billed: its lines leave the active order and the table is free.
                If tidoperaciones.Text.Trim <> "" Then
                    ejecutar(cn, tr, "UPDATE ord_ordenes SET estado = 'FACTURADO' WHERE idmesa = @mesa AND estado = 'ACTIVO'", "@mesa", tidoperaciones.Text.Trim)
                    ejecutar(cn, tr, "UPDATE ord_mesas SET estado = 'DISPONIBLE' WHERE nombre = @mesa", "@mesa", tidoperaciones.Text.Trim)
                End If

                ejecutar(cn, tr, "UPDATE correlativos SET numero = @n WHERE descripcion = 'operacion'", "@n", idoperacion)
                tr.Commit()
            End Using
        End Using

        dte_numeroControl = numerodecontrol
        dte_numerocontrol_anterior = numerodecontrol

        ' Queue the products for the stock refresh, as f_trasladosyajustes does.
        For Each fila As DataGridViewRow In ddatos.Rows
            Dim cod As String = Convert.ToString(fila.Cells(0).Value)
            Dim a As Boolean = False
            For Each fdetalle As DataGridViewRow In f_menu.dactualizarproductos.Rows
                If Convert.ToString(fdetalle.Cells(0).Value) = cod Then
                    a = True
                    Exit For
                End If
            Next
            If Not a Then f_menu.dactualizarproductos.Rows.Add(cod)
        Next
        f_menu.actualizarexistencia()
        Return idoperacion
    End Function

    ''' <summary>
    ''' Signs the stored DTE and sends it to Hacienda with pruebasdte's FirmarDocumento and
    ''' EnviarDocumento, then stores the answer: PROCESADO with its sello, RECHAZADO with Hacienda's
    ''' message shown, or CONTINGENCIA when the signer or Hacienda cannot be reached (contingencia
    ''' sends it later). A purchase on the supplier's document (no control number) is not sent: it is
    ''' recorded PROCESADO, as f_trasladosyajustes records its documents.
    ''' </summary>
    Public Sub transmitir(ByVal idoperacion As Integer)
        Dim dt As DataTable = data.consultar("SELECT id, tipodocumento_codigo, codigogeneracion, numerodecontrol, json_enviado FROM documentosemitidos WHERE idoperacion = @id", "@id", idoperacion)
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        Dim respuesta As String = "", estado As String = "PROCESADO", detalle As String = "", sello As String = ""
        If r("numerodecontrol").ToString <> "" Then
            Using p As New pruebasdte
                Try
                    p.CargarConfiguracion()
                    respuesta = p.EnviarDocumento(r("tipodocumento_codigo").ToString, r("codigogeneracion").ToString, p.FirmarDocumento(r("json_enviado").ToString))
                    p.ObtenerDetalleRespuesta(respuesta, estado, detalle)
                    sello = p.SelloRecibido(respuesta)
                    estado = If(sello <> "", "PROCESADO", "RECHAZADO")
                Catch ex As Exception
                    ' No answer at all (not a refusal): the document waits for the contingency event.
                    estado = If(TypeOf ex Is Net.WebException OrElse TypeOf ex.InnerException Is Net.WebException, "CONTINGENCIA", "RECHAZADO")
                    detalle = ex.Message
                    respuesta = ex.Message
                End Try
            End Using
        End If
        Using cn As New MySqlConnection(conexion.ConexionActual())
            cn.Open()
            ejecutar(cn, Nothing, "UPDATE documentosemitidos SET sello = @sello, json_respuesta = @respuesta, estado = @estado WHERE id = @id",
                     "@sello", sello, "@respuesta", respuesta, "@estado", estado, "@id", r("id"))
        End Using
        If estado = "RECHAZADO" Then MsgBox("Documento " & r("numerodecontrol").ToString & " RECHAZADO" & vbCrLf & vbCrLf & detalle, vbCritical, "DTE rechazado")
        If estado = "CONTINGENCIA" Then MsgBox("No se pudo transmitir el documento " & r("numerodecontrol").ToString & vbCrLf & detalle & vbCrLf & vbCrLf & "Queda en CONTINGENCIA: envíelo desde Contingencia [F8].", vbExclamation, "DTE en contingencia")
    End Sub

    ''' <summary>
    ''' Prints as configured: the quick ticket (imprimiendotkrapido), the 58 mm simple ticket or the
    ''' DTE ticket, whose print button also mails the document when the customer has an e-mail.
    ''' </summary>
    Sub imprimir(ByVal idoperacion As Integer, ByVal tipo As String, ByVal numerodecontrol As String, ByVal correo As String)
        If f_menu.preguntarsiquieroimprimirtkdte = "si" Then
            If MsgBox("Desea imprimir el ticket ?", vbQuestion + vbYesNo) = vbNo Then
                tcodigodebarras.Focus()
                Exit Sub
            End If
        End If
        If f_menu.ticketrapido = "si" Then
            imprimiendotkrapido.idoperacion = idoperacion
            imprimiendotkrapido.Show()
            tcodigodebarras.Focus()
        ElseIf f_menu.pos58 = "si" Then
            f_ticket_simple.idoperacion = idoperacion
            f_ticket_simple.tipodocumento = CInt(Val(tipo))
            f_ticket_simple.correo_destinatario = correo
            f_ticket_simple.llamadodesde = "facturacion"
            f_ticket_simple.numerodecontrol = numerodecontrol
            f_ticket_simple.Show()
        Else
            f_ticketfactura.idoperacion = idoperacion
            f_ticketfactura.tipodocumento = CInt(Val(tipo))
            f_ticketfactura.correo_destinatario = correo
            f_ticketfactura.llamadodesde = "facturacion"
            f_ticketfactura.numerodecontrol = numerodecontrol
            f_ticketfactura.Show()
        End If
    End Sub

    Private Sub bnuevo_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        nuevo()
    End Sub

    ''' <summary>
    ''' Clean screen for the next document, focus on the barcode box.
    ''' </summary>
    Sub nuevo()
        f_menu.gactualizarexistencias.Visible = True
        If f_menu.actualizarexistenciasautomatico = "si" Then
            f_menu.bactualizar.PerformClick()
        End If
        ddatos.Rows.Clear()
        limpiarcliente()
        tidoperaciones.Clear()
        tdocrelacionado.Clear()
        fp_efectivo = 0 : fp_tarjeta = 0 : fp_cheque = 0 : fp_transferencia = 0 : fp_otros = 0 : vuelto = 0
        fp_cheque_ref = "" : fp_transferencia_ref = "" : fp_otros_ref = ""
        tmetodo.SelectedItem = "VENTA"
        restablecertipo()
        sumar()
        tcodigodebarras.Clear()
        tcodigodebarras.Focus()
    End Sub

#End Region

#Region "APOYO DEL GUARDADO"

    ''' <summary>
    ''' Counter column of the branch in cat-002: SUC1..SUC5 use suc1..suc5, any other branch suc1.
    ''' </summary>
    Function columnacorrelativo(ByVal sucursal As String) As String
        Dim n As Integer
        If sucursal.ToUpper.StartsWith("SUC") AndAlso Integer.TryParse(sucursal.Substring(3), n) AndAlso n >= 1 AndAlso n <= 5 Then Return "suc" & n
        Return "suc1"
    End Function

    ''' <summary>
    ''' actividades gives only the description; its code comes from cat-019.
    ''' </summary>
    Sub completaractividad()
        If tactividad.Text.Trim = "" Then Exit Sub
        Dim dt As DataTable = data.consultar("SELECT codigo FROM `cat-019` WHERE valores = @valores LIMIT 1", "@valores", tactividad.Text.Trim)
        If dt.Rows.Count > 0 Then tactividad_codigo.Text = dt.Rows(0)(0).ToString
    End Sub

    ''' <summary>
    ''' Customer of the related credit fiscal, for a credit note typed without one.
    ''' </summary>
    Sub clientedesde(ByVal r As DataRow)
        idcliente = CInt(Val(r("cliente_id").ToString))
        tnombrecliente.Text = r("cliente").ToString : tdui.Text = r("dui").ToString : tnit.Text = r("nit").ToString
        tnrc.Text = r("nrc").ToString : tdireccion.Text = r("direccion").ToString : tcorreo.Text = r("correo").ToString
        tdepartamento.Text = r("depto").ToString : tdepto_codigo.Text = r("depto_codigo").ToString
        tmunicipio.Text = r("municipio").ToString : tmunicipio_codigo.Text = r("municipio_codigo").ToString
        ttelefono.Text = r("telefono").ToString : tactividad.Text = r("actividad").ToString : tactividad_codigo.Text = r("actividad_codigo").ToString
    End Sub

    ''' <summary>
    ''' Purchase cost: with costopromedio "si" the product takes the purchase price, otherwise the
    ''' average of the stock on hand (e1..e10) at its cost and the units bought at this price.
    ''' </summary>
    Sub aplicarcosto(ByVal cn As MySqlConnection, ByVal tr As MySqlTransaction, ByVal cod As String, ByVal cant As Decimal, ByVal p As Decimal, ByVal fecha As String, ByVal fechacount As Integer)
        Dim costo As Decimal = p
        If f_menu.costopromedio <> "si" Then
            Dim t As New DataTable
            Using cmd As New MySqlCommand("SELECT costo, e1+e2+e3+e4+e5+e6+e7+e8+e9+e10 FROM productos WHERE codigo = @codigo", cn, tr)
                cmd.Parameters.AddWithValue("@codigo", cod)
                Using da As New MySqlDataAdapter(cmd)
                    da.Fill(t)
                End Using
            End Using
            If t.Rows.Count = 0 Then Exit Sub
            Dim existencia As Decimal = Math.Max(0D, valor(t.Rows(0)(1)))
            If existencia + cant > 0 Then costo = Math.Round((existencia * valor(t.Rows(0)(0)) + cant * p) / (existencia + cant), 4)
        End If
        ejecutar(cn, tr, "UPDATE productos SET costo = @costo, ultimacompra = @fecha, ultimacompra_count = @fc WHERE codigo = @codigo",
                 "@costo", costo, "@fecha", fecha, "@fc", fechacount, "@codigo", cod)
    End Sub

    Private Function escalar(ByVal cn As MySqlConnection, ByVal tr As MySqlTransaction, ByVal sql As String, ByVal ParamArray parametros() As Object) As Object
        Using cmd As New MySqlCommand(sql, cn, tr)
            For i As Integer = 0 To parametros.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(parametros(i)), parametros(i + 1))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Sub ejecutar(ByVal cn As MySqlConnection, ByVal tr As MySqlTransaction, ByVal sql As String, ByVal ParamArray parametros() As Object)
        Using cmd As New MySqlCommand(sql, cn, tr)
            For i As Integer = 0 To parametros.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(parametros(i)), parametros(i + 1))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' A cell or column value as Decimal: numbers as they are, text in the current culture (or
    ''' with a period), empty as 0.
    ''' </summary>
    Private Function valor(ByVal o As Object) As Decimal
        If o Is Nothing OrElse IsDBNull(o) Then Return 0
        If TypeOf o Is String Then
            Dim d As Decimal
            If Decimal.TryParse(CStr(o), NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return d
            Return CDec(Val(CStr(o)))
        End If
        Return Convert.ToDecimal(o)
    End Function

#End Region

#Region "JSON DTE"

    ''' <summary>
    ''' The unsigned DTE, built the way pruebasdte builds its test documents, from the screen.
    ''' </summary>
    Function crearjson(ByVal tipo As String, ByVal codigogeneracion As String, ByVal numerodecontrol As String, ByVal fecha As Date, ByVal relacionado As DataRow) As JObject
        Dim json As New JObject()
        Dim o As New JObject()
        o("version") = If(tipo = "03" OrElse tipo = "05", 3, 1)
        o("ambiente") = ambiente
        o("tipoDte") = tipo
        o("numeroControl") = numerodecontrol
        o("codigoGeneracion") = codigogeneracion
        o("tipoModelo") = 1
        o("tipoOperacion") = 1
        o("tipoContingencia") = Nothing
        o("motivoContin") = Nothing
        o("fecEmi") = fecha.ToString("yyyy-MM-dd")
        o("horEmi") = fecha.ToString("HH:mm:ss")
        o("tipoMoneda") = "USD"
        json("identificacion") = o

        If relacionado IsNot Nothing Then
            Dim dr As New JObject()
            dr("tipoDocumento") = relacionado("tipodocumento_codigo").ToString
            dr("tipoGeneracion") = 2
            dr("numeroDocumento") = relacionado("codigogeneracion").ToString
            Dim f As Date
            If Not Date.TryParse(relacionado("fecha").ToString, f) Then f = fecha
            dr("fechaEmision") = f.ToString("yyyy-MM-dd")
            json("documentoRelacionado") = New JArray(dr)
        ElseIf tipo <> "14" Then
            json("documentoRelacionado") = Nothing
        End If

        json("emisor") = emisorjson()
        If tipo = "14" Then
            json("sujetoExcluido") = receptorjson(tipo)
        Else
            json("receptor") = receptorjson(tipo)
            json("otrosDocumentos") = Nothing
            json("ventaTercero") = Nothing
        End If

        ' Credit fiscal and credit note carry prices without IVA; the invoice carries them with it.
        Dim sinIva As Boolean = (tipo = "03" OrElse tipo = "05")
        Dim cuerpo As New JArray()
        Dim n As Integer = 0
        For Each fila As DataGridViewRow In ddatos.Rows
            n += 1
            Dim cant As Decimal = valor(fila.Cells(1).Value)
            Dim p As Decimal = valor(fila.Cells(3).Value)
            Dim monto As Decimal = valor(fila.Cells(4).Value)
            Dim tv As String = Convert.ToString(fila.Cells(5).Value)
            Dim gravado As Boolean = (tv <> "EXENTAS" AndAlso tv <> "NO SUJETAS")
            Dim item As New JObject()
            item("numItem") = n
            item("tipoItem") = 1
            If tipo = "14" Then
                item("cantidad") = cant
                item("codigo") = Convert.ToString(fila.Cells(0).Value)
                item("uniMedida") = 59
                item("descripcion") = Convert.ToString(fila.Cells(2).Value)
                item("precioUni") = p
                item("montoDescu") = 0
                item("compra") = monto
            Else
                If gravado AndAlso sinIva Then
                    p = Math.Round(p / 1.13D, 6)
                    monto = Math.Round(monto / 1.13D, 2)
                End If
                item("numeroDocumento") = If(relacionado Is Nothing, Nothing, relacionado("codigogeneracion").ToString)
                item("cantidad") = cant
                item("codigo") = Convert.ToString(fila.Cells(0).Value)
                item("codTributo") = Nothing
                item("uniMedida") = 59
                item("descripcion") = Convert.ToString(fila.Cells(2).Value)
                item("precioUni") = p
                item("montoDescu") = 0
                item("ventaNoSuj") = If(tv = "NO SUJETAS", monto, 0D)
                item("ventaExenta") = If(tv = "EXENTAS", monto, 0D)
                item("ventaGravada") = If(gravado, monto, 0D)
                item("tributos") = If(gravado AndAlso tipo <> "11", New JArray(CObj("20")), Nothing)
                item("psv") = 0
                item("noGravado") = 0
                If tipo = "01" Then item("ivaItem") = If(gravado, Math.Round(monto / 1.13D * 0.13D, 2), 0D)
            End If
            cuerpo.Add(item)
        Next
        json("cuerpoDocumento") = cuerpo

        Dim pagos As New JArray()
        For Each pago In {New Object() {"01", fp_efectivo, ""}, New Object() {"02", fp_tarjeta, ""}, New Object() {"04", fp_cheque, fp_cheque_ref},
                          New Object() {"05", fp_transferencia, fp_transferencia_ref}, New Object() {"99", fp_otros, fp_otros_ref}}
            If CDec(pago(1)) > 0 Then
                Dim pj As New JObject()
                pj("codigo") = CStr(pago(0))
                pj("montoPago") = CDec(pago(1))
                pj("referencia") = If(CStr(pago(2)) = "", Nothing, CStr(pago(2)))
                pj("plazo") = Nothing
                pj("periodo") = Nothing
                pagos.Add(pj)
            End If
        Next

        ' A payment short of the total leaves the rest owed: credit (2) instead of cash (1).
        Dim condicion As Integer = If(fp_efectivo + fp_tarjeta + fp_cheque + fp_transferencia + fp_otros < totalapagar, 2, 1)
        Dim r As New JObject()
        If tipo = "14" Then
            r("totalCompra") = totalapagar
            r("descu") = 0
            r("totalDescu") = 0
            r("subTotal") = totalapagar
            r("ivaRete1") = 0
            r("reteRenta") = 0
            r("totalPagar") = totalapagar
            r("totalLetras") = letras(totalapagar)
            r("condicionOperacion") = condicion
            r("pagos") = If(pagos.Count > 0, pagos, Nothing)
            r("observaciones") = Nothing
        Else
            Dim gravada As Decimal = If(sinIva, ventas_afectas - iva, ventas_afectas)
            Dim subtotal As Decimal = gravada + ventas_exentas + ventas_nosujetas
            r("totalNoSuj") = ventas_nosujetas
            r("totalExenta") = ventas_exentas
            r("totalGravada") = gravada
            r("subTotalVentas") = subtotal
            r("descuNoSuj") = 0
            r("descuExenta") = 0
            r("descuGravada") = 0
            r("porcentajeDescuento") = 0
            r("totalDescu") = 0
            If iva > 0 Then
                Dim tributo As New JObject()
                tributo("codigo") = "20"
                tributo("descripcion") = "Impuesto al Valor Agregado 13%"
                tributo("valor") = iva
                r("tributos") = New JArray(tributo)
            Else
                r("tributos") = Nothing
            End If
            r("subTotal") = subtotal
            r("ivaRete1") = 0
            r("reteRenta") = 0
            r("montoTotalOperacion") = totalapagar
            r("totalNoGravado") = 0
            r("totalPagar") = totalapagar
            r("totalLetras") = letras(totalapagar)
            If tipo = "01" Then r("totalIva") = iva
            r("saldoFavor") = 0
            r("condicionOperacion") = condicion
            r("pagos") = If(pagos.Count > 0, pagos, Nothing)
            r("numPagoElectronico") = Nothing
        End If
        json("resumen") = r
        If tipo <> "14" Then json("extension") = Nothing
        json("apendice") = Nothing
        Return json
    End Function

    Private Function emisorjson() As JObject
        Dim dt As DataTable = data.consultar("Select * from datosgenerales")
        If dt.Rows.Count = 0 Then Throw New Exception("No existe datosgenerales.")
        Dim r As DataRow = dt.Rows(0)
        Dim o As New JObject()
        o("nit") = r(4).ToString.Replace("-", "")
        o("nrc") = r(5).ToString.Replace("-", "")
        o("nombre") = r(1).ToString
        o("codActividad") = r(7).ToString
        o("descActividad") = r(8).ToString
        o("nombreComercial") = r(2).ToString
        o("tipoEstablecimiento") = r(9).ToString
        Dim dir As New JObject()
        dir("departamento") = r(11).ToString
        dir("municipio") = r(13).ToString
        dir("complemento") = r(19).ToString
        o("direccion") = dir
        o("telefono") = r(6).ToString
        o("correo") = r(15).ToString
        Return o
    End Function

    Private Function receptorjson(ByVal tipo As String) As JObject
        Dim o As New JObject()
        Dim dui As String = tdui.Text.Trim, nit As String = tnit.Text.Trim.Replace("-", "")
        Select Case tipo
            Case "03", "05"
                o("nit") = nit
                o("nrc") = tnrc.Text.Trim.Replace("-", "")
                o("nombre") = tnombrecliente.Text.Trim
                o("codActividad") = nulo(tactividad_codigo.Text)
                o("descActividad") = nulo(tactividad.Text)
                o("nombreComercial") = Nothing
            Case Else
                o("tipoDocumento") = If(dui <> "", "13", If(nit <> "", "36", Nothing))
                o("numDocumento") = nulo(If(dui <> "", dui, nit))
                o("nombre") = nulo(tnombrecliente.Text)
                If tipo = "11" Then
                    o("nombreComercial") = Nothing
                    o("codPais") = nulo(tcodigopais.Text)
                    o("nombrePais") = nulo(tpais.Text)
                    o("complemento") = nulo(tdireccion.Text)
                    o("tipoPersona") = 1
                    o("descActividad") = nulo(tactividad.Text)
                Else
                    If tipo = "01" Then o("nrc") = nulo(tnrc.Text)
                    o("codActividad") = nulo(tactividad_codigo.Text)
                    o("descActividad") = nulo(tactividad.Text)
                End If
        End Select
        If tipo <> "11" Then
            If tdepto_codigo.Text.Trim <> "" AndAlso tmunicipio_codigo.Text.Trim <> "" Then
                Dim dir As New JObject()
                dir("departamento") = tdepto_codigo.Text.Trim
                dir("municipio") = tmunicipio_codigo.Text.Trim
                dir("complemento") = tdireccion.Text.Trim
                o("direccion") = dir
            Else
                o("direccion") = Nothing
            End If
        End If
        o("telefono") = nulo(ttelefono.Text)
        o("correo") = nulo(tcorreo.Text)
        Return o
    End Function

    Private Function nulo(ByVal texto As String) As JToken
        If texto Is Nothing OrElse texto.Trim = "" Then Return JValue.CreateNull()
        Return New JValue(texto.Trim)
    End Function

    ''' <summary>
    ''' Amount in words, as totalLetras: 4.52 gives "CUATRO DOLARES CON CINCUENTA Y DOS CENTAVOS".
    ''' </summary>
    Public Function letras(ByVal valor As Decimal) As String
        Dim enteros As Long = CLng(Math.Floor(valor))
        Dim centavos As Integer = CInt(Math.Round((valor - enteros) * 100))
        If centavos = 100 Then enteros += 1 : centavos = 0
        Dim texto As String = If(enteros = 1, "UN DOLAR", enletras(enteros) & " DOLARES")
        If centavos > 0 Then texto &= " CON " & If(centavos = 1, "UN CENTAVO", enletras(centavos) & " CENTAVOS")
        Return texto
    End Function

    Private Function enletras(ByVal n As Long) As String
        Dim unidades() As String = {"CERO", "UNO", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE", "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE",
                                    "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE", "VEINTE", "VEINTIUNO", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO",
                                    "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
        Dim decenas() As String = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
        Dim centenas() As String = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS", "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}
        If n < 30 Then Return unidades(CInt(n))
        If n < 100 Then Return decenas(CInt(n \ 10)) & If(n Mod 10 > 0, " Y " & unidades(CInt(n Mod 10)), "")
        If n = 100 Then Return "CIEN"
        If n < 1000 Then Return centenas(CInt(n \ 100)) & If(n Mod 100 > 0, " " & enletras(n Mod 100), "")
        If n < 1000000 Then Return If(n \ 1000 = 1, "MIL", enletras(n \ 1000).Replace("UNO", "UN") & " MIL") & If(n Mod 1000 > 0, " " & enletras(n Mod 1000), "")
        Return If(n \ 1000000 = 1, "UN MILLON", enletras(n \ 1000000).Replace("UNO", "UN") & " MILLONES") & If(n Mod 1000000 > 0, " " & enletras(n Mod 1000000), "")
    End Function

#End Region

End Class
