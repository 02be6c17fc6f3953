' Draws a narrow receipt for one issued document onto the print page. It reloads the document
' header from documentosemitidos and its priced lines from kardex by idoperacion, then lays out in
' order: header codes, title, date, optional issuer and receiver blocks, items, totals, payment
' methods, change, payment condition, seller and a QR image. A running vertical offset, espacio,
' carries the layout downward, and each block draws at the current offset before advancing it.
' Issuer data is read from the f_menu form, while the type check and branch label come from the
' current row of ddatos, so a row must be selected before printing. Everything goes onto one page,
' since HasMorePages is never set.
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports MessagingToolkit.QRCode
Imports System.Drawing
Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form

    Private Sub pd_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles pd.PrintPage
        ' Backslashes and single quotes are doubled before idoperacion goes inside the literal, so
        ' O'Neil becomes O''Neil. The query must return at least one row, because every header
        ' value below is read from Rows(0).
        ddocumentosemitidos.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & Replace(Replace(idoperacion, "\", "\\"), "'", "''") & "'")
        ' Only lines with a nonzero unit price are loaded, so zero-price kardex entries never
        ' appear on the ticket.
        dkardex.DataSource = data.consultar("Select * from kardex where idoperacion = '" & Replace(Replace(idoperacion, "\", "\\"), "'", "''") & "' and preciounitario <> 0")
        Dim codgeneracion, sello, fecha, tipo_documento, cliente, no_ticket, qr As String
        fecha = ddocumentosemitidos.Rows(0).Cells("fecha").Value.ToString
        no_ticket = ddocumentosemitidos.Rows(0).Cells("numerodecontrol").Value.ToString
        codgeneracion = ddocumentosemitidos.Rows(0).Cells("codigogeneracion").Value.ToString
        sello = ddocumentosemitidos.Rows(0).Cells("sello").Value.ToString

        tipo_documento = ddocumentosemitidos.Rows(0).Cells("tipodocumento").Value.ToString
        cliente = ddocumentosemitidos.Rows(0).Cells("cliente").Value.ToString
        Dim correo, telefono, direccion, municipio, departamento As String
        correo = ddocumentosemitidos.Rows(0).Cells("correo").Value.ToString
        telefono = ddocumentosemitidos.Rows(0).Cells("telefono").Value.ToString
        direccion = ddocumentosemitidos.Rows(0).Cells("direccion").Value.ToString
        municipio = ddocumentosemitidos.Rows(0).Cells("municipio").Value.ToString
        departamento = ddocumentosemitidos.Rows(0).Cells("depto").Value.ToString
        Dim turismo, efectivo, cheque, tarjeta, transferencia, otros As Single
        ' Numeric columns are turned into text and then converted to Single. A value that does not
        ' parse as a number under the current culture throws here, which aborts the page.
        turismo = CType(ddocumentosemitidos.Rows(0).Cells("tri_turismo").Value.ToString, Single)
        efectivo = CType(ddocumentosemitidos.Rows(0).Cells("fp_efectivo").Value.ToString, Single)
        cheque = CType(ddocumentosemitidos.Rows(0).Cells("fp_cheque").Value.ToString, Single)
        tarjeta = CType(ddocumentosemitidos.Rows(0).Cells("fp_tarjeta").Value.ToString, Single)
        transferencia = CType(ddocumentosemitidos.Rows(0).Cells("fp_transferencia").Value.ToString, Single)
        otros = CType(ddocumentosemitidos.Rows(0).Cells("fp_otros").Value.ToString, Single)
        Dim vendedor As String
        vendedor = ddocumentosemitidos.Rows(0).Cells("vendedor").Value.ToString
        qr = ddocumentosemitidos.Rows(0).Cells("qr").Value.ToString
        Dim total As Single
        total = CType(ddocumentosemitidos.Rows(0).Cells("totalapagar").Value.ToString, Single)

        Dim font2 As New Font("Arial", 10, FontStyle.Bold)
        Dim font3 As New Font("Arial", 8)
        Dim fuente As New Font("Arial", 8)

        Dim espacio As Single = 20
        ' The business name is centered in a 285-unit band using x = (285 - text width) / 2. For
        ' example, a name 125 units wide starts at x 80.
        e.Graphics.DrawString(My.Forms.f_menu.tnombrecomercial.Text, font2, Brushes.Black, (285 - e.Graphics.MeasureString(My.Forms.f_menu.tnombrecomercial.Text, font2).Width) / 2, espacio)
        espacio += 30
        ' The label and value are separated by CR LF, so the value prints on the next line. The
        ' 25-unit advance leaves room for both 8-point lines.
        e.Graphics.DrawString("Numero de Control : " + Chr(13) + Chr(10) + no_ticket, fuente, Brushes.Black, 10, espacio)
        espacio += 25
        e.Graphics.DrawString("Codigo Generacion : " + Chr(13) + Chr(10) + codgeneracion, fuente, Brushes.Black, 10, espacio)
        espacio += 25
        e.Graphics.DrawString("Sello : " + Chr(13) + Chr(10) + sello, fuente, Brushes.Black, 10, espacio)
        espacio += 25
        Dim fontTitulo As New Font("Arial", 12, FontStyle.Bold Or FontStyle.Underline)
        ' The leading line break pushes the title one line below espacio, and x is derived from
        ' (265 - measured width) / 2. The following 65-unit advance covers that blank line plus
        ' the 12-point title.
        e.Graphics.DrawString(Chr(13) + Chr(10) + tipo_documento, fontTitulo, Brushes.Black, (265 - e.Graphics.MeasureString(tipo_documento, font2).Width) / 2, espacio)
        espacio += 65
        ' The hour is taken from the clock at print time, so a reprint shows when it was printed.
        ' The date, by contrast, comes from the stored document row.
        Dim hora As Date = Date.Now : hora = hora.ToString("HH:mm:ss")
        e.Graphics.DrawString("FECHA : ", font2, Brushes.Black, 10, espacio)
        ' The date and hour text starts at 160 minus the date's width minus 10. For example, a
        ' date 70 units wide starts at x 80.
        e.Graphics.DrawString(fecha & " HORA : " & hora, font2, Brushes.Black, 160 - e.Graphics.MeasureString(fecha, font2).Width - 10, espacio)
        espacio += 25

        ' TotalWidth is the right edge for right-aligned values, placed at x = 290 - width -
        ' margin. totalprecio (265) is the wrap width for long free text.
        Dim TotalWidth As Integer = 290
        Dim totalprecio As Single = 265
        Dim margin As Integer = 10

        ' When column 5 of the selected ddatos row holds "16", the whole issuer and receiver
        ' section is skipped. The QR image further down is skipped in that case too.
        If ddatos.CurrentRow.Cells(5).Value <> "16" Then

            e.Graphics.DrawString("DATOS DEL EMISOR : ", font2, Brushes.Black, 10, espacio)
            espacio += 25
            e.Graphics.DrawString("NOMBRE :", font3, Brushes.Black, margin, espacio)
            espacio += 20

            Dim txtnombredevendedor As String = My.Forms.f_menu.tnombrecomercial.Text

            ' Long text is drawn into a 265-wide rectangle. The cursor then advances by the height
            ' MeasureString reports for that same width, plus 5, so a name that wraps to two lines
            ' pushes everything after it down by two lines.
            e.Graphics.DrawString(txtnombredevendedor, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
            espacio += CInt(e.Graphics.MeasureString(txtnombredevendedor, font3, CInt(totalprecio)).Height) + 5

            Dim vendedor_sucursal As String = My.Forms.f_menu.suc_alias
            e.Graphics.DrawString("SUCURSAL :", font3, Brushes.Black, margin, espacio)
            ' The value is right-aligned at x = 290 - width - 10. For example, a value 60 units
            ' wide starts at x 220.
            e.Graphics.DrawString(vendedor_sucursal, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(vendedor_sucursal, font3).Width - margin, espacio)
            espacio += 25

            Dim vendedor_nit As String = My.Forms.f_menu.emisor_nit
            e.Graphics.DrawString("NIT :", font3, Brushes.Black, margin, espacio)
            e.Graphics.DrawString(vendedor_nit, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(vendedor_nit, font3).Width - margin, espacio)
            espacio += 25

            e.Graphics.DrawString("GIRO:", font3, Brushes.Black, margin, espacio)
            espacio += 20
            Dim vendedoractividad As String = My.Forms.f_menu.emisor_actividad
            e.Graphics.DrawString(vendedoractividad, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
            espacio += CInt(e.Graphics.MeasureString(vendedoractividad, font3, CInt(totalprecio)).Height) + 5

            e.Graphics.DrawString("DIRECCION:", font3, Brushes.Black, margin, espacio)
            espacio += 20
            Dim vendedor_direccion As String = My.Forms.f_menu.suc_direccion
            e.Graphics.DrawString(vendedor_direccion, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
            espacio += CInt(e.Graphics.MeasureString(vendedor_direccion, font3, CInt(totalprecio)).Height) + 5

            ' A Nothing phone becomes an empty string before Trim. A blank or whitespace-only
            ' phone omits the whole TELEFONO row.
            Dim vendedor_telefono As String = (If(My.Forms.f_menu.suc_telefono, "")).Trim()
            If vendedor_telefono.Length > 0 Then
                e.Graphics.DrawString("TELEFONO :", font3, Brushes.Black, margin, espacio)
                e.Graphics.DrawString(vendedor_telefono, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(vendedor_telefono, font3).Width - margin, espacio)
                espacio += 25
            End If


            e.Graphics.DrawString("CORREO :", font3, Brushes.Black, margin, espacio)
            espacio += 20
            Dim txtcorreodevendedor As String = My.Forms.f_menu.emisor_correo
            e.Graphics.DrawString(txtcorreodevendedor, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
            espacio += CInt(e.Graphics.MeasureString(txtcorreodevendedor, font3, CInt(totalprecio)).Height) + 5

            e.Graphics.DrawString("DATOS DEL RECEPTOR : ", font2, Brushes.Black, 10, espacio)
            espacio += 25
            e.Graphics.DrawString("NOMBRE :", font3, Brushes.Black, margin, espacio)
            espacio += 20
            e.Graphics.DrawString(cliente, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
            espacio += CInt(e.Graphics.MeasureString(cliente, font3, CInt(totalprecio)).Height) + 5
            ' Each optional receiver field prints only when non-empty; a database null arrives
            ' here as an empty string through ToString. The label takes 20 units and the wrapped
            ' value its measured height plus 5.
            If correo.Length > 0 Then
                e.Graphics.DrawString("CORREO :", font3, Brushes.Black, margin, espacio)
                espacio += 20
                e.Graphics.DrawString(correo, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
                espacio += CInt(e.Graphics.MeasureString(correo, font3, CInt(totalprecio)).Height) + 5
            End If
            If telefono.Length > 0 Then
                e.Graphics.DrawString("TELEFONO :", font3, Brushes.Black, margin, espacio)
                espacio += 20
                e.Graphics.DrawString(telefono, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
                espacio += CInt(e.Graphics.MeasureString(telefono, font3, CInt(totalprecio)).Height) + 5
            End If
            If direccion.Length > 0 Then
                e.Graphics.DrawString("DIRECCION :", font3, Brushes.Black, margin, espacio)
                espacio += 20
                ' The address is printed as one wrapped string built from street, municipio and
                ' depto, joined by commas.
                Dim dd As String = direccion + ", " + municipio + ", " + departamento
                e.Graphics.DrawString(dd, font3, Brushes.Black, New RectangleF(margin, espacio, totalprecio, 100))
                espacio += CInt(e.Graphics.MeasureString(dd, font3, CInt(totalprecio)).Height) + 5
            End If
        End If
        ' Column headers sit at x 10 (quantity), 60 (description) and 220 (amount), matching the
        ' positions used for each item row below.
        e.Graphics.DrawString("CANT", font3, Brushes.Black, margin, espacio)
        e.Graphics.DrawString("DESCRIPCION", font3, Brushes.Black, margin + 50, espacio)
        e.Graphics.DrawString("MONTO", font3, Brushes.Black, TotalWidth - 70, espacio)
        espacio += 20
        Dim marca As String
        For Each row As DataGridViewRow In dkardex.Rows
            ' A mark is picked by sale type and appended to the amount: AFECTAS gives [A], EXENTAS
            ' gives [E] and NO SUJETAS gives [N].
            Select Case row.Cells("tipodeventa").Value
                Case "AFECTAS"
                    marca = " [A]"
                Case "EXENTAS"
                    marca = " [E]"
                Case "NO SUJETAS"
                    marca = " [N]"
            End Select

            ' The grid's placeholder row for new entries is not a real line and is skipped.
            If Not row.IsNewRow Then
                Dim cantidad As String = row.Cells("cantidad").Value.ToString()
                Dim nombre_producto As String = row.Cells("descripcion").Value.ToString()
                Dim precio_producto As Decimal = Convert.ToDecimal(row.Cells("monto").Value)
                e.Graphics.DrawString(cantidad, font3, Brushes.Black, margin, espacio)
                ' The description wraps in a 160-wide column (290 - 130) starting at x 60. The row
                ' advance follows the description's measured height, so quantity and amount line
                ' up with its first line.
                Dim ListaProductos As RectangleF = New RectangleF(margin + 50, espacio, TotalWidth - 130, 1000)
                Dim stringSize As SizeF = e.Graphics.MeasureString(nombre_producto, font3, CInt(ListaProductos.Width))
                e.Graphics.DrawString(nombre_producto, font3, Brushes.Black, ListaProductos)
                ' The amount is shown with two decimals plus the mark. For example, 3.5 on an
                ' AFECTAS line prints as 3.50 [A].
                Dim txtprecio_producto As String = precio_producto.ToString("F2") + marca
                e.Graphics.DrawString(txtprecio_producto, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtprecio_producto, font3).Width - 10, espacio)
                espacio += CInt(stringSize.Height) + 5
            End If
        Next

        Dim font As New Font(font3, FontStyle.Bold)
        ' The total is rounded to two decimals by formatting with N2 and parsing back. For
        ' example, 17.456 becomes 17.46, and this rounded value is what change and payment
        ' condition are computed from.
        total = CType(total.ToString("N2"), Single)
        e.Graphics.DrawString("_ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _", font, Brushes.Black, 10, espacio)
        espacio += 20
        Dim decMonto3 As Decimal
        Dim subTotal As Single = 0
        ' The tourism tax line appears only when the stored amount is positive.
        If IsNumeric(turismo) AndAlso Convert.ToDecimal(turismo) > 0 Then
            decMonto3 = Convert.ToDecimal(turismo)
            subTotal = Convert.ToSingle(decMonto3)
            Dim txtImpTurismo As String = decMonto3.ToString("F2")
            e.Graphics.DrawString("Impuesto Turismo (5%):", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtImpTurismo, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtImpTurismo, font3).Width - 10, espacio)
            espacio += 20
        End If

        Dim txtTotal As String = total.ToString("N2")
        e.Graphics.DrawString("Total a Pagar :", font, Brushes.Black, 10, espacio)
        e.Graphics.DrawString(txtTotal, font, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtTotal, font).Width - 10, espacio)
        espacio += 20
        e.Graphics.DrawString("FORMA DE PAGO : ", font3, Brushes.Black, 10, espacio)
        espacio += 20
        Dim decMonto As Decimal
        ' Each payment method prints only when its amount is positive, in the fixed order cash,
        ' card, transfer, check, others. Each printed method advances the cursor by 20.
        If IsNumeric(efectivo) AndAlso Convert.ToDecimal(efectivo) > 0 Then
            decMonto = Convert.ToDecimal(efectivo)
            Dim txtIngresado As String = decMonto.ToString("F2")
            e.Graphics.DrawString("Efectivo :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtIngresado, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtIngresado, font3).Width - 10, espacio)
            espacio += 20
        End If


        If IsNumeric(tarjeta) AndAlso Convert.ToDecimal(tarjeta) > 0 Then
            decMonto = Convert.ToDecimal(tarjeta)
            Dim txtIngresado As String = decMonto.ToString("F2")
            e.Graphics.DrawString("Tarjeta :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtIngresado, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtIngresado, font3).Width - 10, espacio)
            espacio += 20
        End If

        If IsNumeric(transferencia) AndAlso Convert.ToDecimal(transferencia) > 0 Then
            decMonto = Convert.ToDecimal(transferencia)
            Dim txtIngresado As String = decMonto.ToString("F2")
            e.Graphics.DrawString("Transferencia :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtIngresado, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtIngresado, font3).Width - 10, espacio)
            espacio += 20
        End If

        If IsNumeric(cheque) AndAlso Convert.ToDecimal(cheque) > 0 Then
            decMonto = Convert.ToDecimal(cheque)
            Dim txtIngresado As String = decMonto.ToString("F2")
            e.Graphics.DrawString("Cheque :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtIngresado, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtIngresado, font3).Width - 10, espacio)
            espacio += 20
        End If

        If Convert.ToDecimal(otros) > 0 Then
            decMonto = Convert.ToDecimal(otros)
            Dim txtIngresado As String = decMonto.ToString("F2")
            e.Graphics.DrawString("Otros :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtIngresado, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtIngresado, font3).Width - 10, espacio)
            espacio += 20
        End If


        ' Change counts every payment method against the rounded total. With 20.00 cash
        ' on a 17.50 total, change is 2.50. Zero or negative change is not printed.
        Dim cambio As Single = (efectivo + tarjeta + transferencia + cheque + otros) - total
        ' The amount paid counts every payment method, fp_otros included; tourism tax is part of the total.
        Dim totalpagado As Decimal = efectivo + tarjeta + transferencia + cheque + otros
        ' Change is converted to Decimal and formatted N2 before drawing, so a Single such as 2.5
        ' prints as 2.50.
        If IsNumeric(cambio) AndAlso Convert.ToDecimal(cambio) > 0 Then
            decMonto = Convert.ToDecimal(cambio)
            Dim txtCambio As String = decMonto.ToString("N2")
            e.Graphics.DrawString("Cambio :", font3, Brushes.Black, 10, espacio)
            e.Graphics.DrawString(txtCambio, font3, Brushes.Black, TotalWidth - e.Graphics.MeasureString(txtCambio, font3).Width - 10, espacio)
            espacio += 20
        End If

        Dim condiciondepago As String
        ' The payment condition compares the sum of all methods with the rounded total. For
        ' example, 10.00 paid on a 17.50 total gives CREDITO, while 17.50 or more gives CONTADO.
        If totalpagado < total Then
            condiciondepago = "CREDITO"
        Else
            condiciondepago = "CONTADO"
        End If
        e.Graphics.DrawString("Condición de Pago : " + condiciondepago, font2, Brushes.Black, margin, espacio)
        espacio += 25

        ' The seller line is printed only when the stored vendedor value is not empty.
        If vendedor <> "" Then
            e.Graphics.DrawString("Vendedor : " + vendedor, font2, Brushes.Black, margin, espacio)
            espacio += 25
        End If

        '///////////////////////////////qr
        Dim cod As New QRCodeEncoder
        ' The QR bitmap is encoded from the stored qr text on every print, including when it ends
        ' up not being drawn.
        Dim myBitmap As Bitmap = cod.Encode(qr)
        ' The same column-5 check as the issuer section applies: type "16" gets no QR. Otherwise
        ' the QR is drawn at 100 by 100 and the cursor advances 110, leaving a 10-unit gap.
        If ddatos.CurrentRow.Cells(5).Value <> "16" Then
            e.Graphics.DrawImage(myBitmap, margin, espacio, 100, 100)
            espacio += 110
        End If
        ' The bitmap is released on both paths, since it is created before the type check.
        myBitmap.Dispose()

        espacio += 20
        ' The branch label comes from column 54 of the selected ddatos row and is the last thing
        ' drawn, so the cursor is not advanced afterward.
        e.Graphics.DrawString("SUCURSAL : " + ddatos.CurrentRow.Cells(54).Value.ToString, font3, Brushes.Black, 10, espacio)
        ' The fonts are created anew on every PrintPage call, so they are disposed here to release
        ' their GDI handles before the handler returns.
        font.Dispose()
        fontTitulo.Dispose()
        fuente.Dispose()
        font3.Dispose()
        font2.Dispose()
    End Sub

End Class
