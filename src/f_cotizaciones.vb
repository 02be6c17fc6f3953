Imports System.Drawing.Printing

Public Class f_cotizaciones
    ''' <summary>
    ''' Shared connection helper. Every query and command in this form goes through it: consultar
    ''' returns a DataTable and ejecutarcomandoOledb runs statements that return no rows.
    ''' </summary>
    Dim data As New conexion
    ''' <summary>
    ''' Filled by datosgenerales from the first row of datosgenerales. pd_PrintPage reads the trade
    ''' name, NIT, activity, address, phone, email and pieticket from these fields. The fields keep
    ''' their previous values when that table is empty.
    ''' </summary>
    Public pieticket, emisor_nombrecomercial, emisor_dui, emisor_nit, emisor_nrc, emisor_telefono, emisor_activadad_codigo, emisor_actividad, _
emisor_tipoestablecimiento_codigo, emisor_departamento_codigo, emisor_departamento, emisor_municipio_codigo, emisor_municipio, emisor_direccion, _
emisor_correo, ambiente, token, clave_publica, clave_privada, clave_api As String
    ''' <summary>
    ''' Returns the trimmed text of one cell, or "" for a null row, a missing cell, Nothing or
    ''' DBNull. Any exception, such as an index out of range, also gives "", so callers never have
    ''' to guard the grid shape themselves.
    ''' </summary>
    Private Function ValorCeldaTexto(ByVal row As DataGridViewRow, ByVal indice As Integer) As String
        Try
            If row Is Nothing Then
                Return ""
            End If

            If row.Cells(indice) Is Nothing Then
                Return ""
            End If

            If row.Cells(indice).Value Is Nothing OrElse IsDBNull(row.Cells(indice).Value) Then
                Return ""
            End If

            Return row.Cells(indice).Value.ToString.Trim
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Parses the cell text with the current culture and thousands grouping allowed. In an en-US
    ''' culture, "1,234.50" gives 1234.5. Empty text gives 0.
    ''' </summary>
    Private Function ValorCeldaDecimal(ByVal row As DataGridViewRow, ByVal indice As Integer) As Decimal
        Try
            Dim texto As String = ValorCeldaTexto(row, indice)

            If texto = "" Then
                Return 0D
            End If

            Dim valorDecimal As Decimal
            If Decimal.TryParse(texto, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, valorDecimal) Then
                Return valorDecimal
            End If

            ' Fallback when culture parsing fails. Val reads only the leading numeric part, so
            ' "12abc" becomes 12 and text with no leading number becomes 0.
            Return Val(texto)
        Catch ex As Exception
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Null-tolerant ToString plus Trim for values read from query results, where columns may hold
    ''' DBNull.
    ''' </summary>
    Private Function TextoSeguro(ByVal valor As Object) As String
        Try
            If valor Is Nothing OrElse IsDBNull(valor) Then
                Return ""
            End If

            Return valor.ToString.Trim
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Null-tolerant decimal conversion. A string argument is converted with the current culture,
    ''' and anything that cannot convert becomes 0 instead of throwing.
    ''' </summary>
    Private Function DecimalSeguro(ByVal valor As Object) As Decimal
        Try
            If valor Is Nothing OrElse IsDBNull(valor) Then
                Return 0D
            End If

            Return Convert.ToDecimal(valor)
        Catch ex As Exception
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Doubles single quotes and backslashes before text is concatenated into SQL literals. For
    ''' example, O'Neil becomes O''Neil. Null input gives "".
    ''' </summary>
    Private Function SqlTexto(ByVal texto As String) As String
        If texto Is Nothing Then
            Return ""
        End If

        Return texto.Replace("\", "\\").Replace("'", "''").Trim
    End Function
    ''' <summary>
    ''' Loads issuer data by column position from the first datosgenerales row, except pieticket,
    ''' which is read by name. If the table's column order changes, every field shifts, so the
    ''' indexes must match the table layout.
    ''' </summary>
    Sub datosgenerales()
        ' f_menu.dconsulta is a grid shared as a scratch result holder, and each query in this
        ' form replaces its DataSource. Values must be read from it right after the query that
        ' filled it.
        f_menu.dconsulta.DataSource = data.consultar("Select * from datosgenerales")
        If f_menu.dconsulta.Rows.Count = 0 Then
            Exit Sub
        End If

        emisor_nombrecomercial = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(2).Value)
        emisor_dui = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(3).Value)
        emisor_nit = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(4).Value)
        emisor_nrc = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(5).Value)
        emisor_telefono = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(6).Value)
        emisor_activadad_codigo = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(7).Value)
        emisor_actividad = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(8).Value)
        emisor_tipoestablecimiento_codigo = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(9).Value)
        emisor_departamento_codigo = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(11).Value)
        emisor_departamento = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(12).Value)
        emisor_municipio_codigo = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(13).Value)
        emisor_municipio = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(14).Value)
        emisor_direccion = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(19).Value)
        emisor_correo = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(15).Value)
        ambiente = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(20).Value)
        token = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(21).Value)
        clave_publica = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(23).Value)
        clave_privada = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(24).Value)
        clave_api = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(25).Value)
        pieticket = TextoSeguro(f_menu.dconsulta.Rows(0).Cells("pieticket").Value)
    End Sub

    ''' <summary>
    ''' Recomputes each line's amount and cost total and the form totals from the grid. Every edit,
    ''' removal, load and save path calls it, so the displayed totals always come from the cells.
    ''' Example: quantity 3, price 2.50 and cost 1.75 give an amount of 7.50 and a cost of 5.25,
    ''' which adds 2.25 to the profit.
    ''' </summary>
    Sub sumar()
        Dim totalGeneral As Decimal = 0D
        Dim totalCostoGeneral As Decimal = 0D
        Dim cantidadRow As Decimal = 0D
        Dim precioRow As Decimal = 0D
        Dim costoRow As Decimal = 0D
        Dim montoRow As Decimal = 0D
        Dim montoCostoRow As Decimal = 0D

        ' IsNewRow skips the grid's blank entry row, which would otherwise be parsed as zeros.
        For Each row As DataGridViewRow In ddatos.Rows
            If row.IsNewRow Then
                Continue For
            End If

            ' The column layout is 0 quantity, 3 unit price, 6 unit cost, 4 line amount and 7 line
            ' cost. Loading rows, saving and printing all rely on this same layout.
            cantidadRow = ValorCeldaDecimal(row, 0)
            precioRow = ValorCeldaDecimal(row, 3)
            costoRow = ValorCeldaDecimal(row, 6)

            montoCostoRow = costoRow * cantidadRow
            montoRow = precioRow * cantidadRow

            ' The amounts are written back as N2 strings with group separators, such as
            ' "1,234.50". Printing strips the separator before converting this cell, and saving
            ' reads these cells directly.
            row.Cells(4).Value = montoRow.ToString("N2")
            row.Cells(7).Value = montoCostoRow.ToString("N2")

            totalGeneral += montoRow
            totalCostoGeneral += montoCostoRow
        Next

        ttotal.Text = totalGeneral.ToString("N2")
        tcostos.Text = totalCostoGeneral.ToString("N2")
        ' Profit is the sales total minus the cost total. The cost and profit boxes are meant to
        ' be seen only when costs are unlocked through bvercostos.
        tutilidad.Text = (totalGeneral - totalCostoGeneral).ToString("N2")
    End Sub

    ''' <summary>
    ''' Print sends pd to the default printer and raises pd_PrintPage, which draws the whole ticket
    ''' from the current form state. The quotation does not have to be saved first.
    ''' </summary>
    Sub ImprimirTicket()
        pd.DocumentName = "TicketSimple"
        pd.Print()
    End Sub
    ''' <summary>
    ''' Declared WithEvents so that pd_PrintPage, through its Handles clause, runs for each page
    ''' this document prints.
    ''' </summary>
    Private WithEvents pd As New PrintDocument

    ''' <summary>
    ''' Draws the ticket top to bottom. yn is the vertical cursor in page units and grows after each
    ''' element. e.HasMorePages is never set, so everything is drawn on a single page. Wrapped
    ''' blocks are drawn in rectangles 100 units tall, but yn advances by the measured height of the
    ''' text.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        Dim fuenteTitulo As New Font("Arial", 14, FontStyle.Bold)
        Dim fuenteHeaders As New Font("Arial", 10, FontStyle.Bold)
        Dim fuenteCuerpo As New Font("Arial", 8)
        Dim fuente As New Font("Arial", 8)
        Dim texto As String
        Dim x As Integer
        Dim fordatos As String
        ' x is the right edge used for right-aligned values. Drawing a value at x - width -
        ' marginLeft makes its text end at 280.
        x = 290
        Dim yn As Single = 20

        ' Centers the title in a 285-wide band: a 95-unit-wide title starts at (285 - 95) / 2 =
        ' 95.
        e.Graphics.DrawString("COTIZACION", fuenteTitulo, Brushes.Black, (285 - e.Graphics.MeasureString("COTIZACION", fuenteTitulo).Width) / 2, yn)
        yn += 30
        e.Graphics.DrawString("Numero :  " & Chr(13) & Chr(10) & tidoperacion.Text, fuente, Brushes.Black, 10, yn)
        yn += 25
        e.Graphics.DrawString("FECHA : ", fuenteHeaders, Brushes.Black, 10, yn)
        ' Right-aligns the date so that it ends at 270 (280 - width - 10).
        e.Graphics.DrawString(Date.Now.ToShortDateString, fuenteHeaders, Brushes.Black, 280 - (e.Graphics.MeasureString(Date.Now.ToShortDateString, fuenteHeaders).Width) - 10, yn)
        yn += 25
        x = 290
        Dim wordWrapWidth As Single = 265
        Dim marginLeft As Integer = 10
        e.Graphics.DrawString("DATOS DEL EMISOR : ", fuenteHeaders, Brushes.Black, 10, yn)
        yn += 25
        e.Graphics.DrawString("NOMBRE :", fuente, Brushes.Black, marginLeft, yn)
        yn += 20
        texto = emisor_nombrecomercial

        ' Long text wraps inside wordWrapWidth. MeasureString with the same width returns the
        ' wrapped height, so the next element starts below the last wrapped line plus a 5-unit
        ' gap.
        e.Graphics.DrawString(texto, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
        yn += CInt(e.Graphics.MeasureString(texto, fuente, wordWrapWidth).Height) + 5

        fordatos = "Centro"
        e.Graphics.DrawString("SUCURSAL :", fuente, Brushes.Black, marginLeft, yn)
        e.Graphics.DrawString(fordatos, fuente, Brushes.Black, x - e.Graphics.MeasureString(fordatos, fuente).Width - marginLeft, yn)
        yn += 25

        fordatos = emisor_nit
        e.Graphics.DrawString("NIT :", fuente, Brushes.Black, marginLeft, yn)
        e.Graphics.DrawString(fordatos, fuente, Brushes.Black, x - e.Graphics.MeasureString(fordatos, fuente).Width - marginLeft, yn)
        yn += 25

        e.Graphics.DrawString("GIRO:", fuente, Brushes.Black, marginLeft, yn)
        yn += 20
        fordatos = emisor_actividad
        e.Graphics.DrawString(fordatos, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
        yn += CInt(e.Graphics.MeasureString(fordatos, fuente, wordWrapWidth).Height) + 5

        e.Graphics.DrawString("DIRECCION:", fuente, Brushes.Black, marginLeft, yn)
        yn += 20
        texto = emisor_direccion
        e.Graphics.DrawString(texto, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
        yn += CInt(e.Graphics.MeasureString(texto, fuente, wordWrapWidth).Height) + 5

        fordatos = emisor_telefono
        e.Graphics.DrawString("TELEFONO :", fuente, Brushes.Black, marginLeft, yn)
        e.Graphics.DrawString(fordatos, fuente, Brushes.Black, x - e.Graphics.MeasureString(fordatos, fuente).Width - marginLeft, yn)
        yn += 25

        e.Graphics.DrawString("CORREO :", fuente, Brushes.Black, marginLeft, yn)
        yn += 20
        fordatos = emisor_correo
        e.Graphics.DrawString(fordatos, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
        yn += CInt(e.Graphics.MeasureString(fordatos, fuente, wordWrapWidth).Height) + 5

        e.Graphics.DrawString("DATOS DEL RECEPTOR : ", fuenteHeaders, Brushes.Black, 10, yn)
        yn += 25

        e.Graphics.DrawString("NOMBRE :", fuente, Brushes.Black, marginLeft, yn)
        yn += 20
        texto = tnombrecliente.Text
        e.Graphics.DrawString(texto, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
        yn += CInt(e.Graphics.MeasureString(texto, fuente, wordWrapWidth).Height) + 5

        ' Column headers for the item lines: quantity at 10, description from 60, and the amount
        ' near the right edge.
        e.Graphics.DrawString("CANT", fuente, Brushes.Black, marginLeft, yn)
        e.Graphics.DrawString("DESCRIPCION", fuente, Brushes.Black, marginLeft + 50, yn)
        e.Graphics.DrawString("MONTO", fuente, Brushes.Black, x - 70, yn)
        yn += 20

        For Each fila As DataGridViewRow In ddatos.Rows
            If fila.IsNewRow Then Continue For

            Dim cantidadLinea As String = ValorCeldaTexto(fila, 0)
            Dim descripcionLinea As String = ValorCeldaTexto(fila, 2) & ", COD." & ValorCeldaTexto(fila, 1)
            ' Cell 4 holds an N2 string such as "1,234.50". Removing the current group separator
            ' gives "1234.50", which DecimalSeguro converts to 1234.5 and F2 prints as 1234.50.
            Dim montoLinea As Decimal = DecimalSeguro(ValorCeldaTexto(fila, 4).Replace(System.Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator, ""))

            e.Graphics.DrawString(cantidadLinea, fuente, Brushes.Black, marginLeft, yn)

            ' The description box is 160 wide (x - 130) and effectively unbounded in height. Its
            ' measured height, not the single-line quantity or amount, decides how far yn moves
            ' for the row.
            Dim rectDescripcion As New RectangleF(marginLeft + 50, yn, x - 130, 1000)
            Dim textSize As SizeF = e.Graphics.MeasureString(descripcionLinea, fuente, rectDescripcion.Width)
            e.Graphics.DrawString(descripcionLinea, fuente, Brushes.Black, rectDescripcion)

            Dim precioLinea As String = montoLinea.ToString("F2")
            e.Graphics.DrawString(precioLinea, fuente, Brushes.Black, x - e.Graphics.MeasureString(precioLinea, fuente).Width - 10, yn)

            yn += CInt(textSize.Height) + 5
        Next

        e.Graphics.DrawString("FORMA DE PAGO : " & tcondicion.Text, fuente, Brushes.Black, 10, yn)
        yn += 25

        Dim fuente_grande As New Font(fuente.FontFamily, fuente.Size + 4, FontStyle.Bold)
        ' The total comes from the ttotal text that sumar wrote, with separators removed before
        ' conversion, and is centered across x.
        texto = "TOTAL A PAGAR : $" & DecimalSeguro(ttotal.Text.Replace(System.Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator, "")).ToString("N2")
        e.Graphics.DrawString(texto, fuente_grande, Brushes.Black, (x - e.Graphics.MeasureString(texto, fuente_grande).Width) / 2, yn)
        yn += 25
        e.Graphics.DrawString("Condición de Pago : " & tcondicion.Text, fuenteHeaders, Brushes.Black, marginLeft, yn)
        yn += 25

        'Comentario:
        If Not tcomentario.Text.Trim = "" Then
            e.Graphics.DrawString("COMENTARIO :", fuenteHeaders, Brushes.Black, marginLeft, yn)
            yn += 20
            texto = tcomentario.Text
            e.Graphics.DrawString(texto, fuente, Brushes.Black, New RectangleF(marginLeft, yn, wordWrapWidth, 100))
            yn += CInt(e.Graphics.MeasureString(texto, fuente, wordWrapWidth).Height) + 10
        End If

        yn += 15
        ' The footer text comes from the pieticket column in datosgenerales.
        e.Graphics.DrawString(pieticket, fuenteHeaders, Brushes.Black, marginLeft, yn)
        yn += 25

        ' The fonts are created for each page and disposed here once all drawing is finished.
        fuente_grande.Dispose()
        fuente.Dispose()
        fuenteCuerpo.Dispose()
        fuenteHeaders.Dispose()
        fuenteTitulo.Dispose()
    End Sub

    ''' <summary>
    ''' Startup order: make sure the extra detail columns exist, hide the cost columns, load the
    ''' issuer data, then rebuild the grid from the draft rows and total it.
    ''' </summary>
    Private Sub f_cotizaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        verificar_crear_campos_cotizaciones_detalle()
        ' Columns 6 to 8 are unit cost, cost total and provider. They stay hidden until bvercostos
        ' verifies an administrator password.
        ddatos.Columns(6).Visible = False
        ddatos.Columns(7).Visible = False
        ddatos.Columns(8).Visible = False


        datosgenerales()
        bguardar.Enabled = False
        ' Rows with idoperacion '0' are draft lines that have not been saved to a numbered
        ' quotation. Saving a new quotation and pressing bnuevo both delete them.
        f_menu.dconsulta.DataSource = data.consultar("Select * from cotizaciones_detalle where idoperacion = '0'")
        Dim costof As Decimal
        Dim proveedorf As String
        Dim costo_mondef As Decimal
        Dim linkimagenf As String
        Dim descripcionf As String
        Dim monto_cantidadf As Decimal
        Dim monto_produccion As Decimal
        Dim idvent As String
        Dim cantidadf As Decimal
        ' Lines that f_itempersonalizado put in the grid before the form was first shown are among the draft rows read here.
        ddatos.Rows.Clear()
        ' Draft rows are read by position: 8 is quantity, 9 is code, 10 is description, 11 is unit
        ' price and 12 is amount. The added columns are read by name because they were appended
        ' with ALTER TABLE.
        For Each fila As DataGridViewRow In f_menu.dconsulta.Rows
            If fila.IsNewRow Then Continue For

            cantidadf = DecimalSeguro(fila.Cells(8).Value)
            idvent = TextoSeguro(fila.Cells(9).Value)
            descripcionf = TextoSeguro(fila.Cells(10).Value)
            monto_cantidadf = DecimalSeguro(fila.Cells(11).Value)
            monto_produccion = DecimalSeguro(fila.Cells(12).Value)
            costo_mondef = DecimalSeguro(fila.Cells("costo").Value)
            costof = DecimalSeguro(fila.Cells("montocosto").Value)
            proveedorf = TextoSeguro(fila.Cells("proveedor").Value)
            linkimagenf = TextoSeguro(fila.Cells("linkimagen").Value)

            ' The argument order must follow the grid's column order: quantity, code, description,
            ' price, amount, image link, cost, cost total, provider.
            ddatos.Rows.Add(cantidadf, idvent, descripcionf, monto_cantidadf, monto_produccion, linkimagenf, costo_mondef, costof, proveedorf)

        Next
        sumar()
    End Sub

    Private Sub bbuscarclientes_Click(sender As Object, e As EventArgs) Handles bbuscarclientes.Click
        f_clientes_consultarapida.Show()
    End Sub

    ''' <summary>
    ''' Adds costo, montocosto, proveedor and comentario to cotizaciones_detalle when they are
    ''' missing, so older databases work with the inserts and named reads below. The load, save and
    ''' lookup paths call it, and it does nothing once the columns exist.
    ''' </summary>
    Private Sub verificar_crear_campos_cotizaciones_detalle()
        Try
            ' If validar_si_existe_campo fails, it reports False and the ALTER is tried anyway. An
            ' error from that ALTER is caught below and shown as a message.
            If Not validar_si_existe_campo("cotizaciones_detalle", "costo") Then
                data.ejecutarcomandoOledb("ALTER TABLE cotizaciones_detalle ADD COLUMN costo FLOAT NOT NULL DEFAULT 0")
            End If
            If Not validar_si_existe_campo("cotizaciones_detalle", "montocosto") Then
                data.ejecutarcomandoOledb("ALTER TABLE cotizaciones_detalle ADD COLUMN montocosto FLOAT NOT NULL DEFAULT 0")
            End If
            If Not validar_si_existe_campo("cotizaciones_detalle", "proveedor") Then
                data.ejecutarcomandoOledb("ALTER TABLE cotizaciones_detalle ADD COLUMN proveedor VARCHAR(255) NOT NULL DEFAULT ''")
            End If
            If Not validar_si_existe_campo("cotizaciones_detalle", "comentario") Then
                data.ejecutarcomandoOledb("ALTER TABLE cotizaciones_detalle ADD COLUMN comentario TEXT")
            End If
        Catch ex As Exception
            MsgBox("Error al verificar o crear campos en cotizaciones_detalle: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Checks for the column with a MySQL SHOW COLUMNS ... LIKE query and treats any returned row
    ''' as a match. A query error shows a message and counts as missing.
    ''' </summary>
    Private Function validar_si_existe_campo(tabla As String, campo As String) As Boolean
        Try
            Dim resultado As DataTable = data.consultar("SHOW COLUMNS FROM " & tabla & " LIKE '" & campo & "'")
            If resultado.Rows.Count > 0 Then
                Return True ' Campo existe
            Else
                Return False ' Campo no existe
            End If
        Catch ex As Exception
            MsgBox("Error al validar el campo '" & campo & "': " & ex.Message, MsgBoxStyle.Critical, "Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the grid as a quotation. If rows already exist for the shown id, it deletes and
    ''' rewrites them. Otherwise it takes the next number from correlativos. Either way it stores
    ''' one cotizaciones_detalle row per grid line, with the header data repeated on each row, and
    ''' then offers printing and resets the form.
    ''' </summary>
    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        verificar_crear_campos_cotizaciones_detalle()

        Dim comentario As String = tcomentario.Text.Trim


        ' Both the payment condition and the client name must be non-blank.
        If tcondicion.Text.Trim = "" Or tnombrecliente.Text.Trim.Length = 0 Then
            MsgBox("Debes complementar los datos.", MsgBoxStyle.Critical, "Aviso")
        ElseIf ddatos.Rows.Count = 0 OrElse (ddatos.Rows.Count = 1 AndAlso ddatos.Rows(0).IsNewRow) Then
            MsgBox("Debes agregar al menos un producto o servicio.", MsgBoxStyle.Critical, "Aviso")
        Else
            Dim codigo As Decimal
            Dim descripcion As String
            Dim detalle As String
            Dim idcorrelativo As Integer
            Dim fechainicio As Date
            Dim precio_unitario As Decimal
            Dim monto As Decimal
            Dim linkimagen As String
            Dim monto_total_costo, costo_unitario As Decimal
            Dim fechaultima As Integer
            Dim proveedorf As String
            Try
                ' Recomputes the totals so that cells 4 and 7 and ttotal hold current values
                ' before they are read for the insert.
                sumar()

                fechainicio = "1/1/2024"
                ' fecha_count and vence_count store day counts from the fixed start in
                ' fechainicio. If today is 10 days after that start, fechaultima is 10.
                fechaultima = DateDiff(DateInterval.Day, fechainicio, Date.Now.Date)
                Dim fecha_count_form As Integer = DateDiff(DateInterval.Day, fechainicio, tvence.Value.Date)

                Dim totaFactura As Decimal = FormatNumber(ttotal.Text, 2)
                Dim n_venta As String

                ' When no id is shown, a long digit string stands in for it. The lookup then
                ' matches no saved quotation, and the new-number branch runs.
                If ((tidoperacion.TextLength = 0) = True) Then
                    n_venta = "99999999999999999999999999"
                Else
                    n_venta = tidoperacion.Text.Trim
                End If

                ' Existing rows for this id decide between updating an existing quotation and
                ' creating a new one.
                f_menu.dconsulta.DataSource = data.consultar("Select * from cotizaciones_detalle where idoperacion = '" & SqlTexto(n_venta) & "'")
                If f_menu.dconsulta.Rows.Count > 0 Then
                    If MsgBox("¿Desea actualizar esta cotización?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Confirmación") = MsgBoxResult.Yes Then
                        ' An update keeps the current number. All old detail rows are deleted and
                        ' every grid line is inserted again, so lines removed from the grid
                        ' disappear from the database.
                        idcorrelativo = Val(tidoperacion.Text)
                        data.ejecutarcomandoOledb("Delete from cotizaciones_detalle where idoperacion = '" & SqlTexto(tidoperacion.Text) & "'")
                        For Each fila As DataGridViewRow In ddatos.Rows
                            If fila.IsNewRow Then Continue For

                            codigo = ValorCeldaDecimal(fila, 0)
                            descripcion = ValorCeldaTexto(fila, 1)
                            detalle = ValorCeldaTexto(fila, 2)
                            precio_unitario = ValorCeldaDecimal(fila, 3)
                            ' Cells 4 and 7 hold the N2 strings written by sumar and are converted
                            ' implicitly to Decimal here.
                            monto = fila.Cells(4).Value
                            linkimagen = ValorCeldaTexto(fila, 5)
                            costo_unitario = ValorCeldaDecimal(fila, 6)
                            monto_total_costo = fila.Cells(7).Value
                            proveedorf = ValorCeldaTexto(fila, 8)

                            ' One row per grid line. Decimals are written with the invariant
                            ' culture so that the decimal point is always a period, dates use
                            ' yyyy-MM-dd, and text passes through SqlTexto. totalapagar repeats
                            ' the quotation total on every line.
                            data.ejecutarcomandoOledb("Insert into cotizaciones_detalle (fecha, fecha_count, idcliente, nombre, vence, vence_count, " _
                                                          & "condiciondepago, cantidad, codigo, descripcion, precio, monto, idoperacion, totalapagar, linkimagen, " _
                                                          & "montocosto, costo, proveedor, comentario) values ('" & Format(Date.Now.Date, "yyyy-MM-dd") _
                                                          & "', '" & fechaultima & "', '" & SqlTexto(tidcliente.Text) & "', '" & SqlTexto(tnombrecliente.Text) & "', '" & Format(tvence.Value.Date, "yyyy-MM-dd") _
                                                          & "', '" & fecha_count_form _
                                                          & "', '" & SqlTexto(tcondicion.Text) & "', '" & codigo.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                          & "', '" & SqlTexto(descripcion) & "', '" & SqlTexto(detalle) & "', '" & precio_unitario.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                           & "', '" & monto.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & idcorrelativo & "', '" & totaFactura.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                           & "', '" & SqlTexto(linkimagen) & "', '" & monto_total_costo.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & costo_unitario.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & SqlTexto(proveedorf) & "', '" & SqlTexto(comentario) & "')")
                        Next
                        f_menu.actualizarlabelcotizacion()
                        MsgBox("✅ Cotización actualizada exitosamente.", MsgBoxStyle.Information, "Correcto")
                    Else
                        ' Declining the update leaves the database untouched and skips both the
                        ' print prompt and the form reset.
                        Exit Sub
                    End If
                Else
                    ' The correlativos row with descripcion 'cotizacion' holds the last number
                    ' used, in cell 2.
                    f_menu.dconsulta.DataSource = data.consultar("Select * from correlativos where descripcion = 'cotizacion'")
                    If f_menu.dconsulta.Rows.Count = 0 Then
                        MsgBox("No se encontró el correlativo de cotización.", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    Else
                        ' The next number is the stored one plus 1. For example, a stored 41 gives
                        ' quotation 42.
                        idcorrelativo = Val(f_menu.dconsulta.Rows(0).Cells(2).Value) + 1

                        For Each filadet As DataGridViewRow In ddatos.Rows
                            If filadet.IsNewRow Then Continue For

                            codigo = ValorCeldaDecimal(filadet, 0)
                            descripcion = ValorCeldaTexto(filadet, 1)
                            detalle = ValorCeldaTexto(filadet, 2)
                            precio_unitario = ValorCeldaDecimal(filadet, 3)
                            monto = filadet.Cells(4).Value
                            linkimagen = ValorCeldaTexto(filadet, 5)
                            costo_unitario = ValorCeldaDecimal(filadet, 6)
                            monto_total_costo = filadet.Cells(7).Value
                            proveedorf = ValorCeldaTexto(filadet, 8)

                            data.ejecutarcomandoOledb("Insert into cotizaciones_detalle (fecha, fecha_count, idcliente, nombre, vence, vence_count, " _
                                                          & "condiciondepago, cantidad, codigo, descripcion, precio, monto, idoperacion, totalapagar, linkimagen, " _
                                                          & "montocosto, costo, proveedor, comentario) values ('" & Format(Date.Now.Date, "yyyy-MM-dd") _
                                                          & "', '" & fechaultima & "', '" & SqlTexto(tidcliente.Text) & "', '" & SqlTexto(tnombrecliente.Text) & "', '" & Format(tvence.Value.Date, "yyyy-MM-dd") _
                                                          & "', '" & fecha_count_form _
                                                          & "', '" & SqlTexto(tcondicion.Text) & "', '" & codigo.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                          & "', '" & SqlTexto(descripcion) & "', '" & SqlTexto(detalle) & "', '" & precio_unitario.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                           & "', '" & monto.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & idcorrelativo & "', '" & totaFactura.ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                                           & "', '" & SqlTexto(linkimagen) & "', '" & monto_total_costo.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & costo_unitario.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', '" & SqlTexto(proveedorf) & "', '" & SqlTexto(comentario) & "')")


                        Next

                        ' The counter is stored only after all lines are inserted. If an insert
                        ' throws, the catch below runs and the counter is not advanced.
                        data.ejecutarcomandoOledb("Update correlativos set numero = '" & idcorrelativo & "' where descripcion = 'cotizacion'")
                        ' The draft lines are now saved under the new number, so the '0' copies
                        ' are removed.
                        data.ejecutarcomandoOledb("Delete from cotizaciones_detalle where idoperacion = '0'")
                        ' Setting the id fires tidoperacion_TextChanged, which reloads the form
                        ' from the rows just saved.
                        tidoperacion.Text = idcorrelativo.ToString

                        f_menu.actualizarlabelcotizacion()
                        MsgBox("✅ Guardado exitosamente.", MsgBoxStyle.Information, "Correcto")
                    End If
                End If

                ' Printing goes through bimprimir, so the user still chooses between the ticket
                ' and the f_rcotizaciones report.
                If MsgBox("¿Desea imprimir el documento?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Impresión") = MsgBoxResult.Yes Then
                    bimprimir.PerformClick()
                End If

                ' The form is reset after every completed save, whether or not it was printed.
                bnuevo.PerformClick()
            Catch ex As Exception
                MsgBox("Ocurrió un error al guardar: " & ex.Message, MsgBoxStyle.Critical, "Error")
            End Try
        End If
    End Sub

    Private Sub bbuscarcotizacion_Click(sender As Object, e As EventArgs) Handles bbuscarcotizacion.Click
        f_cotizaciones_consulta.Show()
    End Sub

    ''' <summary>
    ''' Clears the form for a new quotation and deletes the '0' draft rows, so the next load starts
    ''' empty. Clearing the name also disables save through tnombrecliente_TextChanged.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        bguardar.Enabled = False
        tnombrecliente.Clear()
        tcondicion.Text = "Contado"
        tidcliente.Clear()
        tidoperacion.Clear()
        tcomentario.Clear()
        ddatos.Rows.Clear()
        sumar()
        data.ejecutarcomandoOledb("Delete from cotizaciones_detalle where idoperacion = '0'")
        f_menu.actualizarlabelcotizacion()
    End Sub

    ''' <summary>
    ''' Column 9 is the delete action. Removing the current row is followed by sumar so that the
    ''' totals drop that line.
    ''' </summary>
    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 9 Then
            If MsgBox("Desea eliminar este producto? ", vbYesNo + vbInformation) = MsgBoxResult.Yes Then
                If ddatos.CurrentRow IsNot Nothing AndAlso Not ddatos.CurrentRow.IsNewRow Then
                    ddatos.Rows.Remove(ddatos.CurrentRow)
                    sumar()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any non-empty id loads that quotation. The header comes from the first detail row, and the
    ''' grid is rebuilt from all its rows. This fires both when a quotation is opened elsewhere and
    ''' after a new save.
    ''' </summary>
    Private Sub tidoperacion_TextChanged(sender As Object, e As EventArgs) Handles tidoperacion.TextChanged
        If tidoperacion.TextLength = 0 = False Then
            verificar_crear_campos_cotizaciones_detalle()
            Dim codigo As Decimal
            Dim descripcion As String
            Dim detalle As String
            Dim totalapagar As Decimal
            Dim monto As Decimal
            Dim linkimagen As String
            Dim monto_total_costo, costo_unitario As Decimal
            Dim proveedor As String

            ' The id is escaped with SqlTexto and compared as text against idoperacion.
            f_menu.dconsulta.DataSource = data.consultar("Select * from cotizaciones_detalle where idoperacion = '" & SqlTexto(tidoperacion.Text) & "'")
            If f_menu.dconsulta.Rows.Count > 0 Then
                tnombrecliente.Text = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(4).Value)
                tidcliente.Text = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(3).Value)
                tcondicion.Text = TextoSeguro(f_menu.dconsulta.Rows(0).Cells(7).Value)
                tcomentario.Text = TextoSeguro(f_menu.dconsulta.Rows(0).Cells("comentario").Value)
                Try
                    ' An unparseable due date leaves tvence unchanged and does not stop the load.
                    tvence.Value = CDate(f_menu.dconsulta.Rows(0).Cells(5).Value)
                Catch ex As Exception

                End Try
                ' The saved rows use the same positional layout as the draft rows read in
                ' f_cotizaciones_Load, so both paths fill the grid the same way.
                ddatos.Rows.Clear()

                For Each param_row As DataGridViewRow In f_menu.dconsulta.Rows
                    If param_row.IsNewRow Then Continue For

                    codigo = DecimalSeguro(param_row.Cells(8).Value)
                    descripcion = TextoSeguro(param_row.Cells(9).Value)
                    detalle = TextoSeguro(param_row.Cells(10).Value)
                    totalapagar = DecimalSeguro(param_row.Cells(11).Value)
                    monto = DecimalSeguro(param_row.Cells(12).Value)
                    linkimagen = TextoSeguro(param_row.Cells("linkimagen").Value)
                    costo_unitario = DecimalSeguro(param_row.Cells("costo").Value)
                    monto_total_costo = DecimalSeguro(param_row.Cells("montocosto").Value)
                    proveedor = TextoSeguro(param_row.Cells("proveedor").Value)

                    ddatos.Rows.Add(codigo, descripcion, detalle, totalapagar, monto, linkimagen, costo_unitario, monto_total_costo, proveedor)
                Next
                sumar()
            Else
                MsgBox("No encontramos registro", MsgBoxStyle.Critical)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Save is enabled only while a client name is present. bguardar_Click also checks the name
    ''' again before saving.
    ''' </summary>
    Private Sub tnombrecliente_TextChanged(sender As Object, e As EventArgs) Handles tnombrecliente.TextChanged
        If tnombrecliente.TextLength = 0 = False Then
            bguardar.Enabled = True
        Else
            bguardar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Yes prints the ticket from the current form. No opens the f_rcotizaciones report, which
    ''' needs a saved numeric id.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles bimprimir.Click
        If MsgBox("Desea Imprimir en Ticket ? ", vbYesNo + vbInformation) = MsgBoxResult.Yes Then
            ImprimirTicket()
        Else
            If tidoperacion.TextLength = 0 Then
                MsgBox("Debe ser guardada para imprimir")
            Else
                ' CInt throws if the id text is not numeric. This handler has no Try, so the
                ' exception is not caught here.
                f_rcotizaciones.idoperacion = CInt(tidoperacion.Text)
                f_rcotizaciones.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Totals are recomputed after every cell edit, so amounts follow changes to quantity, price or
    ''' cost.
    ''' </summary>
    Private Sub ddatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellEndEdit
        sumar()
    End Sub

    ''' <summary>
    ''' Tracks whether the cost columns are shown, so bvercostos can act as a toggle. Hiding needs
    ''' no password, but showing does.
    ''' </summary>
    Private costos_visibles As Boolean = False

    Private Sub bvercostos_Click(sender As Object, e As EventArgs) Handles bvercostos.Click
        If costos_visibles Then
            ddatos.Columns(6).Visible = False
            ddatos.Columns(7).Visible = False
            ddatos.Columns(8).Visible = False
            tgruposcostos.Visible = False
            costos_visibles = False
            MsgBox("🔒 Costos ocultos", MsgBoxStyle.Information, "Control de acceso")
        Else
            ' TopMost is dropped while the InputBox is open so that the prompt can appear above
            ' this form. It is set back to True afterwards, whatever its earlier value.
            TopMost = False
            Dim pass As String = InputBox("🔐 Ingrese contraseña de administrador:", "Acceso a costos", "")
            TopMost = True
            If pass = "" Then
                MsgBox("⚠ Debe ingresar la contraseña", MsgBoxStyle.Exclamation, "Aviso")

            Else
                ' Consultar si la contraseña corresponde a un usuario con rol "administrador"
                Dim consulta As DataTable = data.consultar("SELECT * FROM usuarios WHERE contrasena = '" & SqlTexto(pass) & "' AND rol = 'ADMINISTRADOR'")
                ' Access is granted when at least one user row has that password and the
                ' ADMINISTRADOR role.
                If consulta.Rows.Count > 0 Then
                    ddatos.Columns(6).Visible = True
                    ddatos.Columns(7).Visible = True
                    ddatos.Columns(8).Visible = True
                    tgruposcostos.Visible = True
                    costos_visibles = True
                    MsgBox("✅ Acceso concedido. Costos visibles", MsgBoxStyle.Information, "Correcto")
                Else
                    MsgBox("❌ Contraseña incorrecta o no tiene permisos", MsgBoxStyle.Critical, "Acceso denegado")
                End If
            End If
        End If

    End Sub
End Class
