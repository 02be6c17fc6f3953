' Runs an order screen for restaurant tables, where buttons in flpMain lead from table groups to
' tables, then to product lines and products. Each product click or barcode scan adds a row to the
' ddatos grid or merges into one, and sumar then recomputes the total and tip. Rows whose column 7
' reads "NO" are unsaved: bguardar inserts them into ord_ordenes, marks the table OCUPADA and
' prints them, grouped by the printer name in column 5, through the shared pd document.
' pd_PrintPage reads the fields currentItems, currentPrinter, tituloComercio and cabeceraOrden, so
' they must be set before pd.Print is called. Opening a table reloads its ACTIVO rows with their
' database ids in column 7, and precuenta prints a bill of every row plus the tip on a ticket of
' its own.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.IO
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Security.Cryptography
''' <summary>
''' Grid layout that every method shares: column 0 code, 1 quantity, 2 description, 3 line amount, 4
''' table ("0" for new rows), 5 the product's comanda printer, 6 destination ("CONSUMIR AQUI" or
''' "LLEVAR"), 7 "NO" for an unsaved row or the ord_ordenes id for a reloaded one, 8 the mode image
''' set by sumar. Clicks on column 9 delete a row. Changing this order means changing each Rows.Add
''' call and every Cells(n) index below.
''' </summary>
Public Class f_ordenes
    ' --- Impresión por impresora (multi) ---
    Private WithEvents pd As New PrintDocument()
    ''' <summary>
    ''' Rows of the printer being printed right now. It is Nothing outside a print run, and
    ''' pd_PrintPage then draws only the header.
    ''' </summary>
    Private currentItems As List(Of DataGridViewRow) = Nothing
    ''' <summary>
    ''' Name of the printer in the current job, copied into PrinterName and into the document name.
    ''' </summary>
    Private currentPrinter As String = ""

    ''' <summary>
    ''' Taken from f_menu at the start of each comanda run, so every ticket of that run carries the
    ''' same title.
    ''' </summary>
    Private tituloComercio As String = ""
    ''' <summary>
    ''' Table name, taken from tcargara and printed as the second centered line of each comanda
    ''' ticket.
    ''' </summary>
    Private cabeceraOrden As String = ""
    ' Si tu imagen de mesa es variable, cámbialo a un PictureBox y sus bytes
    Private mesa25Hash As String = Nothing
    ''' <summary>
    ''' Group last clicked among the group buttons, passed on to CargarMesasPorGrupo.
    ''' </summary>
    Private grupoSeleccionado As String = ""
    ''' <summary>
    ''' Checked against "NO" in ddatos_CellContentClick. Only that exact value blocks deleting a row
    ''' that is already saved; any other value lets the user confirm and delete it.
    ''' </summary>
    Public borrarcomandado As String
    ''' <summary>
    ''' Destination given to new rows, set by the two destination buttons. A row only merges with a
    ''' new product when its column 6 equals this value.
    ''' </summary>
    Public destino2 As String
    ''' <summary>
    ''' Printer name of the product line opened last, set in ClickLinea.
    ''' </summary>
    Public comandaseleccionada As String

    ''' <summary>
    ''' Name printed in the footer of both the comanda ticket and the precuenta ticket.
    ''' </summary>
    Public usuario As String
    ''' <summary>
    ''' Database helper. consultar returns a DataTable, which most callers check for Nothing, and
    ''' ejecutarcomandoOledb runs the insert, update and delete statements.
    ''' </summary>
    Dim data As New conexion
    ''' <summary>
    ''' Clicking bconsumiraqui here makes "CONSUMIR AQUI" the destination before any product is
    ''' added. The price label starts at "Precio 1", so ObtenerPrecioSeleccionado returns p1 until
    ''' the label is clicked.
    ''' </summary>
    Private Sub f_ordenes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        borrarcomandado = "no"
        flpMain.WrapContents = True
        flpMain.AutoScroll = True
        flpMain.FlowDirection = FlowDirection.LeftToRight
        flpMain.Padding = New Padding(8)
        ddatos.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ddatos.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        bconsumiraqui.PerformClick()
        f_ordenes_desbloquear.Show()
        tprecioseleccionado.Text = "Precio 1"
        EnfocarCodigoDeBarras()


    End Sub

    ''' <summary>
    ''' Recomputes the order total from column 3 of every real row, sets the mode icon in column 8
    ''' from the destination in column 6, and tints saved rows. Every method that adds, merges or
    ''' removes rows calls it afterwards.
    ''' </summary>
    Sub sumar()
        Dim sumatoria As Single
        Dim ordenCategoria As String
        Dim ordenComanda As String


        For Each row As DataGridViewRow In ddatos.Rows
            If Not row.IsNewRow Then
                sumatoria += CSng(row.Cells(3).Value)
                ordenCategoria = CStr(row.Cells(6).Value)
                ordenComanda = CStr(row.Cells(7).Value)


                ' Column 8 receives a resource image on each pass, and that image need not be the
                ' same instance every time. This is why EsMesa25 also compares images by content.
                Select Case ordenCategoria
                    Case "CONSUMIR AQUI"

                        row.Cells(8).Value = My.Resources.mesa_25
                    Case "LLEVAR"

                        row.Cells(8).Value = My.Resources.llevar25
                End Select

                ' Any column 7 value other than "NO" means the row came from the database, so it
                ' is tinted light yellow. This loop never resets a row to another color.
                If ordenComanda <> "NO" Then
                    row.DefaultCellStyle.BackColor = Color.LightYellow
                End If


            End If

        Next

        ' The tip is f_menu.valor_propina percent of the subtotal. With rows totalling 20.00 and
        ' valor_propina 10, the tip box shows 2.00 and ttotal shows $22.00.
        tpropinavalor.Text = (sumatoria * (f_menu.valor_propina / 100)).ToString("N2")
        lpropina.Text = "PROPINA (" & f_menu.valor_propina & "%)"
        ' The total on screen includes the tip. precuenta_PrintPage adds the tip from
        ' tpropinavalor to its own column 3 sum, so both totals agree.
        sumatoria += sumatoria * (f_menu.valor_propina / 100)

        ttotal.Text = "$" & sumatoria.ToString("N2")

        ' Clearing the selection after recalculating leaves no row highlighted before focus
        ' returns to the barcode box.
        ddatos.ClearSelection()

        EnfocarCodigoDeBarras()
    End Sub

    ''' <summary>
    ''' Builds one print job per printer. Unsaved rows (column 7 equal to "NO", ignoring case) are
    ''' grouped by the printer name in column 5, rows with no name are dropped, and printers that
    ''' are not installed are skipped. bguardar calls this after the inserts but without reloading
    ''' the grid, so the rows just stored still read "NO" here.
    ''' </summary>
    Public Sub ImprimirComandasPorImpresora()
        ' Cabecera actual (lo que ya haces para la hoja de impresión)
        tituloComercio = f_menu.tnombrecomercial.Text
        cabeceraOrden = tcargara.Text

        ' Diccionario: nombreImpresora -> lista de filas
        Dim porImpresora As New Dictionary(Of String, List(Of DataGridViewRow))(StringComparer.OrdinalIgnoreCase)

        For Each row As DataGridViewRow In ddatos.Rows
            If row.IsNewRow Then Continue For

            ' ¿Ya fue comandada?
            Dim ordenComanda As String = (If(row.Cells(7).Value, "")).ToString().Trim()
            If Not String.Equals(ordenComanda, "NO", StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If

            ' Impresora de la fila (columna 5 en tu grilla)
            Dim nombreImpresora As String = (If(row.Cells(5).Value, "")).ToString().Trim()
            If nombreImpresora = "" Then
                ' Si no tiene impresora asignada, la omitimos o la puedes mandar a alguna por defecto
                Continue For
            End If

            If Not porImpresora.ContainsKey(nombreImpresora) Then
                porImpresora(nombreImpresora) = New List(Of DataGridViewRow)
            End If
            porImpresora(nombreImpresora).Add(row)
        Next

        ' Por cada impresora, genera un trabajo de impresión
        For Each kvp As KeyValuePair(Of String, List(Of DataGridViewRow)) In porImpresora
            Dim nombreImpresora As String = kvp.Key

            ' (Opcional) Validar nombre existente antes de continuar
            If Not ImpresoraExiste(nombreImpresora) Then
                ' Puedes registrar el error o saltarte esta impresora
                Continue For
            End If

            ' Selecciona explícitamente ESTA impresora
            currentPrinter = nombreImpresora
            ' pd.Print raises PrintPage synchronously, so pd_PrintPage reads these fields for this
            ' printer before the next pass of the loop overwrites them.
            currentItems = kvp.Value

            pd.PrinterSettings.PrinterName = currentPrinter
            pd.DocumentName = "Comanda - " & currentPrinter

            ' Mandar a imprimir (usando tu flujo actual)
            pd.Print()
        Next

        ' Limpieza opcional
        currentItems = Nothing
        ' With currentItems cleared, any later print of pd draws only the header instead of the
        ' last printer's rows.
        currentPrinter = ""
    End Sub

    ''' <summary>
    ''' Matches a name, ignoring case, against the printers installed on this machine. Returns False
    ''' when none is installed or none matches.
    ''' </summary>
    Private Function ImpresoraExiste(ByVal nombre As String) As Boolean
        For Each nombreImp As String In PrinterSettings.InstalledPrinters
            If String.Equals(nombreImp, nombre, StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Decides whether a column 8 value means eating in. A string matches "mesa_25" or "AQUI" after
    ''' trimming, so " aqui " gives True. An image matches by a Tag of "mesa_25", by being the same
    ''' instance as the resource, or by having the same PNG SHA-1 hash as My.Resources.mesa_25.
    ''' Nothing and every other value give False, which pd_PrintPage prints as LLEVAR.
    ''' </summary>
    Private Function EsMesa25(ByVal value As Object) As Boolean
        If value Is Nothing Then Return False

        ' Si almacenaste el nombre del recurso en la celda (p. ej. En la colección Columns hay un cell con "mesa_25")
        Dim strVal As String = TryCast(value, String)
        If strVal IsNot Nothing Then
            Return String.Equals(strVal.Trim(), "mesa_25", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(strVal.Trim(), "AQUI", StringComparison.OrdinalIgnoreCase)
        End If

        ' Si el valor es una imagen del DataGridView (ImageColumn) o un Image creado desde recursos
        Dim img As Image = TryCast(value, Image)
        If img IsNot Nothing Then
            ' Si guardaste el Tag con el nombre del recurso
            If img.Tag IsNot Nothing Then
                Dim tag As String = img.Tag.ToString().Trim()
                If String.Equals(tag, "mesa_25", StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
            End If

            ' Comparación por referencia con el recurso directamente
            If Object.ReferenceEquals(img, My.Resources.mesa_25) Then Return True

            ' Comparación por hash de contenido (más robusta si la imagen fue recreada)
            If mesa25Hash Is Nothing Then
                ' The resource is hashed once and cached in mesa25Hash. The reference test above
                ' only catches the very same Image instance; this content comparison also covers
                ' an equal picture held in another instance.
                mesa25Hash = GetImageHash(My.Resources.mesa_25)
            End If

            ' The row's own image is still encoded and hashed on every call, so once per printed
            ' row.
            Dim hash As String = GetImageHash(img)
            Return String.Equals(hash, mesa25Hash, StringComparison.Ordinal)
        End If

        Return False
    End Function

    ''' <summary>
    ''' Encodes the image as PNG in memory and hashes those bytes with SHA-1. BitConverter.ToString
    ''' gives dash-separated hex pairs, which callers compare with ordinal equality. Two images with
    ''' the same pixels give the same string even when they are different objects.
    ''' </summary>
    Private Function GetImageHash(ByVal img As Image) As String
        Using ms As New MemoryStream()
            ' Guardar la imagen en PNG para asegurar bytes estables
            img.Save(ms, Imaging.ImageFormat.Png)
            ' Rewinding is required: after Save the stream sits at its end, and ComputeHash would
            ' then hash no bytes.
            ms.Position = 0
            Using sha As New SHA1Managed()
                Dim hashBytes() As Byte = sha.ComputeHash(ms)
                Return BitConverter.ToString(hashBytes)
            End Using
        End Using
    End Function


    ''' <summary>
    ''' Draws one comanda ticket for currentPrinter: the centered title and table, date and time, a
    ''' CANT / DESCRIPCION / MODO header, then each row of currentItems with a wrapped description,
    ''' and the user footer. Coordinates are in the printer Graphics' default unit of hundredths of
    ''' an inch, on a strip 290 wide.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim g As Graphics = e.Graphics

        ' Fuentes
        Dim fontTitle As New Font("Arial", 10, FontStyle.Bold)
        Dim fontSubHead As New Font("Arial", 8, FontStyle.Regular)

        Dim titulo As String = tituloComercio
        Dim cabecera As String = cabeceraOrden
        Dim hora As String = DateTime.Now.ToString("HH:mm:ss")
        Dim fecha As String = DateTime.Now.ToString("dd/MM/yyyy")

        ' y is the top of the next line. Fixed steps move it past the header lines; each item row
        ' moves it by its measured description height.
        Dim y As Single = 20
        ' Centering relies on this width: a title measured at 150 wide starts at (290 - 150) / 2 =
        ' 70.
        Dim anchoTicket As Integer = 290 ' Ajusta si tu impresora es de 58mm, puedes bajar a 180
        Dim leftMargin As Integer = 10
        Dim rightMargin As Integer = 10

        ' columnas (ajustadas para papel pequeño)
        Dim columnCant As Single = leftMargin
        ' The description starts 50 units right of the quantity column, at x = 60.
        Dim columnDesc As Single = leftMargin + 50

        ' Título
        g.DrawString(titulo, fontTitle, Brushes.Black,
                     (anchoTicket - g.MeasureString(titulo, fontTitle).Width) / 2, y)
        y += 30
        g.DrawString(cabecera, fontTitle, Brushes.Black,
                     (anchoTicket - g.MeasureString(cabecera, fontTitle).Width) / 2, y)
        y += 30

        ' Fecha y hora
        Dim fechaTexto As String = "FECHA : " & fecha
        Dim horaTexto As String = "HORA : " & hora
        g.DrawString(fechaTexto, fontTitle, Brushes.Black, leftMargin, y)
        Dim horaWidth As Single = g.MeasureString(horaTexto, fontTitle).Width
        ' The time is right-aligned to x = 280 by subtracting its measured width from that edge.
        g.DrawString(horaTexto, fontTitle, Brushes.Black, (anchoTicket - rightMargin) - horaWidth, y)
        y += 25

        ' ===== Calcular ancho de columna MODO =====
        Dim modoAnchoTitulo As Single = g.MeasureString("MODO", fontSubHead).Width
        Dim modoAnchoAQUI As Single = g.MeasureString("AQUI", fontSubHead).Width
        Dim modoAnchoLLEVAR As Single = g.MeasureString("LLEVAR", fontSubHead).Width

        ' The MODO column reserves the widest of its three possible labels plus 10 units, so
        ' wrapped descriptions never run into it.
        Dim modoAnchoMax As Single = Math.Max(modoAnchoTitulo, Math.Max(modoAnchoAQUI, modoAnchoLLEVAR)) + 10 ' padding

        ' Fila de cabeceras
        g.DrawString("CANT", fontSubHead, Brushes.Black, columnCant, y)
        g.DrawString("DESCRIPCION", fontSubHead, Brushes.Black, columnDesc, y)

        ' The MODO header is right-aligned to x = 280, the same edge each row uses for AQUI or
        ' LLEVAR.
        Dim modoXStart As Single = (anchoTicket - rightMargin) - modoAnchoTitulo
        g.DrawString("MODO", fontSubHead, Brushes.Black, modoXStart, y)
        y += 20

        ' Ancho disponible para la descripción (dejando espacio para la columna MODO)
        Dim descAncho As Single = (anchoTicket - rightMargin) - columnDesc - modoAnchoMax

        ' --- FORMATO PERSONALIZADO PARA EL MULTILINEA ---
        Dim formatoDesc As New StringFormat()
        ' If modoAnchoMax were 50, the description box would span 280 - 60 - 50 = 170 units, and
        ' text wraps at word boundaries inside it.
        formatoDesc.Alignment = StringAlignment.Near      ' inicio izquierda
        formatoDesc.LineAlignment = StringAlignment.Near  ' alineado arriba
        formatoDesc.Trimming = StringTrimming.Word        ' evita cortes dentro de palabras
        formatoDesc.FormatFlags = StringFormatFlags.LineLimit Or StringFormatFlags.NoClip ' sin cortar líneas parcialmente (NoClip: Mono recorta la última letra)

        ' Filas
        If currentItems IsNot Nothing Then
            ' The "NO" check repeats the one used while grouping, so a row whose column 7 changed
            ' in between is left out.
            For Each row As DataGridViewRow In currentItems
                Dim ordenComanda = (If(row.Cells(7).Value, "")).ToString().Trim()
                If Not String.Equals(ordenComanda, "NO", StringComparison.OrdinalIgnoreCase) Then Continue For

                Dim cant = (If(row.Cells(1).Value, "")).ToString()
                Dim desc = (If(row.Cells(2).Value, "")).ToString()

                ' Determinar modo (usando tu función)
                Dim modoTexto As String
                ' Any value that EsMesa25 does not recognise prints as LLEVAR.
                If EsMesa25(row.Cells(8).Value) Then
                    modoTexto = "AQUI"
                Else
                    modoTexto = "LLEVAR"
                End If

                ' Cantidad
                g.DrawString(cant, fontSubHead, Brushes.Black, columnCant, y)

                ' Descripción con auto altura y formato Trimming
                Dim rectDesc As New RectangleF(columnDesc, y, descAncho, 1000)
                ' The height is measured with the same width and format used for drawing, so y
                ' moves down by exactly the wrapped height. A description that wraps to three
                ' lines pushes the next row down three line heights plus 5. The 1000-unit
                ' rectangle only bounds the drawing.
                Dim medida As SizeF = g.MeasureString(desc, fontSubHead, CInt(descAncho), formatoDesc)
                g.DrawString(desc, fontSubHead, Brushes.Black, rectDesc, formatoDesc)

                ' Modo alineado a derecha en la posición fija
                Dim modoX As Single = (anchoTicket - rightMargin) - g.MeasureString(modoTexto, fontSubHead).Width
                g.DrawString(modoTexto, fontSubHead, Brushes.Black, modoX, y)

                ' Siguiente fila
                y += CInt(medida.Height) + 5
            Next

            ' Pie
            y += 30
            g.DrawString("GENERADO POR : " & usuario, fontTitle, Brushes.Black,
                         (anchoTicket - g.MeasureString("GENERADO POR : " & usuario, fontTitle).Width) / 2, y)
        End If

        ' The ticket is always a single page whatever the row count. The fonts created for it are
        ' released here.
        e.HasMorePages = False
        fontTitle.Dispose()
        fontSubHead.Dispose()
    End Sub


    ''' <summary>
    ''' Empties flpMain, disposing its buttons and the fonts that CrearBotonModerno gave them.
    ''' </summary>
    Private Sub LimpiarBotones()
        ' ToList takes a snapshot, because disposing a control removes it from flpMain.Controls,
        ' which would otherwise change during the loop.
        For Each btn As Control In flpMain.Controls.Cast(Of Control).ToList()
            Dim fuente As Font = btn.Font
            btn.Dispose()
            ' Each button received its own Font in CrearBotonModerno, so that font is disposed
            ' together with its button.
            fuente.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Creates a flat 180 x 100 button with no parent and its own bold font. Callers attach the
    ''' Click handler, often replace Tag with richer data and add the button to flpMain, where
    ''' LimpiarBotones later disposes it along with that font.
    ''' </summary>
    Private Function CrearBotonModerno(ByVal texto As String, ByVal tagObj As Object) As Button
        Dim btn As New Button()

        ' Básicos
        btn.Text = texto
        btn.Tag = tagObj
        btn.AutoSize = False
        btn.Size = New Size(180, 100)          ' Más alto y ancho
        btn.Margin = New Padding(6)
        btn.Padding = New Padding(6)
        btn.Font = New Font("Segoe UI", 10, FontStyle.Bold)
        btn.FlatStyle = FlatStyle.Flat
        btn.FlatAppearance.BorderSize = 1
        btn.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btn.FlatAppearance.MouseDownBackColor = Color.Silver
        btn.BackColor = Color.WhiteSmoke
        btn.ForeColor = Color.Black

        btn.TextAlign = ContentAlignment.MiddleCenter

        Return btn
    End Function
    ''' <summary>
    ''' Returns to the start of navigation: sets the destination back to eating in and the quantity
    ''' to 1, then shows the group buttons. bguardar triggers this after saving.
    ''' </summary>
    Private Sub batender_Click(sender As Object, e As EventArgs) Handles batender.Click
        bconsumiraqui.PerformClick()
        tcantidad.Text = "1"
        CargarGrupos()
    End Sub
    ''' <summary>
    ''' Replaces flpMain with one button per row of ord_grupos, sorted by name. Clearing dconsulta
    ''' first leaves that grid empty while groups are shown. With no groups the panel stays empty.
    ''' </summary>
    Private Sub CargarGrupos()
        Dim dt As DataTable = data.consultar("SELECT nombre FROM ord_grupos ORDER BY nombre ASC")

        LimpiarBotones()
        dconsulta.DataSource = Nothing

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            ' No hay grupos
            Return
        End If

        For Each row As DataRow In dt.Rows
            Dim grupoNombre As String = If(IsDBNull(row("nombre")), "", row("nombre"))

            ' The 0 given as tag is replaced on the next line by the group name, which ClickGrupo
            ' reads back as a String.
            Dim btn As Button = CrearBotonModerno(grupoNombre, 0)
            btn.Tag = grupoNombre
            AddHandler btn.Click, AddressOf ClickGrupo

            flpMain.Controls.Add(btn)
        Next
    End Sub

    ''' <summary>
    ''' Reads the group name that CargarGrupos stored in Tag and opens that group's tables.
    ''' </summary>
    Private Sub ClickGrupo(sender As Object, e As EventArgs)
        Dim btn As Button = TryCast(sender, Button) : If btn Is Nothing Then Exit Sub
        grupoSeleccionado = CType(btn.Tag, String)
        ' Aquí puedes refrescar la grilla de consulta o hacer lo que gustes, por ejemplo mostrar mesas de este grupo:
        CargarMesasPorGrupo(grupoSeleccionado)
    End Sub
    ''' <summary>
    ''' Lists the tables of one group as buttons colored by state. The group name is escaped with
    ''' TextoSql before it goes into the WHERE clause, and dconsulta is bound to the same result.
    ''' </summary>
    Private Sub CargarMesasPorGrupo(grupo As String)
        Dim esc As String = TextoSql(If(grupo, ""))
        Dim dt As DataTable = data.consultar("SELECT id, nombre, estado FROM ord_mesas WHERE grupo = '" & esc & "' ORDER BY nombre ASC")

        dconsulta.DataSource = dt

        LimpiarBotones()

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            ' Nada que cargar
            Return
        End If

        For Each row As DataRow In dt.Rows
            ' Lee nombre, id y estado
            Dim nombreMesa As String = If(IsDBNull(row("nombre")), "", row("nombre"))
            Dim idMesa As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))
            ' The state is lowercased before matching, so a table stored as 'OCUPADA' by bguardar
            ' turns MistyRose. Unknown states keep the WhiteSmoke set in CrearBotonModerno.
            Dim estado As String = CStr(If(IsDBNull(row("estado")), "", row("estado"))).ToLower()

            Dim btn As Button = CrearBotonModerno(nombreMesa, idMesa)

            ' Cambia color/aspecto si quieres diferenciar estado
            Select Case estado
                Case "disponible"
                    btn.BackColor = Color.Honeydew
                Case "ocupada"
                    btn.BackColor = Color.MistyRose
                Case "reservado"
                    btn.BackColor = Color.LemonChiffon
                Case Else
                    ' Sin cambio
            End Select

            AddHandler btn.Click, AddressOf ClickMesa

            flpMain.Controls.Add(btn)
        Next
    End Sub
    ''' <summary>
    ''' Selecting a table puts its name in tcargara. bguardar then uses that text as
    ''' ord_ordenes.idmesa and as ord_mesas.nombre. The method then shows the product line buttons
    ''' and reloads the table's active rows into ddatos.
    ''' </summary>
    Private Sub ClickMesa(sender As Object, e As EventArgs)
        Dim btn As Button = TryCast(sender, Button)
        If btn Is Nothing Then Exit Sub

        ' Muestra el nombre de la mesa (puedes ajustarlo según tu design)
        tcargara.Text = btn.Text

        ' --- CARGAR LÍNEAS DE PRODUCTOS ---
        Dim dtLineas As DataTable = data.consultar("SELECT id, descripcion, print_comanda FROM productos_linea ORDER BY descripcion ASC")

        ' Opcional: muestra las líneas en la grilla principal (dconsulta)
        dconsulta.DataSource = dtLineas

        ' Limpiar el área para ponerla en modo "navegación por líneas"
        LimpiarBotones()

        If dtLineas Is Nothing Then Exit Sub

        For Each row As DataRow In dtLineas.Rows
            Dim descripcion As String = If(IsDBNull(row("descripcion")), "", row("descripcion"))

            ' Tal vez quieras mostrar los atributos/print_comanda en el texto del botón
            Dim printComanda As String = If(IsDBNull(row("print_comanda")), "", row("print_comanda"))
            Dim idLinea As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))

            Dim btnLinea As Button = CrearBotonModerno(descripcion, idLinea)

            ' Guardamos id y nombre de la línea en el Tag para buscar sus productos luego
            btnLinea.Tag = New Dictionary(Of String, Object) From {
            {"id", idLinea},
            {"descripcion", descripcion},
            {"print_comanda", printComanda}
        }
            ' The Tag dictionary carries the line's id, description and printer, so ClickLinea
            ' needs no second query for the line itself.
            AddHandler btnLinea.Click, AddressOf ClickLinea

            flpMain.Controls.Add(btnLinea)
        Next

        ' --- Lo que ya tienes para mostrar/actualizar la orden de la mesa en ddatos ---
        ddatos.Rows.Clear()
        ' Orders are matched on idmesa holding the table name, the same text bguardar stores, and
        ' only rows still ACTIVO are loaded. dconsulta serves as the grid the rows are read from.
        dconsulta.DataSource = data.consultar("Select * from ord_ordenes where idmesa = '" + TextoSql(tcargara.Text) + "'  AND estado ='ACTIVO'")

        For Each row As DataGridViewRow In dconsulta.Rows
            Dim id As String = row.Cells("id").Value
            Dim codigo As String = row.Cells("codigo").Value
            Dim cantidad As String = row.Cells("cantidad").Value
            Dim descripcion As String = row.Cells("descripcion").Value
            Dim monto As String = row.Cells("monto").Value
            Dim mesa As String = row.Cells("idmesa").Value
            Dim comanda As String = row.Cells("comanda").Value
            Dim destino As String = row.Cells("destino").Value
            ' The database id goes into column 7, so each reloaded row counts as already sent: it
            ' is tinted, left out of saving and printing, and deleting it deletes the ord_ordenes
            ' record. The stored comanda printer lands in column 5 and the destination in column
            ' 6, where bguardar read them from.
            ddatos.Rows.Add(codigo, cantidad, descripcion, monto, mesa, comanda, destino, id)
        Next

        sumar()
    End Sub
    ''' <summary>
    ''' Lists the products of the clicked line. Products are matched by the line's description text,
    ''' not by its id, and the line's printer is kept in comandaseleccionada.
    ''' </summary>
    Private Sub ClickLinea(sender As Object, e As EventArgs)
        Dim btn As Button = TryCast(sender, Button)
        If btn Is Nothing Then Exit Sub

        Dim info As Dictionary(Of String, Object) = TryCast(btn.Tag, Dictionary(Of String, Object))
        If info Is Nothing Then Exit Sub

        Dim idLinea As Integer = CInt(info("id"))
        Dim imprimirEn As String = CStr(info("print_comanda"))
        comandaseleccionada = imprimirEn

        Dim dtProductos As DataTable = data.consultar(
    "SELECT id, codigo, descripcion, p1, p2, p3, comandar FROM productos WHERE linea = '" & TextoSql(info("descripcion")) & "' ORDER BY descripcion ASC")

        dconsulta.DataSource = dtProductos
        LimpiarBotones()

        If dtProductos Is Nothing Then Exit Sub

        For Each row As DataRow In dtProductos.Rows
            ' Lee el nombre correcto y pon fallback amigable si viene nulo:
            Dim nombreProducto As String = If(IsDBNull(row("descripcion")), "", row("descripcion"))
            Dim codigoProducto As String = If(IsDBNull(row("codigo")), "", row("codigo"))
            Dim idProducto As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))
            Dim precio1 As Decimal = If(IsDBNull(row("p1")), 0D, CDec(row("p1")))
            Dim precio2 As Decimal = If(IsDBNull(row("p2")), 0D, CDec(row("p2")))
            Dim precio3 As Decimal = If(IsDBNull(row("p3")), 0D, CDec(row("p3")))
            Dim comandar As String = If(IsDBNull(row("comandar")), "", row("comandar"))

            ' The caption shows p1 whatever price tier is selected. The tier is applied only when
            ' the product is added.
            Dim btnProd As Button = CrearBotonModerno(nombreProducto & " - $" & precio1.ToString("0.00"), idProducto)

            ' Every value ClickProducto needs travels in this dictionary, so adding the product
            ' takes no further query.
            Dim datosProd As New Dictionary(Of String, Object) From {
            {"id", idProducto},
            {"codigo", codigoProducto},
            {"descripcion", nombreProducto},
            {"p1", precio1},
            {"p2", precio2},
            {"p3", precio3},
            {"comandar", comandar}
        }
            btnProd.Tag = datosProd
            AddHandler btnProd.Click, AddressOf ClickProducto
            flpMain.Controls.Add(btnProd)
        Next
    End Sub

    ''' <summary>
    ''' Adds the clicked product at the selected price tier and the quantity in tcantidad. It merges
    ''' into an unsaved row with the same code and destination when one exists.
    ''' </summary>
    Private Sub ClickProducto(sender As Object, e As EventArgs)
        Dim btn As Button = TryCast(sender, Button)
        If btn Is Nothing Then Exit Sub

        Dim datos As Dictionary(Of String, Object) = TryCast(btn.Tag, Dictionary(Of String, Object))
        If datos Is Nothing Then Exit Sub

        Dim idProducto As Integer = CInt(datos("id"))
        Dim nombreProducto As String = CStr(datos("descripcion"))
        Dim codigoProducto As String = CStr(datos("codigo"))
        Dim precio1 As Decimal = CDec(datos("p1"))
        Dim precio2 As Decimal = CDec(datos("p2"))
        Dim precio3 As Decimal = CDec(datos("p3"))
        Dim comandar As String = CStr(datos("comandar"))

        Dim precioSeleccionado As Decimal = ObtenerPrecioSeleccionado(precio1, precio2, precio3)

        Dim cantidad As Single = 1
        ' The quantity falls back to 1 when the text is not a number or is zero or negative, so
        ' "abc" and "-2" both add 1 unit.
        If Not Single.TryParse(tcantidad.Text, cantidad) Then
            cantidad = 1
        End If

        If cantidad <= 0 Then
            cantidad = 1
        End If

        Dim subtotal As Single = cantidad * CSng(precioSeleccionado)

        ' --- FILTRO: Buscar producto con el mismo código, destino y comanda="NO" ---
        Dim productoExistente As DataGridViewRow = Nothing
        ' Only an unsaved row ("NO") with the same code and the current destination is merged. The
        ' same product for takeaway, or one already sent, gets a row of its own.
        For Each rowEx As DataGridViewRow In ddatos.Rows
            If rowEx.IsNewRow Then Continue For

            If CStr(rowEx.Cells(0).Value) = codigoProducto AndAlso
           CStr(rowEx.Cells(6).Value) = destino2 AndAlso
           CStr(rowEx.Cells(7).Value) = "NO" Then
                productoExistente = rowEx
                Exit For
            End If
        Next

        ' A new row follows the grid layout: "0" as table, the product's comandar printer in
        ' column 5, destino2 in column 6 and "NO" in column 7.
        If productoExistente IsNot Nothing Then
            ' Actualizar cantidad y monto
            Dim cantidadActual As Single = 0
            Single.TryParse(CStr(productoExistente.Cells(1).Value), cantidadActual)

            ' The whole row is repriced at the current tier. Two units plus one more at a price of
            ' 3.50 gives quantity 3 and amount 10.50, even if the first two were added at another
            ' tier.
            Dim nuevaCantidad As Single = cantidadActual + cantidad
            productoExistente.Cells(1).Value = nuevaCantidad
            productoExistente.Cells(3).Value = nuevaCantidad * CSng(precioSeleccionado)
        Else
            ' No existe todavía, se agrega nueva fila
            ddatos.Rows.Add(codigoProducto, cantidad, nombreProducto, subtotal, "0", comandar, destino2, "NO")
        End If

        ' Reiniciar la cantidad y hacer scroll
        tcantidad.Text = "1"

        ' Scrolling to the last index brings the newest rows into view. sumar and the line after
        ' it then clear the selection.
        If ddatos.Rows.Count > 0 Then
            ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
            ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
        End If

        sumar()
        ddatos.ClearSelection()
    End Sub

    ''' <summary>
    ''' Lowers tcantidad by one, but never to 0: from "1" the computed 0 leaves the text unchanged,
    ''' so this button stops at 1.
    ''' </summary>
    Private Sub bmenos_Click(sender As Object, e As EventArgs) Handles bmenos.Click
        Dim cantidad As Integer = tcantidad.Text - 1
        If cantidad = 0 Then
            tcantidad.Text = tcantidad.Text
        Else
            tcantidad.Text = cantidad
        End If
        EnfocarCodigoDeBarras()
    End Sub

    ''' <summary>
    ''' Raises the quantity by one. The zero check only matters when the box held -1, in which case
    ''' the text stays as it is.
    ''' </summary>
    Private Sub bmas_Click(sender As Object, e As EventArgs) Handles bmas.Click
        Dim cantidad As Integer = tcantidad.Text + 1
        If cantidad = 0 Then
            tcantidad.Text = tcantidad.Text
        Else
            tcantidad.Text = cantidad
        End If
        EnfocarCodigoDeBarras()
    End Sub

    Private Sub bimprimir_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Saves the unsaved rows, marks the table occupied, prints their comandas and returns to the
    ''' group view. The order matters: the grid is not reloaded after the inserts, so
    ''' ImprimirComandasPorImpresora still finds those rows marked "NO" and prints exactly what was
    ''' stored.
    ''' </summary>
    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click

        Dim comprobar As Integer
        Dim ordenFecha As Date = CDate("1/1/2024")
        Dim codigo As String
        Dim cantidad As Single
        Dim descripcion As String
        Dim precio As Single
        Dim monto As Single
        Dim modo As String
        Dim comandado As String
        Dim destino As String

        ' fecha_count is the number of whole days from the fixed reference date in ordenFecha to
        ' today; a day 30 days after that date gives 30.
        comprobar = DateDiff(DateInterval.Day, ordenFecha, DateTime.Now.Date)

        For Each row As DataGridViewRow In ddatos.Rows
            ' Solo se guardan las filas que aún no fueron comandadas
            comandado = row.Cells(7).Value
            If comandado = "NO" Then
                codigo = row.Cells(0).Value
                descripcion = row.Cells(2).Value.ToString
                cantidad = row.Cells(1).Value
                monto = row.Cells(3).Value
                Dim preciocalcular As Single
                ' The unit price is derived from the line amount: an amount of 10.50 over a
                ' quantity of 3 gives 3.50, rounded to two decimals through the "n2" text.
                preciocalcular = monto / cantidad
                precio = CSng(preciocalcular.ToString("n2"))
                ' Column 5, the product's printer, is what goes into ord_ordenes.comanda;
                ' ClickMesa reads it back into the same column.
                modo = row.Cells(5).Value.ToString
                destino = row.Cells(6).Value.ToString

                ' Each text value is escaped with TextoSql before it is placed inside quotes.
                ' Numbers go in as their ToString text.
                data.ejecutarcomandoOledb("Insert into ord_ordenes (fecha_count, fecha, codigo, cantidad, descripcion, precio, monto, idmesa, comanda, destino, estado )" +
                              " values ('" + comprobar.ToString + "', '" & DateTime.Now & "', " +
                              "'" + TextoSql(codigo) + "', '" + cantidad.ToString + "', '" + TextoSql(descripcion) + "', '" + precio.ToString +
                              "', '" + monto.ToString + "', '" + TextoSql(tcargara.Text) + "', '" + TextoSql(modo) + "', " +
                              "'" + TextoSql(destino) + "', 'ACTIVO')")

            End If
        Next
        ' The table is found by name, the same text used as idmesa in the inserts above.
        data.ejecutarcomandoOledb("Update ord_mesas set estado = 'OCUPADA' where nombre = '" + TextoSql(tcargara.Text) + "'")
        ImprimirComandasPorImpresora()

        batender.PerformClick()

        f_ordenes_desbloquear.Show()
    End Sub

    ''' <summary>
    ''' Sets the destination used from now on for new rows and merges. The highlighted button shows
    ''' which destination is active.
    ''' </summary>
    Private Sub bconsumiraqui_Click(sender As Object, e As EventArgs) Handles bconsumiraqui.Click
        destino2 = "CONSUMIR AQUI"
        bconsumiraqui.BackColor = Color.DeepSkyBlue
        bllevar.BackColor = Color.White
        EnfocarCodigoDeBarras()
    End Sub

    ''' <summary>
    ''' Takeaway counterpart of bconsumiraqui_Click: rows added from now on carry "LLEVAR" in column
    ''' 6 and get the llevar25 icon from sumar.
    ''' </summary>
    Private Sub bllevar_Click(sender As Object, e As EventArgs) Handles bllevar.Click
        destino2 = "LLEVAR"
        bconsumiraqui.BackColor = Color.White
        bllevar.BackColor = Color.DeepSkyBlue
        EnfocarCodigoDeBarras()
    End Sub

    ''' <summary>
    ''' Prints the bill of the whole order on a PrintDocument of its own, separate from the comanda
    ''' field pd. The printer is looked up among installed ones, ignoring case. If "rpt004" or the
    ''' given name is not found, the document keeps the default printer.
    ''' </summary>
    Private Sub precuenta(Optional nombreImpresora As String = "rpt004")
        Dim pd As New System.Drawing.Printing.PrintDocument()

        ' (1) Selecciona impresora por nombre (si se pasó)
        If Not String.IsNullOrEmpty(nombreImpresora) Then
            For Each prn As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                If String.Compare(prn, nombreImpresora, True) = 0 Then
                    pd.PrinterSettings.PrinterName = prn
                    Exit For
                End If
            Next
        End If

        ' (2) Márgenes pequeños
        pd.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(5, 5, 5, 5)

        ' (3) Tamaño de papel personalizado (opcional). Si tu impresora soporta un "Ticket 80mm", usa el nombre.
        '     Si no, puedes definir uno custom a 3.15in x ~7.8in (315x2000 centésimas de pulgada).
        Try
            ' Sizes are in hundredths of an inch. With the 5-unit margins above,
            ' precuenta_PrintPage gets a MarginBounds width of 305 to lay out in, provided the
            ' driver accepts this size.
            pd.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Ticket80", 315, 2000) ' 3.15in x ~7.8in
        Catch
            ' Algunos drivers pueden ignorar esto; no pasa nada.
        End Try

        ' (4) Trabajar desde los márgenes físicos
        pd.OriginAtMargins = True

        ' (5) Nombre del documento
        pd.DocumentName = "Precuenta"

        ' Handler
        AddHandler pd.PrintPage, AddressOf precuenta_PrintPage

        ' The handler is attached to a new document on each call, so it runs only for this print.
        pd.Print()
    End Sub

    ''' <summary>
    ''' Prints the bill using the default printer name of precuenta.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        precuenta()
    End Sub

    ''' <summary>
    ''' A click in column 9 deletes a row; a click in column 8 opens the attribute form. Column 7
    ''' decides the delete path. "NO" means unsaved, so confirming only removes the grid row. Any
    ''' other value is the ord_ordenes id, and such a row can be deleted only when borrarcomandado
    ''' is not "NO"; the database record is then deleted too.
    ''' </summary>
    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick

        Dim comanda As String
        If e.ColumnIndex = 9 Then

            If ddatos.CurrentRow.Cells(7).Value.ToString <> "NO" Then
                If borrarcomandado = "NO" Then

                    MsgBox("ESTE PRODUCTO YA FUE COMANDADO, DEBES PEDIR AUTORIZACION AL ADMINISTRADOR", MsgBoxStyle.Information)
                Else
                    If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                        ' Column 7 holds the database id here, so the Delete targets exactly that
                        ' ord_ordenes row before the grid row is removed.
                        comanda = ddatos.CurrentRow.Cells(7).Value
                        If comanda <> "NO" Then
                            data.ejecutarcomandoOledb("Delete from ord_ordenes where id = '" + TextoSql(comanda) + "'")
                        End If
                        ddatos.Rows.Remove(ddatos.CurrentRow)
                        sumar()
                    End If

                End If
            Else
                If MsgBox("Desea eliminar este producto? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                    comanda = ddatos.CurrentRow.Cells(7).Value
                    ' Column 7 was checked as "NO" above, so this branch only removes the grid
                    ' row.
                    If comanda <> "NO" Then
                        data.ejecutarcomandoOledb("Delete from ord_ordenes where id = '" + TextoSql(comanda) + "'")
                    End If
                    ddatos.Rows.Remove(ddatos.CurrentRow)
                Else
                    ddatos.ClearSelection()
                End If

                sumar()
            End If
        End If


        ' Attributes can be edited on unsaved rows only. The form is shown first, then filled with
        ' the row's description.
        If e.ColumnIndex = 8 Then

            If ddatos.CurrentRow.Cells(7).Value = "NO" Then
                f_ordenes_atributos.Show()
                f_ordenes_atributos.tdescripcion.Text = ddatos.CurrentRow.Cells(2).Value.ToString
                f_ordenes_atributos.tatributo.Focus()
            End If

        End If


    End Sub

    Private Sub bmesas_Click(sender As Object, e As EventArgs) Handles bmesas.Click
        f_mesasadmin.cargardata = "no"
        f_mesasadmin.Show()
    End Sub

    Private Sub LabelX3_Click(sender As Object, e As EventArgs) Handles LabelX3.Click
        f_ordenes_desbloquear.Show()
    End Sub

    ''' <summary>
    ''' Shows the product line buttons again, the same list ClickMesa builds, without changing the
    ''' table or reloading the order.
    ''' </summary>
    Private Sub blineatool_Click(sender As Object, e As EventArgs) Handles blineatool.Click
        Dim txtBtn As String = Nothing

        ' Si el contexto te lo trajo el Sender, intenta leer el texto
        If TypeOf sender Is Button Then
            txtBtn = DirectCast(sender, Button).Text
        ElseIf TypeOf sender Is ToolStripItem Then
            txtBtn = DirectCast(sender, ToolStripItem).Text
        End If

        ' --- Botón LINEAS ---

        ' 1. Traer todas las líneas de tabla productos_linea
        Dim dtLineas As DataTable = data.consultar("SELECT id, descripcion, print_comanda FROM productos_linea ORDER BY descripcion ASC")
        dconsulta.DataSource = dtLineas

        ' Limpia el área principal
        LimpiarBotones()
        If dtLineas Is Nothing OrElse dtLineas.Rows.Count = 0 Then
            Exit Sub
        End If

        For Each row As DataRow In dtLineas.Rows
            Dim descripcion As String = If(IsDBNull(row("descripcion")), "", row("descripcion"))
            Dim printComanda As String = If(IsDBNull(row("print_comanda")), "", row("print_comanda"))
            Dim idLinea As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))

            Dim btn As Button = CrearBotonModerno(descripcion, idLinea)
            btn.Tag = New Dictionary(Of String, Object) From {
            {"id", idLinea},
            {"descripcion", descripcion},
            {"print_comanda", printComanda}
        }
            AddHandler btn.Click, AddressOf ClickLinea

            flpMain.Controls.Add(btn)
        Next

    End Sub

    Private Sub bgrupos_Click(sender As Object, e As EventArgs) Handles bgrupos.Click
        ord_grupos.Show()
    End Sub

    Private Sub flpMain_Paint(sender As Object, e As PaintEventArgs) Handles flpMain.Paint

    End Sub

    Private Sub bbloquear_Click(sender As Object, e As EventArgs) Handles bbloquear.Click
        f_ordenes_desbloquear.Show()
    End Sub

    ''' <summary>
    ''' Lists only tables in state DISPONIBLE and builds their buttons the same way as
    ''' CargarMesasPorGrupo; the lowercase match then always colors them Honeydew.
    ''' </summary>
    Private Sub bmesasactivas_Click(sender As Object, e As EventArgs) Handles bmesasactivas.Click
        Dim dt As DataTable = data.consultar("SELECT id, nombre, estado FROM ord_mesas WHERE estado = 'DISPONIBLE' ORDER BY nombre ASC")


        dconsulta.DataSource = dt

        LimpiarBotones()

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            ' Nada que cargar
            Return
        End If

        For Each row As DataRow In dt.Rows
            ' Lee nombre, id y estado
            Dim nombreMesa As String = If(IsDBNull(row("nombre")), "", row("nombre"))
            Dim idMesa As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))
            Dim estado As String = CStr(If(IsDBNull(row("estado")), "", row("estado"))).ToLower()

            Dim btn As Button = CrearBotonModerno(nombreMesa, idMesa)

            ' Cambia color/aspecto si quieres diferenciar estado
            Select Case estado
                Case "disponible"
                    btn.BackColor = Color.Honeydew
                Case "ocupada"
                    btn.BackColor = Color.MistyRose
                Case "reservado"
                    btn.BackColor = Color.LemonChiffon
                Case Else
                    ' Sin cambio
            End Select

            AddHandler btn.Click, AddressOf ClickMesa

            flpMain.Controls.Add(btn)
        Next
    End Sub

    ''' <summary>
    ''' Same listing limited to state OCUPADA, the state bguardar sets, so these buttons turn
    ''' MistyRose, and clicking one reloads that table's active order.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim dt As DataTable = data.consultar("SELECT id, nombre, estado FROM ord_mesas WHERE estado = 'OCUPADA' ORDER BY nombre ASC")


        dconsulta.DataSource = dt

        LimpiarBotones()

        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            ' Nada que cargar
            Return
        End If

        For Each row As DataRow In dt.Rows
            ' Lee nombre, id y estado
            Dim nombreMesa As String = If(IsDBNull(row("nombre")), "", row("nombre"))
            Dim idMesa As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))
            Dim estado As String = CStr(If(IsDBNull(row("estado")), "", row("estado"))).ToLower()

            Dim btn As Button = CrearBotonModerno(nombreMesa, idMesa)

            ' Cambia color/aspecto si quieres diferenciar estado
            Select Case estado
                Case "disponible"
                    btn.BackColor = Color.Honeydew
                Case "ocupada"
                    btn.BackColor = Color.MistyRose
                Case "reservado"
                    btn.BackColor = Color.LemonChiffon
                Case Else
                    ' Sin cambio
            End Select

            AddHandler btn.Click, AddressOf ClickMesa

            flpMain.Controls.Add(btn)
        Next
    End Sub

    ''' <summary>
    ''' Searches for products whose description or code contains the typed text and builds product
    ''' buttons as ClickLinea does. The box is then cleared for the next search. An empty box gives
    ''' LIKE '%%', which lists every product with a non-null description or code.
    ''' </summary>
    Private Sub bbuscar_Click(sender As Object, e As EventArgs) Handles bbuscar.Click

        Dim busqueda As String = tbuscarpersonalizado.Text.Trim()
        ' TextoSql escapes quotes and backslashes, so a % or _ typed by the user still acts as a
        ' LIKE wildcard.
        Dim busquedaEsc As String = TextoSql(busqueda)
        Dim sql As String =
        "SELECT id, codigo, descripcion, p1, p2, p3, comandar " &
        "FROM productos " &
        "WHERE descripcion LIKE '%" & busquedaEsc & "%' OR codigo LIKE '%" & busquedaEsc & "%' " &
        "ORDER BY descripcion ASC"

        Dim dtProductos As DataTable = data.consultar(sql)
        dconsulta.DataSource = dtProductos
        LimpiarBotones()

        If dtProductos Is Nothing OrElse dtProductos.Rows.Count = 0 Then
            ' No hay resultados, salimos.
            Exit Sub
        End If

        For Each row As DataRow In dtProductos.Rows
            Dim nombre As String = If(IsDBNull(row("descripcion")), "", CStr(row("descripcion")))
            Dim codigo As String = If(IsDBNull(row("codigo")), "", CStr(row("codigo")))
            Dim id As Integer = If(IsDBNull(row("id")), 0, CInt(row("id")))
            Dim p1 As Decimal = If(IsDBNull(row("p1")), 0D, CDec(row("p1")))
            Dim p2 As Decimal = If(IsDBNull(row("p2")), 0D, CDec(row("p2")))
            Dim p3 As Decimal = If(IsDBNull(row("p3")), 0D, CDec(row("p3")))
            Dim comandar As String = If(IsDBNull(row("comandar")), "", CStr(row("comandar")))

            Dim btnProd As Button = CrearBotonModerno(nombre & " - $" & p1.ToString("0.00"), id)

            Dim datosProd As New Dictionary(Of String, Object) From {
        {"id", id},
        {"codigo", codigo},
        {"descripcion", nombre},
        {"p1", p1},
        {"p2", p2},
        {"p3", p3},
        {"comandar", comandar}
    }
            btnProd.Tag = datosProd
            AddHandler btnProd.Click, AddressOf ClickProducto
            flpMain.Controls.Add(btnProd)
        Next

        tbuscarpersonalizado.Clear()
        tbuscarpersonalizado.Focus()

    End Sub
    ''' <summary>
    ''' Adds the product whose code equals the scanned text, using the same price tier, quantity
    ''' fallback and merge rule as ClickProducto, then empties the scanner box. Any exception,
    ''' including a failed query or conversion, is shown in a message box instead of leaving the
    ''' KeyDown handler.
    ''' </summary>
    Private Sub AgregarProductoPorCodigoDeBarras(codigoBarras As String)
        Try
            codigoBarras = codigoBarras.Trim()
            If codigoBarras = "" Then Exit Sub

            Dim cantidad As Single = 1
            If Not Single.TryParse(tcantidad.Text, cantidad) Then
                cantidad = 1 ' valor por defecto en caso de error
            End If
            If cantidad <= 0 Then cantidad = 1

            ' LIMIT 1 keeps only the first match if several products share a code.
            Dim sql As String =
            "SELECT id, codigo, descripcion, p1, p2, p3, comandar " &
            "FROM productos WHERE codigo = '" & TextoSql(codigoBarras) & "' LIMIT 1"
            Dim dt As DataTable = data.consultar(sql)

            ' When nothing matches, the scanned text stays in the box. The caller then refocuses
            ' and selects it, so the next scan replaces it.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                ' No existe el producto
                MsgBox("No se encontró ningún producto con ese código de barras.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim row As DataRow = dt.Rows(0)

            Dim codigoProducto As String = If(IsDBNull(row("codigo")), "", CStr(row("codigo")))
            Dim nombreProducto As String = If(IsDBNull(row("descripcion")), "", CStr(row("descripcion")))
            Dim precio1 As Decimal = If(IsDBNull(row("p1")), 0D, CDec(row("p1")))
            Dim precio2 As Decimal = If(IsDBNull(row("p2")), 0D, CDec(row("p2")))
            Dim precio3 As Decimal = If(IsDBNull(row("p3")), 0D, CDec(row("p3")))
            Dim comandar As String = If(IsDBNull(row("comandar")), "", CStr(row("comandar")))

            ' Usa el precio seleccionable (si tienes lógica de selección, aquí se integra)
            Dim precioSeleccionado As Decimal = ObtenerPrecioSeleccionado(precio1, precio2, precio3)

            ' Calcula subtotal según cantidad
            Dim subtotal As Single = cantidad * CSng(precioSeleccionado)

            ' --- FILTRO: Buscar producto con el mismo código, destino y comanda="NO" ---
            Dim productoExistente As DataGridViewRow = Nothing
            For Each rowEx As DataGridViewRow In ddatos.Rows
                If rowEx.IsNewRow Then Continue For

                If CStr(rowEx.Cells(0).Value) = codigoProducto AndAlso
               CStr(rowEx.Cells(6).Value) = destino2 AndAlso
               CStr(rowEx.Cells(7).Value) = "NO" Then
                    productoExistente = rowEx
                    Exit For
                End If
            Next

            If productoExistente IsNot Nothing Then
                ' Actualizar cantidad y monto
                Dim cantidadActual As Single = 0
                Single.TryParse(CStr(productoExistente.Cells(1).Value), cantidadActual)

                Dim nuevaCantidad As Single = cantidadActual + cantidad
                productoExistente.Cells(1).Value = nuevaCantidad
                productoExistente.Cells(3).Value = nuevaCantidad * CSng(precioSeleccionado)
            Else
                ' No existe todavía, se agrega nueva fila
                ddatos.Rows.Add(codigoProducto, cantidad, nombreProducto, subtotal, "0", comandar, destino2, "NO")
            End If

            ' Resetea la cantidad por defecto
            tcantidad.Text = "1"
            ' Vacía el lector de código de barras
            tcodigodebarras.Clear()

            ' Hace scroll a la última fila
            If ddatos.Rows.Count > 0 Then
                ddatos.FirstDisplayedScrollingRowIndex = ddatos.Rows.Count - 1
                ddatos.Rows(ddatos.Rows.Count - 1).Selected = True
            End If

            sumar() ' << AQUÍ SE ACTUALIZA EL TOTAL EN PANTALLA
            ddatos.ClearSelection()
            EnfocarCodigoDeBarras()
        Catch ex As Exception
            MsgBox("Error al agregar producto por código de barras: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Enter ends a scan, so a scanner that types the code followed by Enter adds the product at
    ''' once. Adding is refused while tcargara still reads "Selecciona M.", that is, before a table
    ''' has been chosen.
    ''' </summary>
    Private Sub tcodigodebarras_KeyDown(sender As Object, e As KeyEventArgs) Handles tcodigodebarras.KeyDown
        If e.KeyCode = Keys.Enter Then
            If tcargara.Text = "Selecciona M." Then
                MsgBox("No has seleccionado a quien cargaras la orden", MsgBoxStyle.Information)
                Exit Sub
            End If
            e.SuppressKeyPress = True ' Evita el "bip" de Windows
            AgregarProductoPorCodigoDeBarras(tcodigodebarras.Text)
            EnfocarCodigoDeBarras()
        End If
    End Sub


    ''' <summary>
    ''' Maps the price-tier label to a price. After trimming and uppercasing, "Precio 2" picks p2,
    ''' "Precio 3" picks p3, and any other text, including the "Precio 1" set in Load, picks p1.
    ''' </summary>
    Private Function ObtenerPrecioSeleccionado(p1 As Decimal, p2 As Decimal, p3 As Decimal) As Decimal
        Dim seleccion As String = tprecioseleccionado.Text.Trim().ToUpper()

        If seleccion = "PRECIO 2" Then
            Return p2
        ElseIf seleccion = "PRECIO 3" Then
            Return p3
        Else
            Return p1 ' por defecto
        End If
    End Function

    ''' <summary>
    ''' Unknown text restarts the cycle at "Precio 1", which keeps the label among the three values
    ''' ObtenerPrecioSeleccionado understands.
    ''' </summary>
    Private Sub tprecioseleccionado_Click(sender As Object, e As EventArgs) Handles tprecioseleccionado.Click
        ' Cicla entre precio 1 → 2 → 3 → 1...
        Dim actual As String = tprecioseleccionado.Text.Trim().ToUpper()

        If actual = "PRECIO 1" Then
            tprecioseleccionado.Text = "Precio 2"
        ElseIf actual = "PRECIO 2" Then
            tprecioseleccionado.Text = "Precio 3"
        ElseIf actual = "PRECIO 3" Then
            tprecioseleccionado.Text = "Precio 1"
        Else
            tprecioseleccionado.Text = "Precio 1"
        End If

        EnfocarCodigoDeBarras()  ' Lo devuelve a donde estaba antes
    End Sub
    ''' <summary>
    ''' Puts the caret in the scanner box with its text selected, so the next scan replaces any
    ''' leftover text. Nothing happens while the form is hidden or disabled.
    ''' </summary>
    Private Sub EnfocarCodigoDeBarras()
        If Me.Visible AndAlso Me.Enabled Then
            tcodigodebarras.Focus()
            tcodigodebarras.SelectAll()
        End If
    End Sub


    Private Sub f_ordenes_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' El cursor vuelve al lector al reactivar el formulario (p. ej. al cerrar un MsgBox o ventana modal)
        EnfocarCodigoDeBarras()
    End Sub


    Private Sub tcodigodebarras_TextChanged(sender As Object, e As EventArgs) Handles tcodigodebarras.TextChanged

    End Sub

    ''' <summary>
    ''' Empties the scanner box and puts focus back in it.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        tcodigodebarras.Clear()
        tcodigodebarras.Focus()
    End Sub

    ' === Precuenta ===
    Private Sub precuenta_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        ' Mono's printer takes a Display unit as a point (1/72 in), not 1/100 in: scaled so the
        ' layout below, in hundredths of an inch, fits the 3.15 in paper.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.ScaleTransform(0.72F, 0.72F)
        ' Lays out the bill from every row of ddatos, saved or not. It prints the title, the date
        ' and table, then one line per row with quantity, wrapped description and a right-aligned
        ' amount. The tip follows when f_menu.valor_propina is not 0, then the total and the user.
        ' Drawing starts at MarginBounds.Left, with y starting at 0.
        Dim y As Single = 0
        Dim x As Single = e.MarginBounds.Left
        Dim ancho As Single = e.MarginBounds.Width

        ' Fuentes
        Dim fuenteNormal As New Font("Consolas", 9, FontStyle.Regular)
        Dim fuenteNegrita As New Font("Consolas", 10, FontStyle.Bold)

        ' Formatos: montos alineados a la derecha y descripción multilínea
        Dim formatoDerecha As New StringFormat()
        formatoDerecha.Alignment = StringAlignment.Far
        formatoDerecha.LineAlignment = StringAlignment.Near

        ' NoClip: Mono's printer clips the last letters of a line that fits the measured width.
        Dim formatoDesc As New StringFormat(StringFormatFlags.LineLimit Or StringFormatFlags.NoClip)
        formatoDesc.Trimming = StringTrimming.Word

        ' es-SV formatting is used for every currency amount on this ticket, whatever culture the
        ' machine uses.
        Dim cultura As New System.Globalization.CultureInfo("es-SV")

        ' Título: nombre comercial si existe
        Dim titulo As String = "PRECUENTA"
        ' Any failure while reading f_menu leaves the default "PRECUENTA" title.
        Try
            If My.Forms.f_menu IsNot Nothing AndAlso f_menu.tnombrecomercial IsNot Nothing Then
                If f_menu.tnombrecomercial.Text.Trim() <> "" Then
                    titulo = f_menu.tnombrecomercial.Text
                End If
            End If
        Catch
        End Try

        e.Graphics.DrawString(titulo, fuenteNegrita, Brushes.Black, x, y)
        y += 18

        ' Fecha y orden
        Try
            ' The date and table lines are printed only when a table name is present.
            If tcargara IsNot Nothing AndAlso tcargara.Text IsNot Nothing AndAlso tcargara.Text.Trim() <> "" Then
                e.Graphics.DrawString("Fecha : " & DateTime.Now, fuenteNormal, Brushes.Black, x, y)
                y += 16
                e.Graphics.DrawString("Orden: " & tcargara.Text, fuenteNormal, Brushes.Black, x, y)
                y += 16
            End If
        Catch
        End Try

        ' A rule of 40 dashes in Consolas, a fixed-width font, separates the header from the
        ' items.
        e.Graphics.DrawString(New String("-"c, 40), fuenteNormal, Brushes.Black, x, y)
        y += 12

        ' Ancho de la columna de montos según el monto más largo esperado
        Dim muestra As String = (9999999.99D).ToString("C", cultura)
        Dim tamMuestra As SizeF = e.Graphics.MeasureString(muestra, fuenteNormal)
        Dim anchoMuestra As Single = tamMuestra.Width
        ' The amount column fits the widest expected amount: the sample's measured width plus 20,
        ' raised to at least 160, then capped at 65% of the printable width. With ancho at 305 the
        ' cap is 198.25, so a sample 120 wide gives 140, which is raised to 160.
        Dim anchoColMonto As Single = anchoMuestra + 20
        If anchoColMonto < 160 Then anchoColMonto = 160
        If anchoColMonto > ancho * 0.65F Then anchoColMonto = ancho * 0.65F
        ' A 40-unit gap is kept free at the right edge for the amounts, the tip and the total.
        Dim margenDerecho As Single = 40

        Dim total As Decimal = 0

        ' Filas
        For Each fila As DataGridViewRow In ddatos.Rows
            If fila.IsNewRow Then Continue For

            Dim cantidad As Decimal = 0
            Dim monto As Decimal = 0
            Dim descripcion As String = ""

            Try
                ' TryParse leaves 0 when it fails, so an unreadable quantity or amount prints as 0
                ' and adds nothing to the total.
                Decimal.TryParse(Convert.ToString(fila.Cells(1).Value), cantidad)
            Catch
            End Try
            Try
                If fila.Cells(2).Value IsNot Nothing Then descripcion = fila.Cells(2).Value.ToString()
            Catch
            End Try
            Try
                Decimal.TryParse(Convert.ToString(fila.Cells(3).Value), monto)
            Catch
            End Try

            ' total sums column 3 only; the tip is added after the loop.
            total += monto

            ' With ancho at 305 and a column of 160, the amount's right edge is at x + 265 and the
            ' description box is 305 - 160 - 6 - 40 = 99 wide, where 6 is the gap between the two.
            Dim rectMonto As New RectangleF(x + ancho - anchoColMonto - margenDerecho, y, anchoColMonto, fuenteNormal.GetHeight(e.Graphics))
            Dim rectDesc As New RectangleF(x, y, ancho - anchoColMonto - 6 - margenDerecho, 1000)
            ' The quantity prints as a whole number. Convert.ToInt32 rounds a decimal to the
            ' nearest even integer on ties, so 2.5 prints 2 and 1.5 prints 2, and negative
            ' quantities print 0.
            Dim cantEntera As Integer = Convert.ToInt32(Math.Max(0D, cantidad))
            Dim linea As String = cantEntera.ToString() & " x " & descripcion
            Dim montoTexto As String = monto.ToString("C", cultura)
            Dim medida As SizeF = e.Graphics.MeasureString(linea, fuenteNormal, CInt(rectDesc.Width), formatoDesc)
            ' A row moves y down by at least one text line, or by the full wrapped height when the
            ' description wraps.
            Dim altoLinea As Single = Math.Max(medida.Height, fuenteNormal.GetHeight(e.Graphics))

            e.Graphics.DrawString(linea, fuenteNormal, Brushes.Black, rectDesc, formatoDesc)
            ' Right-aligned by measuring: Mono's printer drops strings laid out with StringAlignment.Far
            ' in a rectangle (here and below).
            e.Graphics.DrawString(montoTexto, fuenteNormal, Brushes.Black, rectMonto.Right - e.Graphics.MeasureString(montoTexto, fuenteNormal).Width, y)
            y += altoLinea
        Next

        ' Propina
        Dim propina As Single
        ' The tip is read back from the box sumar filled instead of being recomputed. Empty or
        ' unparsable text gives 0.
        If String.IsNullOrWhiteSpace(tpropinavalor.Text) Then
            propina = 0
        Else
            Single.TryParse(tpropinavalor.Text, propina)
        End If

        e.Graphics.DrawString(New String("-"c, 40), fuenteNormal, Brushes.Black, x, y)
        y += 14

        ' The tip line is printed only when a percentage is set, but the tip is added to the total
        ' in either case.
        If f_menu.valor_propina <> 0 Then
            Dim rectPropina As New RectangleF(x, y, ancho - margenDerecho, fuenteNegrita.GetHeight(e.Graphics))
            e.Graphics.DrawString(lpropina.Text & propina.ToString("C", cultura), fuenteNegrita, Brushes.Black, rectPropina.Right - e.Graphics.MeasureString(lpropina.Text & propina.ToString("C", cultura), fuenteNegrita).Width, y)
            y += 22
        End If

        ' Total
        total = CDec(CSng(total) + propina)
        ' The total is the column 3 sum plus the tip, the same as ttotal: 20.00 of items and a
        ' 2.00 tip print TOTAL: with 22.00 in es-SV currency format.
        Dim rectTotal As New RectangleF(x, y, ancho - margenDerecho, fuenteNegrita.GetHeight(e.Graphics))
        e.Graphics.DrawString("TOTAL: " & total.ToString("C", cultura), fuenteNegrita, Brushes.Black, rectTotal.Right - e.Graphics.MeasureString("TOTAL: " & total.ToString("C", cultura), fuenteNegrita).Width, y)
        y += 22

        ' Pie
        e.Graphics.DrawString("** PRECUENTA **", fuenteNormal, Brushes.Black, x, y)
        y += 22
        e.Graphics.DrawString("USUARIO : " & usuario, fuenteNormal, Brushes.Black, x, y)
        y += 22

        ' The bill always ends on this single page, and its two fonts are released.
        e.HasMorePages = False
        fuenteNormal.Dispose()
        fuenteNegrita.Dispose()
    End Sub

    ' Escapa comillas, barras invertidas y demás caracteres especiales para valores de texto en consultas
    Private Function TextoSql(ByVal valor As Object) As String
        ' Convert.ToString turns Nothing or DBNull into an empty string, so callers can pass cell
        ' values and dictionary entries directly, as ClickLinea does with info("descripcion"). The
        ' result is placed inside single quotes in the SQL text.
        Return MySqlHelper.EscapeString(Convert.ToString(valor))
    End Function


End Class
