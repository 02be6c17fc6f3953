' Windows form that issues a chosen number of test tax documents of type codes 01, 03, 05 or 14 in
' one run and logs each outcome in a grid. For each repetition, the click handler builds a
' document JObject through CrearJsonDte and its helpers. It sends the compact JSON to a local
' signing service, posts the signed text to the reception API, and records the reply in
' documentosemitidos. Configuration fields are loaded once at form load, while the type combo
' handler sets the description and unit price that every builder and GuardarDocumento read. The
' control-number sequence lives in column suc1 of `cat-002`: it is read as suc1 + 1 before sending
' and is written back only after a reply carrying a non-empty selloRecibido.
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Globalization

Public Class pruebasdte

    ''' <summary>
    ''' Shared data access object; every query and insert in the form goes through its consultar and
    ''' ejecutarcomandoOledb methods.
    ''' </summary>
    Dim data As New conexion

    ''' <summary>
    ''' Filled by CargarConfiguracion. ambiente is copied into each identificacion block and
    ''' envelope, and it selects which of the two reception URLs EnviarDocumento uses.
    ''' </summary>
    Dim ambiente As String = ""
    ''' <summary>
    ''' token is sent as the Bearer value in EnviarDocumento; nitEmisor and clavePrivada go into the
    ''' body sent to the signer.
    ''' </summary>
    Dim token As String = ""
    Dim nitEmisor As String = ""
    Dim clavePrivada As String = ""

    ''' <summary>
    ''' Test line values. cantidadPrueba never changes, while precioPrueba and descripcionPrueba are
    ''' overwritten by cbTipoDte_SelectedIndexChanged and read for every document of a run.
    ''' </summary>
    Dim cantidadPrueba As Decimal = 1
    Dim precioPrueba As Decimal = 1.13D
    Dim descripcionPrueba As String = "SERVICIO DE PRUEBA MASIVA DTE"

#Region "CARGA INICIAL"

    ''' <summary>
    ''' Configuration must be loaded before any document is built. Binding the type combo can
    ''' already raise SelectedIndexChanged, which sets the price and description.
    ''' </summary>
    Private Sub pruebasdte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Pruebas DTE - Masivo Independiente"
        Me.WindowState = FormWindowState.Maximized

        ' tIdCliente only carries the id set by bCargarClienteCF_Click; it stays hidden and is
        ' checked by the mass-issue validation for type 03.
        tIdCliente.Visible = False
        tIdOperacionNC.Enabled = False
        bCargarClienteCF.Enabled = False

        CargarConfiguracion()
        CargarTiposDte()

        ' Caps a run at 500 documents, each one a full build, sign, send and save round trip.
        nRepeticiones.Minimum = 1
        nRepeticiones.Maximum = 500
        nRepeticiones.Value = 1

        barra.Minimum = 0
        barra.Value = 0

        ' These five columns match the five values each loop iteration passes to dlog.Rows.Add.
        dlog.Columns.Clear()
        dlog.Columns.Add("n", "N°")
        dlog.Columns.Add("tipo", "Tipo")
        dlog.Columns.Add("codigo", "Código generación")
        dlog.Columns.Add("estado", "Estado")
        dlog.Columns.Add("detalle", "Detalle Hacienda / Error")

        dlog.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dlog.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        dlog.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        lestado.Text = "Listo"
    End Sub

    Friend Sub CargarConfiguracion()
        ' Columns are read by position from the first row only, so reordering datosgenerales
        ' changes which value lands in each field.
        Dim dt As DataTable = data.consultar("SELECT * FROM datosgenerales LIMIT 1")

        ' With no row, the fields keep their empty defaults; Emisor then throws on the same empty
        ' table for every document, so each document of a run ends as an ERROR row.
        If dt.Rows.Count = 0 Then
            MsgBox("No existe configuración en datosgenerales.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ambiente = dt.Rows(0)(20).ToString()
        token = dt.Rows(0)(21).ToString()
        nitEmisor = dt.Rows(0)(4).ToString()
        clavePrivada = dt.Rows(0)(24).ToString()
    End Sub

    Private Sub CargarTiposDte()
        Try
            Dim sql As String = ""
            sql += "SELECT codigo, valores "
            sql += "FROM `cat-002` "
            sql += "WHERE TRIM(codigo) IN ('01','03','05','14') "
            sql += "ORDER BY codigo"

            Dim dt As DataTable = data.consultar(sql)

            ' Clearing the binding first means a failed or empty reload leaves the combo empty
            ' rather than showing the previous list.
            cbTipoDte.DataSource = Nothing

            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                MsgBox("No se encontraron tipos de DTE.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The four codes queried here are the only ones CrearJsonDte builds; any other code
            ' would throw "Tipo DTE no soportado." for each document.
            cbTipoDte.DataSource = dt
            cbTipoDte.DisplayMember = "valores"
            cbTipoDte.ValueMember = "codigo"

        Catch ex As Exception
            MsgBox("Error al cargar tipos DTE: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

#Region "CONTROLES"

    ''' <summary>
    ''' Resets the type-specific controls, then enables only those the chosen type needs. For
    ''' example, "14" sets the price to 1.00, so JsonSujetoExcluido totals 1 * 1.00 = 1.00. A value
    ''' matching none of the four codes leaves only the resets applied.
    ''' </summary>
    Private Sub cbTipoDte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoDte.SelectedIndexChanged
        If cbTipoDte.SelectedValue Is Nothing Then Exit Sub

        Dim tipo As String = cbTipoDte.SelectedValue.ToString()

        bCargarClienteCF.Enabled = False
        tIdOperacionNC.Enabled = False

        tNombreCliente.Enabled = True
        tDuiNit.Enabled = True

        Select Case tipo
            Case "01"
                descripcionPrueba = "PRUEBA FACTURA CONSUMIDOR FINAL"
                precioPrueba = 1.13D

            Case "03"
                descripcionPrueba = "PRUEBA CREDITO FISCAL"
                precioPrueba = 1.13D
                bCargarClienteCF.Enabled = True

            Case "14"
                descripcionPrueba = "PRUEBA SUJETO EXCLUIDO"
                precioPrueba = 1D

            ' Credit notes take their receptor from the related document in
            ' ReceptorDesdeDocumento, so the name and ID boxes are disabled. Their current text is
            ' still what GuardarDocumento stores.
            Case "05"
                descripcionPrueba = "PRUEBA NOTA DE CREDITO"
                precioPrueba = 1.13D
                tIdOperacionNC.Enabled = True
                tNombreCliente.Enabled = False
                tDuiNit.Enabled = False

        End Select
    End Sub

    Private Sub bCargarClienteCF_Click(sender As Object, e As EventArgs) Handles bCargarClienteCF.Click
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both exit at the
        ' next check.
        Dim id As String = InputBox("Ingrese ID del cliente registrado:", "Cliente CF", "")

        If id.Trim = "" Then Exit Sub

        Dim sql As String = ""
        sql += "SELECT * FROM clientes "
        ' LimpiarSql doubles quotes and backslashes in the typed id before it is embedded in the
        ' query text.
        sql += "WHERE id='" & LimpiarSql(id) & "' "

        Dim dt As DataTable = data.consultar(sql)

        If dt.Rows.Count = 0 Then
            MsgBox("Cliente no encontrado.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The id feeds ReceptorClienteRegistrado through tIdCliente; the name and NIT boxes feed
        ' GuardarDocumento.
        tIdCliente.Text = dt.Rows(0)("id").ToString()
        tNombreCliente.Text = dt.Rows(0)("nombre").ToString()
        tDuiNit.Text = dt.Rows(0)("nit").ToString()

        MsgBox("Cliente cargado correctamente.", MsgBoxStyle.Information)
    End Sub

#End Region

#Region "PROCESO MASIVO"

    ''' <summary>
    ''' Runs the whole batch on the UI thread. It validates per type, then wraps each document in
    ''' its own Try so a failure is logged in the grid and the loop moves on to the next document.
    ''' </summary>
    Private Sub bFacturarMasivo_Click(sender As Object, e As EventArgs) Handles bFacturarMasivo.Click
        If cbTipoDte.SelectedValue Is Nothing Then
            MsgBox("Seleccione tipo de documento.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim tipo As String = cbTipoDte.SelectedValue.ToString()

        ' Type 03 needs a client loaded through bCargarClienteCF, type 05 needs a related
        ' operation id, and types 01 and 14 need a typed name.
        If tipo = "03" AndAlso tIdCliente.Text.Trim = "" Then
            MsgBox("Para Crédito Fiscal debe cargar un cliente registrado.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If tipo = "05" AndAlso tIdOperacionNC.Text.Trim = "" Then
            MsgBox("Para Nota de Crédito debe ingresar el ID operación relacionado.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If tipo <> "03" AndAlso tipo <> "05" Then
            If tNombreCliente.Text.Trim = "" Then
                MsgBox("Ingrese el nombre del cliente.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        Dim cantidadDocs As Integer = CInt(nRepeticiones.Value)
        barra.Maximum = cantidadDocs
        barra.Value = 0
        dlog.Rows.Clear()
        ' Application.DoEvents inside the loop processes clicks, so disabling the button and combo
        ' keeps a second run or a type change from starting mid-batch.
        bFacturarMasivo.Enabled = False
        cbTipoDte.Enabled = False

        For n As Integer = 1 To cantidadDocs
            Dim codigoGeneracion As String = ""

            Try
                ' A fresh uppercase GUID is created per document and assigned first, so a later
                ' failure still shows the code in the ERROR row.
                codigoGeneracion = Guid.NewGuid().ToString().ToUpper()
                ' The control number is suc1 + 1. Because suc1 only advances after a sealed reply,
                ' a rejected or failed document leaves the next one with the same number.
                Dim numeroControl As String = CrearNumeroControl(tipo)
                Dim json As JObject = CrearJsonDte(tipo, codigoGeneracion, numeroControl, n)
                Dim jsonTexto As String = json.ToString(Newtonsoft.Json.Formatting.None)
                ' The signer receives the compact unsigned JSON; the text it returns is what gets
                ' sent, while jsonTexto is what GuardarDocumento stores.
                Dim jsonFirmado As String = FirmarDocumento(jsonTexto)
                Dim respuesta As String = EnviarDocumento(tipo, codigoGeneracion, jsonFirmado)
                Dim estadoMh As String = ""
                Dim detalleMh As String = ""

                ' The reply is parsed here for the grid and parsed again inside GuardarDocumento
                ' for the database row.
                ObtenerDetalleRespuesta(respuesta, estadoMh, detalleMh)
                ' Reached only when signing and sending did not throw. Rejections still arrive as
                ' text from EnviarDocumento, so rejected documents are saved too.
                GuardarDocumento(tipo, codigoGeneracion, numeroControl, jsonTexto, jsonFirmado, respuesta)

                dlog.Rows.Add(n, tipo, codigoGeneracion, estadoMh, detalleMh)

            Catch ex As Exception
                ' Any exception from building, signing, sending or saving ends here, and the run
                ' continues with n + 1.
                dlog.Rows.Add(n, tipo, codigoGeneracion, "ERROR", ex.Message)

            End Try

            ' barra.Maximum equals cantidadDocs, so n stays within the bar's range.
            barra.Value = n
            lestado.Text = "Procesando " & n & " de " & cantidadDocs
            Application.DoEvents()
        Next

        bFacturarMasivo.Enabled = True
        cbTipoDte.Enabled = True
        lestado.Text = "Finalizado"
        MsgBox("Proceso finalizado.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Turns a reply into a status and a one-line detail. For example,
    ''' {"estado":"E","descripcionMsg":"X","observaciones":"Y"} gives estado E and detalle "X | Y".
    ''' A non-empty selloRecibido instead becomes the whole detail.
    ''' </summary>
    Friend Sub ObtenerDetalleRespuesta(respuestaMh As String, ByRef estado As String, ByRef detalle As String)
        estado = ""
        detalle = ""

        Try
            Dim obj As JObject = JObject.Parse(respuestaMh)

            If obj("estado") IsNot Nothing Then
                estado = obj("estado").ToString()
            End If

            If obj("selloRecibido") IsNot Nothing Then
                If obj("selloRecibido").ToString() <> "" Then
                    detalle = obj("selloRecibido").ToString()
                    ' The early exit keeps the estado read above and skips the message fields.
                    Exit Sub
                End If
            End If

            If obj("descripcionMsg") IsNot Nothing Then
                detalle &= obj("descripcionMsg").ToString()
            End If

            ' The separator is added even when descripcionMsg was absent, which yields " | Y".
            If obj("observaciones") IsNot Nothing Then
                detalle &= " | " & obj("observaciones").ToString()
            End If

            ' Parsable JSON without any of these keys falls back to the raw reply, so the detail
            ' is not left empty.
            If detalle.Trim = "" Then
                detalle = respuestaMh
            End If

            If estado.Trim = "" Then
                estado = "RESPUESTA"
            End If

        Catch ex As Exception
            ' Non-JSON or empty replies land here; the raw text is preferred, and the parser
            ' message is used only when the reply is blank or Nothing.
            estado = "ERROR RESPUESTA"

            If Not (respuestaMh Is Nothing OrElse respuestaMh.Trim = "") Then
                detalle = respuestaMh
            Else
                detalle = ex.Message
            End If
        End Try
    End Sub

#End Region

#Region "NUMERACIÓN"

    ''' <summary>
    ''' Builds "DTE-&lt;tipo&gt;-M001P001-&lt;15-digit number&gt;". For example, tipo "01" with suc1
    ''' = 41 gives DTE-01-M001P001-000000000000042.
    ''' </summary>
    Private Function CrearNumeroControl(tipo As String) As String
        Dim motivo As String = "M001"
        Dim local As String = "P001"

        Dim correlativo As Integer = ObtenerCorrelativo(tipo)

        Return "DTE-" & tipo & "-" & motivo & local & "-" & correlativo.ToString("000000000000000")
    End Function

    ''' <summary>
    ''' Returns the stored suc1 plus one without writing it back. Val turns an empty or non-numeric
    ''' value into 0, so the result is 1 then, as it is when the type row is missing.
    ''' </summary>
    Private Function ObtenerCorrelativo(tipo As String) As Integer
        Dim sql As String = ""
        sql += "SELECT suc1 FROM `cat-002` "
        sql += "WHERE codigo='" & LimpiarSql(tipo) & "' LIMIT 1"

        Dim dt As DataTable = data.consultar(sql)

        If dt.Rows.Count = 0 Then Return 1

        Dim actual As Integer = CInt(Val(dt.Rows(0)("suc1").ToString()))
        Return actual + 1
    End Function

    ''' <summary>
    ''' Stores suc1 + 1 as the new suc1. For example, 41 becomes 42, the number CrearNumeroControl
    ''' gave the document just sealed when nothing else changed suc1 meanwhile.
    ''' </summary>
    Private Sub ActualizarCorrelativo(tipo As String)
        Dim correlativo As Integer = ObtenerCorrelativo(tipo)

        data.ejecutarcomandoOledb("UPDATE `cat-002` SET suc1='" & correlativo & "' WHERE codigo='" & LimpiarSql(tipo) & "'")
    End Sub

#End Region

#Region "JSON DTE"

    ''' <summary>
    ''' The version each builder passes to Identificacion matches the version EnviarDocumento puts
    ''' in the envelope: 1 for 01 and 14, 3 for 03 and 05.
    ''' </summary>
    Private Function CrearJsonDte(tipo As String, codigoGeneracion As String, numeroControl As String, n As Integer) As JObject
        Select Case tipo
            Case "01"
                Return JsonFactura(tipo, codigoGeneracion, numeroControl, n)
            Case "03"
                Return JsonCreditoFiscal(tipo, codigoGeneracion, numeroControl, n)
            Case "14"
                Return JsonSujetoExcluido(tipo, codigoGeneracion, numeroControl, n)
            Case "05"
                Return JsonNotaCredito(tipo, codigoGeneracion, numeroControl, n)
            Case Else
                Throw New Exception("Tipo DTE no soportado.")
        End Select
    End Function

    Private Function JsonFactura(tipo As String, codigoGeneracion As String, numeroControl As String, n As Integer) As JObject
        ' Treats the price as VAT-inclusive. With the defaults, 1 * 1.13 = 1.13, iva = round(1.13
        ' / 1.13 * 0.13, 2) = 0.13, and gravada = 1.13 - 0.13 = 1.00.
        Dim totalCompra As Decimal = cantidadPrueba * precioPrueba
        Dim iva As Decimal = Math.Round((totalCompra / 1.13D) * 0.13D, 2)
        Dim grav As Decimal = Math.Round(totalCompra - iva, 2)

        Dim json As New JObject()
        json("identificacion") = Identificacion(tipo, codigoGeneracion, numeroControl, 1)
        json("documentoRelacionado") = Nothing
        json("emisor") = Emisor()
        json("receptor") = ReceptorBasico()
        json("otrosDocumentos") = Nothing
        json("ventaTercero") = Nothing

        Dim detalleArray As New JArray()
        ' One detail line per document; appending the run index n to the description tells the
        ' documents of a run apart.
        detalleArray.Add(ItemDetalle(1, descripcionPrueba & " #" & n, cantidadPrueba, precioPrueba, grav, iva))

        json("cuerpoDocumento") = detalleArray
        json("resumen") = Resumen(totalCompra, grav, iva)
        json("extension") = Nothing
        json("apendice") = Nothing

        Return json
    End Function

    ''' <summary>
    ''' Uses the same amounts as JsonFactura, but with version 3 and a receptor re-read from
    ''' clientes for every document.
    ''' </summary>
    Private Function JsonCreditoFiscal(tipo As String, codigoGeneracion As String, numeroControl As String, n As Integer) As JObject
        Dim totalCompra As Decimal = cantidadPrueba * precioPrueba
        Dim iva As Decimal = Math.Round((totalCompra / 1.13D) * 0.13D, 2)
        Dim grav As Decimal = Math.Round(totalCompra - iva, 2)

        Dim json As New JObject()
        json("identificacion") = Identificacion(tipo, codigoGeneracion, numeroControl, 3)
        json("documentoRelacionado") = Nothing
        json("emisor") = Emisor()
        json("receptor") = ReceptorClienteRegistrado()
        json("otrosDocumentos") = Nothing
        json("ventaTercero") = Nothing

        Dim detalleArray As New JArray()
        detalleArray.Add(ItemDetalle(1, descripcionPrueba & " #" & n, cantidadPrueba, precioPrueba, grav, iva))

        json("cuerpoDocumento") = detalleArray
        json("resumen") = Resumen(totalCompra, grav, iva)
        json("extension") = Nothing
        json("apendice") = Nothing

        Return json
    End Function

    ''' <summary>
    ''' No VAT split is made here. With price 1.00, the line total, subtotal and total to pay are
    ''' all 1 * 1.00 = 1.00; totalLetras is fixed text and is not derived from the total.
    ''' </summary>
    Private Function JsonSujetoExcluido(tipo As String, codigoGeneracion As String, numeroControl As String, n As Integer) As JObject
        Dim json As New JObject()
        Dim total As Decimal = cantidadPrueba * precioPrueba
        json("identificacion") = Identificacion(tipo, codigoGeneracion, numeroControl, 1)
        json("emisor") = Emisor()
        ' The receptor built from the name and DUI/NIT boxes is placed under sujetoExcluido
        ' instead of receptor.
        json("sujetoExcluido") = ReceptorBasico()

        Dim detalleArray As New JArray()
        Dim item As New JObject()
        item("numItem") = 1
        item("tipoItem") = 2
        item("cantidad") = cantidadPrueba
        item("codigo") = "PRUEBA"
        item("uniMedida") = 59
        item("descripcion") = descripcionPrueba & " #" & n
        item("precioUni") = precioPrueba
        item("montoDescu") = 0
        item("compra") = total
        detalleArray.Add(item)

        json("cuerpoDocumento") = detalleArray

        Dim resumenObj As New JObject()
        resumenObj("totalCompra") = total
        resumenObj("descu") = 0
        resumenObj("totalDescu") = 0
        resumenObj("subTotal") = total
        resumenObj("ivaRete1") = 0
        resumenObj("reteRenta") = 0
        resumenObj("totalPagar") = total
        resumenObj("totalLetras") = "UN DOLAR"
        resumenObj("condicionOperacion") = 1

        json("resumen") = resumenObj
        json("apendice") = Nothing

        Return json
    End Function

    ''' <summary>
    ''' Looks up the related document by idoperacion on every iteration. A missing row throws, which
    ''' the loop logs as an ERROR row for that document.
    ''' </summary>
    Private Function JsonNotaCredito(tipo As String, codigoGeneracion As String, numeroControl As String, n As Integer) As JObject
        Dim sql As String = ""
        sql += "SELECT * FROM documentosemitidos "
        sql += "WHERE idoperacion='" & LimpiarSql(tIdOperacionNC.Text.Trim) & "' "
        sql += "LIMIT 1"

        Dim dt As DataTable = data.consultar(sql)

        If dt.Rows.Count = 0 Then
            Throw New Exception("No se encontró el documento relacionado.")
        End If

        Dim r As DataRow = dt.Rows(0)
        Dim totalCompra As Decimal = cantidadPrueba * precioPrueba
        Dim iva As Decimal = Math.Round((totalCompra / 1.13D) * 0.13D, 2)
        Dim grav As Decimal = Math.Round(totalCompra - iva, 2)

        Dim json As New JObject()
        json("identificacion") = Identificacion(tipo, codigoGeneracion, numeroControl, 3)

        Dim docRel As New JArray()
        Dim dr As New JObject()
        ' The related document is declared as type "03" with tipoGeneracion 2 and is referenced by
        ' its stored codigogeneracion.
        dr("tipoDocumento") = "03"
        dr("tipoGeneracion") = 2
        dr("numeroDocumento") = r("codigogeneracion").ToString()
        ' A null or unparsable fecha makes CDate throw, which fails that document.
        dr("fechaEmision") = CDate(r("fecha")).ToString("yyyy-MM-dd")
        docRel.Add(dr)

        json("documentoRelacionado") = docRel
        json("emisor") = Emisor()
        json("receptor") = ReceptorDesdeDocumento(r)

        Dim detalleArray As New JArray()
        detalleArray.Add(ItemDetalle(1, descripcionPrueba & " #" & n, cantidadPrueba, precioPrueba, grav, iva))

        json("cuerpoDocumento") = detalleArray
        json("resumen") = Resumen(totalCompra, grav, iva)
        json("extension") = Nothing
        json("apendice") = Nothing

        Return json
    End Function

    ''' <summary>
    ''' The caller chooses the version. Date and time are taken from the local clock at build time,
    ''' and the contingency fields are JSON null.
    ''' </summary>
    Private Function Identificacion(tipo As String, codigoGeneracion As String, numeroControl As String, version As Integer) As JObject
        Dim o As New JObject()

        o("version") = version
        o("ambiente") = ambiente
        o("tipoDte") = tipo
        o("numeroControl") = numeroControl
        o("codigoGeneracion") = codigoGeneracion
        o("tipoModelo") = 1
        o("tipoOperacion") = 1
        o("tipoContingencia") = Nothing
        o("motivoContin") = Nothing
        o("fecEmi") = Date.Now.ToString("yyyy-MM-dd")
        o("horEmi") = Date.Now.ToString("HH:mm:ss")
        o("tipoMoneda") = "USD"

        Return o
    End Function

    ''' <summary>
    ''' Queries datosgenerales again for every document by column position; nit comes from column 4,
    ''' the same column CargarConfiguracion reads into nitEmisor for the signer.
    ''' </summary>
    Private Function Emisor() As JObject
        Dim dt As DataTable = data.consultar("SELECT * FROM datosgenerales LIMIT 1")

        If dt.Rows.Count = 0 Then
            Throw New Exception("No existe datosgenerales.")
        End If

        Dim r As DataRow = dt.Rows(0)
        Dim emisorObj As New JObject()

        emisorObj("nit") = r(4).ToString()
        emisorObj("nrc") = r(5).ToString()
        emisorObj("nombre") = r(1).ToString()
        emisorObj("codActividad") = r(7).ToString()
        emisorObj("descActividad") = r(8).ToString()
        emisorObj("nombreComercial") = r(2).ToString()
        emisorObj("tipoEstablecimiento") = r(9).ToString()
        emisorObj("telefono") = r(6).ToString()
        emisorObj("correo") = r(15).ToString()

        Dim dir As New JObject()
        dir("departamento") = r(11).ToString()
        dir("municipio") = r(13).ToString()
        dir("complemento") = r(19).ToString()
        emisorObj("direccion") = dir

        Return emisorObj
    End Function

    ''' <summary>
    ''' Builds the receptor for types 01 and 14 from the two text boxes, with a fixed tipoDocumento
    ''' and a fixed address block; the unused fields are written as JSON null.
    ''' </summary>
    Private Function ReceptorBasico() As JObject
        Dim receptor As New JObject()
        receptor("tipoDocumento") = "13"
        receptor("numDocumento") = tDuiNit.Text.Trim
        receptor("nrc") = Nothing
        receptor("nombre") = tNombreCliente.Text.Trim
        receptor("codActividad") = Nothing
        receptor("descActividad") = Nothing
        receptor("telefono") = Nothing
        receptor("correo") = Nothing

        Dim dir As New JObject()
        dir("departamento") = "06"
        dir("municipio") = "14"
        dir("complemento") = "NO ESPECIFICADO"
        receptor("direccion") = dir

        Return receptor
    End Function

    ''' <summary>
    ''' Relies on tIdCliente having been set by bCargarClienteCF_Click; if that client row is gone,
    ''' this throws for each document.
    ''' </summary>
    Private Function ReceptorClienteRegistrado() As JObject
        Dim sql As String = ""
        sql += "SELECT * FROM clientes "
        sql += "WHERE id='" & LimpiarSql(tIdCliente.Text) & "' LIMIT 1"

        Dim dt As DataTable = data.consultar(sql)

        If dt.Rows.Count = 0 Then
            Throw New Exception("Cliente no encontrado.")
        End If

        Dim r As DataRow = dt.Rows(0)
        Dim receptor As New JObject()

        receptor("nit") = r("nit").ToString()
        receptor("nrc") = r("nrc").ToString()
        receptor("nombre") = r("nombre").ToString()
        receptor("codActividad") = r("codigo_actividad").ToString()
        receptor("descActividad") = r("actividad").ToString()
        receptor("telefono") = r("telefono").ToString()
        receptor("correo") = r("correo").ToString()

        Dim dir As New JObject()
        dir("departamento") = r("depto_codigo").ToString()
        dir("municipio") = r("ciudad_codigo").ToString()
        dir("complemento") = r("direccion").ToString()

        receptor("direccion") = dir

        Return receptor
    End Function

    ''' <summary>
    ''' Maps columns of the documentosemitidos row found by JsonNotaCredito onto the receptor
    ''' fields.
    ''' </summary>
    Private Function ReceptorDesdeDocumento(r As DataRow) As JObject
        Dim receptor As New JObject()

        receptor("nit") = r("nit").ToString()
        receptor("nrc") = r("nrc").ToString()
        receptor("nombre") = r("cliente").ToString()
        receptor("codActividad") = r("actividad_codigo").ToString()
        receptor("descActividad") = r("actividad").ToString()
        receptor("telefono") = r("telefono").ToString()
        receptor("correo") = r("correo").ToString()

        Dim dir As New JObject()
        dir("departamento") = r("depto_codigo").ToString()
        dir("municipio") = r("municipio_codigo").ToString()
        dir("complemento") = r("direccion").ToString()

        receptor("direccion") = dir

        Return receptor
    End Function

    ''' <summary>
    ''' The caller passes the VAT-inclusive unit price plus the already split gravada and iva; this
    ''' method does no arithmetic of its own.
    ''' </summary>
    Private Function ItemDetalle(num As Integer, descripcion As String, cantidad As Decimal, precioConIva As Decimal, gravada As Decimal, iva As Decimal) As JObject
        Dim item As New JObject()
        item("numItem") = num
        item("tipoItem") = 2
        item("numeroDocumento") = Nothing
        item("cantidad") = cantidad
        item("codigo") = "PRUEBA"
        item("codTributo") = Nothing
        item("uniMedida") = 59
        item("descripcion") = descripcion
        item("precioUni") = precioConIva
        item("montoDescu") = 0
        item("ventaNoSuj") = 0
        item("ventaExenta") = 0
        item("ventaGravada") = gravada
        ' Produces the one-element array ["20"], the same code Resumen pairs with the 13% VAT
        ' description.
        item("tributos") = New JArray(CObj("20"))
        item("psv") = 0
        item("noGravado") = 0
        item("ivaItem") = iva

        Return item
    End Function
    ''' <summary>
    ''' Used by types 01, 03 and 05. With the defaults, totalGravada and subTotal are 1.00, totalIva
    ''' is 0.13, and montoTotalOperacion and totalPagar are 1.13.
    ''' </summary>
    Private Function Resumen(total As Decimal, gravada As Decimal, iva As Decimal) As JObject
        Dim resumenObj As New JObject()

        resumenObj("totalNoSuj") = 0
        resumenObj("totalExenta") = 0
        resumenObj("totalGravada") = gravada
        resumenObj("subTotalVentas") = gravada
        resumenObj("descuNoSuj") = 0
        resumenObj("descuExenta") = 0
        resumenObj("descuGravada") = 0
        resumenObj("porcentajeDescuento") = 0
        resumenObj("totalDescu") = 0

        Dim tributos As New JArray()
        Dim tributo As New JObject()
        tributo("codigo") = "20"
        tributo("descripcion") = "Impuesto al Valor Agregado 13%"
        tributo("valor") = iva
        tributos.Add(tributo)

        resumenObj("tributos") = tributos
        resumenObj("subTotal") = gravada
        resumenObj("ivaRete1") = 0
        resumenObj("reteRenta") = 0
        resumenObj("montoTotalOperacion") = total
        resumenObj("totalNoGravado") = 0
        resumenObj("totalPagar") = total
        resumenObj("totalLetras") = "UN DOLAR CON TRECE CENTAVOS"
        resumenObj("totalIva") = iva
        resumenObj("saldoFavor") = 0
        resumenObj("condicionOperacion") = 1
        resumenObj("pagos") = Nothing
        resumenObj("numPagoElectronico") = Nothing

        Return resumenObj
    End Function

#End Region

#Region "COMUNICACIÓN FIRMADOR Y MH"

    ''' <summary>
    ''' dteJson is nested as a parsed object rather than a quoted string. Every failure surfaced
    ''' from the signer is re-thrown with the "Error firmador:" prefix.
    ''' </summary>
    Friend Function FirmarDocumento(jsonOriginal As String) As String
        Try
            Dim url As String = "http://localhost:8113/firmardocumento/"
            Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)

            request.Method = "POST"
            request.ContentType = "application/json"

            Dim firmadorBody As New JObject()
            firmadorBody("nit") = nitEmisor
            firmadorBody("activo") = True
            firmadorBody("passwordPri") = clavePrivada
            firmadorBody("dteJson") = JObject.Parse(jsonOriginal)

            Dim jsonFirmador As String = firmadorBody.ToString(Newtonsoft.Json.Formatting.None)
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(jsonFirmador)

            ' ContentLength is the UTF-8 byte count, which can exceed the character count when
            ' names contain accented letters.
            request.ContentLength = bytes.Length

            Using stream As Stream = request.GetRequestStream()
                stream.Write(bytes, 0, bytes.Length)
            End Using

            Using response As WebResponse = request.GetResponse()
                Using reader As New StreamReader(response.GetResponseStream())
                    Dim respuesta As String = reader.ReadToEnd()
                    Dim objeto As JObject = JObject.Parse(respuesta)

                    ' "body" is preferred over "firma". Whichever is returned is the text
                    ' EnviarDocumento sends as the signed document. A refusal (status ERROR) carries
                    ' the signer's reason in "body".
                    If objeto("status") IsNot Nothing AndAlso objeto("status").ToString() = "ERROR" Then
                        Throw New Exception("Error firmador: " & objeto("body").ToString())
                    ElseIf objeto("body") IsNot Nothing Then
                        Return objeto("body").ToString()
                    ElseIf objeto("firma") IsNot Nothing Then
                        Return objeto("firma").ToString()
                    Else
                        Throw New Exception("El firmador respondió pero no devolvió BODY/FIRMA: " & respuesta)
                    End If
                End Using
            End Using

        Catch ex As WebException
            ' An HTTP error that carries a body becomes an exception with that body as its text;
            ' without a response, only the transport message is kept.
            If ex.Response IsNot Nothing Then
                Using reader As New StreamReader(ex.Response.GetResponseStream())
                    Throw New Exception("Error firmador: " & reader.ReadToEnd())
                End Using
            End If

            Throw New Exception("Error firmador: " & ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Posts the signed text inside an envelope with a Bearer token. Error statuses that have a
    ''' body are returned as ordinary text, so rejections flow into ObtenerDetalleRespuesta and
    ''' GuardarDocumento like any other reply.
    ''' </summary>
    Friend Function EnviarDocumento(tipo As String, codigoGeneracion As String, documentoFirmado As String) As String
        Dim url As String = ""

        ' "00" picks the first URL; any other ambiente, an empty one included, picks the second.
        If ambiente = "00" Then
            url = "https://apitest.dtes.mh.gob.sv/fesv/recepciondte"
        Else
            url = "https://api.dtes.mh.gob.sv/fesv/recepciondte"
        End If

        ' A code outside the four cases keeps version 1, though CrearJsonDte has already thrown
        ' for such codes.
        Dim version As Integer = 1

        Select Case tipo
            Case "01"
                version = 1
            Case "03"
                version = 3
            Case "05"
                version = 3
            Case "14"
                version = 1
        End Select

        Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/json"
        request.Headers.Add("Authorization", "Bearer " & token)

        Dim envio As New JObject()
        envio("ambiente") = ambiente
        ' idEnvio is fixed at 1 for every document.
        envio("idEnvio") = 1
        envio("version") = version
        envio("tipoDte") = tipo
        envio("documento") = documentoFirmado
        envio("codigoGeneracion") = codigoGeneracion

        Dim jsonCompacto As String = envio.ToString(Newtonsoft.Json.Formatting.None)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(jsonCompacto)

        request.ContentLength = bytes.Length

        ' The request stream is opened outside the Try, so a connection failure here propagates as
        ' the raw exception instead of the "Error envío MH" wrapper.
        Using stream As Stream = request.GetRequestStream()
            stream.Write(bytes, 0, bytes.Length)
        End Using

        Try
            Using response As WebResponse = request.GetResponse()
                Using reader As New StreamReader(response.GetResponseStream())
                    Return reader.ReadToEnd()
                End Using
            End Using

        Catch ex As WebException
            If ex.Response IsNot Nothing Then
                Using reader As New StreamReader(ex.Response.GetResponseStream())
                    Return reader.ReadToEnd()
                End Using
            End If

            Throw New Exception("Error envío MH: " & ex.Message, ex)
        End Try
    End Function

#End Region

#Region "GUARDADO"

    ''' <summary>
    ''' Inserts one documentosemitidos row per reply, sealed or not, and advances the sequence only
    ''' when a sello is present. Every value goes in as a quoted string; all text passes through
    ''' LimpiarSql except fecha, fechaCount and codigoGeneracion, which the code produces itself.
    ''' </summary>
    Private Sub GuardarDocumento(tipo As String, codigoGeneracion As String, numeroControl As String, jsonOriginal As String, jsonFirmado As String, respuesta As String)
        Dim estadoMh As String = ""
        Dim detalleMh As String = ""

        ObtenerDetalleRespuesta(respuesta, estadoMh, detalleMh)

        Dim completado As String = SelloRecibido(respuesta)

        Dim fecha As String = Date.Now.ToString("yyyy-MM-dd")
        ' fecha_count is the whole number of days from a fixed start date to now.
        Dim fechaCount As Integer = CInt(DateDiff(DateInterval.Day, CDate("1/1/2024"), Date.Now))

        Dim sql As String = ""
        sql += "INSERT INTO documentosemitidos "
        sql += "(fecha, fecha_count, tipodocumento_codigo, cliente, dui, nit, cantidaditem, ventas_afectas, iva, totalapagar, codigogeneracion, numerodecontrol, sello, estado, json_enviado, json_respuesta) "
        sql += "VALUES ("
        sql += "'" & fecha & "', "
        sql += "'" & fechaCount & "', "
        sql += "'" & LimpiarSql(tipo) & "', "
        sql += "'" & LimpiarSql(tNombreCliente.Text) & "', "
        ' The dui and nit columns both receive the same box text.
        sql += "'" & LimpiarSql(tDuiNit.Text) & "', "
        sql += "'" & LimpiarSql(tDuiNit.Text) & "', "
        sql += "'1', "
        ' ventas_afectas and totalapagar both hold the unit price with two decimals and a dot, so
        ' 1.13 is stored as "1.13"; iva is stored as 0.
        sql += "'" & precioPrueba.ToString("0.00", CultureInfo.InvariantCulture) & "', "
        sql += "'0', "
        sql += "'" & precioPrueba.ToString("0.00", CultureInfo.InvariantCulture) & "', "
        sql += "'" & codigoGeneracion & "', "
        sql += "'" & LimpiarSql(numeroControl) & "', "
        sql += "'" & LimpiarSql(completado) & "', "
        sql += "'" & LimpiarSql(estadoMh) & "', "
        ' json_enviado holds the unsigned JSON; the signed text is not stored.
        sql += "'" & LimpiarSql(jsonOriginal) & "', "
        sql += "'" & LimpiarSql(respuesta) & "')"

        data.ejecutarcomandoOledb(sql)

        ' Only a reply with a non-empty selloRecibido moves suc1 on, so the next document gets a
        ' new number.
        If completado <> "" Then
            ActualizarCorrelativo(tipo)
        End If
    End Sub

    ''' <summary>
    ''' The reply's selloRecibido, or "" when it has none or is not JSON.
    ''' </summary>
    Friend Function SelloRecibido(respuesta As String) As String
        Dim completado As String = ""

        Try
            Dim objeto As JObject = JObject.Parse(respuesta)
            If objeto("selloRecibido") IsNot Nothing Then
                completado = objeto("selloRecibido").ToString()
            End If
        Catch
        End Try

        Return completado
    End Function

    ''' <summary>
    ''' Doubles backslashes first, then single quotes, so it's becomes it''s and a\b becomes a\\b;
    ''' Nothing becomes "".
    ''' </summary>
    Private Function LimpiarSql(texto As String) As String
        If texto Is Nothing Then Return ""
        Return texto.Replace("\", "\\").Replace("'", "''")
    End Function

#End Region

End Class
