' Prints one sales receipt for the operation number in idoperacion and then closes its own form.
' On load, the document header is queried into ddocumentosemitidos and the line items into
' dkardex, and then the print starts. The PrintPage handler draws everything on a single page,
' using Altura as a running vertical position. The header fields come from the first row of
' ddocumentosemitidos, the issuer data from f_menu, and the items from each row of dkardex. The
' order is title block, issuer, receiver, items, totals, payment methods, change, payment
' condition, seller and a QR code. The grids must be bound before printing, because the handler
' reads them directly.
Imports System.Drawing.Printing
Imports MessagingToolkit.QRCode.Codec

Public Class imprimiendotkrapido

    ''' <summary>
    ''' Used only in the Load handler, where its consultar results become the data sources of the
    ''' two grids.
    ''' </summary>
    Dim data As New conexion
    ''' <summary>
    ''' Must be set before the form loads, because Load filters both queries by it and prints
    ''' straight away.
    ''' </summary>
    Public idoperacion As Integer


    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on pd_PrintPage receives the PrintPage event
    ''' this document raises.
    ''' </summary>
    Private WithEvents pd As New PrintDocument

    ''' <summary>
    ''' Print raises PrintPage once for each page; the handler never sets HasMorePages, so the
    ''' ticket is always one page.
    ''' </summary>
    Public Sub ImprimirTicket()
        pd.DocumentName = "TicketSimple"

        pd.Print()
    End Sub


    ''' <summary>
    ''' Requires at least one row in ddocumentosemitidos; every header value below is read from row
    ''' 0 only.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, e As PrintPageEventArgs) Handles pd.PrintPage

        ' Calling ToString on a DBNull cell gives an empty string, and the later Length > 0 and <>
        ' "" checks rely on that to skip blank receiver fields.
        Dim fecha As String = ddocumentosemitidos.Rows(0).Cells("fecha").Value.ToString
        Dim num_control As String = ddocumentosemitidos.Rows(0).Cells("numerodecontrol").Value.ToString
        Dim codigo_generacion As String = ddocumentosemitidos.Rows(0).Cells("codigogeneracion").Value.ToString
        Dim sello As String = ddocumentosemitidos.Rows(0).Cells("sello").Value.ToString
        Dim tipo_documento As String = ddocumentosemitidos.Rows(0).Cells("tipodocumento").Value.ToString
        Dim cliente As String = ddocumentosemitidos.Rows(0).Cells("cliente").Value.ToString
        Dim correo_d As String = ddocumentosemitidos.Rows(0).Cells("correo").Value.ToString
        Dim telefono_d As String = ddocumentosemitidos.Rows(0).Cells("telefono").Value.ToString
        Dim dirección_d As String = ddocumentosemitidos.Rows(0).Cells("direccion").Value.ToString
        Dim municipio_d As String = ddocumentosemitidos.Rows(0).Cells("municipio").Value.ToString
        Dim depto_d As String = ddocumentosemitidos.Rows(0).Cells("depto").Value.ToString
        Dim tri_turismo As String = ddocumentosemitidos.Rows(0).Cells("tri_turismo").Value.ToString

        Dim fp_efectivo As String
        Dim fp_cheque As String
        Dim fp_tarjeta As String
        Dim fp_transferencia As String
        Dim fp_otros As String

        fp_efectivo = ddocumentosemitidos.Rows(0).Cells("fp_efectivo").Value.ToString
        fp_cheque = ddocumentosemitidos.Rows(0).Cells("fp_cheque").Value.ToString
        fp_tarjeta = ddocumentosemitidos.Rows(0).Cells("fp_tarjeta").Value.ToString
        fp_transferencia = ddocumentosemitidos.Rows(0).Cells("fp_transferencia").Value.ToString
        fp_otros = ddocumentosemitidos.Rows(0).Cells("fp_otros").Value.ToString

        Dim vendedor As String = ddocumentosemitidos.Rows(0).Cells("vendedor").Value.ToString
        Dim qr As String = ddocumentosemitidos.Rows(0).Cells("qr").Value.ToString

        ' All fonts created here and the QR bitmap are disposed at the end of this handler.
        Dim Fuente As New Font("Arial", 10, FontStyle.Bold)
        Dim FuenteNormal As New Font("Arial", 8, FontStyle.Regular)
        Dim Arial_7 As New Font("Arial", 8, FontStyle.Regular)
        Dim Altura As Single
        ' Used to centre text as (285 - measured width) / 2; for example, a title measuring 125
        ' wide starts at x = 80.
        Const AnchoPapel As Integer = 285
        ' Altura is the y coordinate of the next line in page units, and each block adds its own
        ' height to it.
        Altura = 20

        'NOMBRE COMERCIAL
        e.Graphics.DrawString(f_menu.tnombrecomercial.Text, Fuente, Brushes.Black, (AnchoPapel - e.Graphics.MeasureString(f_menu.tnombrecomercial.Text, Fuente).Width) / 2, Altura)
        Altura = Altura + 30

        ' Label and value sit on two lines, but the step is a fixed 25, so a value that wraps
        ' further would overlap the next line.
        e.Graphics.DrawString("Numero de Control : " & vbNewLine & num_control, Arial_7, Brushes.Black, 10, Altura)
        Altura = Altura + 25
        e.Graphics.DrawString("Codigo Generacion : " & vbNewLine & codigo_generacion, Arial_7, Brushes.Black, 10, Altura)
        Altura = Altura + 25

        e.Graphics.DrawString("Sello : " & vbNewLine & sello, Arial_7, Brushes.Black, 10, Altura)
        Altura = Altura + 25

        Dim FuenteTitulo As New Font("Arial", 12, FontStyle.Bold Or FontStyle.Underline)
        ' The leading vbNewLine pushes the title one line down, and the step of 65 covers that
        ' blank line plus the 12pt title.
        e.Graphics.DrawString(vbNewLine & tipo_documento, FuenteTitulo, Brushes.Black, ((AnchoPapel - e.Graphics.MeasureString(tipo_documento, FuenteTitulo).Width) / 2), Altura)
        Altura = Altura + 65

        Dim fecha_date As Date
        fecha_date = Date.Now
        fecha_date = fecha_date.ToString("HH:mm:ss")

        e.Graphics.DrawString("FECHA : ", Fuente, Brushes.Black, 10, Altura)
        ' The x position is 160 minus the width of fecha minus 10, so the date ends near x = 150
        ' whatever its length, and the time follows it.
        e.Graphics.DrawString(fecha & " HORA : " & fecha_date, Fuente, Brushes.Black, ((160 - e.Graphics.MeasureString(fecha, Fuente).Width) - 10), Altura)

        Altura = Altura + 25
        Dim Ancho As Integer

        'EMISOR INFORMACION

        Ancho = 290
        ' Ancho is the right edge for right-aligned values, Columnas is the wrap width for long
        ' texts, and Margen is the left edge.
        Dim Columnas As Single = 265
        Dim Margen As Integer = 10

        e.Graphics.DrawString("DATOS DEL EMISOR : ", Fuente, Brushes.Black, 10, Altura)
        Altura = Altura + 25

        e.Graphics.DrawString("NOMBRE :", FuenteNormal, Brushes.Black, Margen, Altura)
        Altura = Altura + 20

        Dim coneco As String = f_menu.tnombrecomercial.Text

        ' Long texts are drawn in a rectangle 265 wide and at most 100 high, and Altura then grows
        ' by their measured height at the same width plus 5; a text that wraps to three lines
        ' moves the next row down by three line heights plus 5.
        e.Graphics.DrawString(coneco, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))

        Altura += CInt(e.Graphics.MeasureString(coneco, FuenteNormal, Columnas).Height) + 5

        Dim Sucursal As String = f_menu.suc_alias
        e.Graphics.DrawString("SUCURSAL :", FuenteNormal, Brushes.Black, Margen, Altura)
        ' Right alignment: x = 290 - width - 10, so every value ends at x = 280.
        e.Graphics.DrawString(Sucursal, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(Sucursal, FuenteNormal).Width - Margen, Altura)
        Altura = Altura + 25

        Dim Nit As String = f_menu.emisor_nit
        e.Graphics.DrawString("NIT :", FuenteNormal, Brushes.Black, Margen, Altura)
        e.Graphics.DrawString(Nit, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(Nit, FuenteNormal).Width - Margen, Altura)
        Altura = Altura + 25

        e.Graphics.DrawString("GIRO:", FuenteNormal, Brushes.Black, Margen, Altura)
        Altura = Altura + 20
        Dim giro As String = f_menu.emisor_actividad
        e.Graphics.DrawString(giro, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
        Altura += CInt(e.Graphics.MeasureString(giro, FuenteNormal, Columnas).Height) + 5

        e.Graphics.DrawString("DIRECCION:", FuenteNormal, Brushes.Black, Margen, Altura)
        Altura = Altura + 20
        Dim direccion As String = f_menu.suc_direccion
        e.Graphics.DrawString(direccion, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
        Altura += CInt(e.Graphics.MeasureString(direccion, FuenteNormal, Columnas).Height) + 5

        Dim telefono_suc As String = Trim(f_menu.suc_telefono)
        ' Trim means a phone made only of spaces counts as absent, and the whole row is left out.
        If telefono_suc.Length > 0 Then
            e.Graphics.DrawString("TELEFONO :", FuenteNormal, Brushes.Black, Margen, Altura)
            e.Graphics.DrawString(telefono_suc, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(telefono_suc, FuenteNormal).Width - Margen, Altura)
            Altura = Altura + 25
        End If

        e.Graphics.DrawString("CORREO :", FuenteNormal, Brushes.Black, Margen, Altura)
        Altura = Altura + 20
        Dim correo As String = f_menu.emisor_correo
        e.Graphics.DrawString(correo, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
        Altura += CInt(e.Graphics.MeasureString(correo, FuenteNormal, Columnas).Height) + 5

        e.Graphics.DrawString("DATOS DEL RECEPTOR : ", Fuente, Brushes.Black, 10, Altura)
        Altura = Altura + 25

        ' nombre
        e.Graphics.DrawString("NOMBRE :", FuenteNormal, Brushes.Black, Margen, Altura)
        Altura = Altura + 20
        e.Graphics.DrawString(cliente, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
        Altura += CInt(e.Graphics.MeasureString(cliente, FuenteNormal, Columnas).Height) + 5


        '  correo
        If correo_d.Length > 0 Then
            e.Graphics.DrawString("CORREO :", FuenteNormal, Brushes.Black, Margen, Altura)
            Altura = Altura + 20
            e.Graphics.DrawString(correo_d, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
            Altura += CInt(e.Graphics.MeasureString(correo_d, FuenteNormal, Columnas).Height) + 5
        End If

        '    telefono
        If telefono_d.Length > 0 Then
            e.Graphics.DrawString("TELEFONO :", FuenteNormal, Brushes.Black, Margen, Altura)
            Altura = Altura + 20
            e.Graphics.DrawString(telefono_d, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
            Altura += CInt(e.Graphics.MeasureString(telefono_d, FuenteNormal, Columnas).Height) + 5
        End If
        'direccion
        If dirección_d.Length > 0 Then

            e.Graphics.DrawString("DIRECCION :", FuenteNormal, Brushes.Black, Margen, Altura)
            Altura = Altura + 20
            ' Municipio and depto are appended only when direccion is present, with fixed commas;
            ' "Calle 1" with empty parts prints "Calle 1, , ".
            Dim dreccion_final As String = dirección_d & ", " & municipio_d & ", " & depto_d
            e.Graphics.DrawString(dreccion_final, FuenteNormal, Brushes.Black, New RectangleF(Margen, Altura, Columnas, 100))
            Altura += CInt(e.Graphics.MeasureString(dreccion_final, FuenteNormal, Columnas).Height) + 5
        End If

        ' Column headers sit at x = 10, 60 and 220 (Ancho - 70).
        e.Graphics.DrawString("CANT", FuenteNormal, Brushes.Black, Margen, Altura)
        e.Graphics.DrawString("DESCRIPCION", FuenteNormal, Brushes.Black, (Margen + 50), Altura)
        e.Graphics.DrawString("MONTO", FuenteNormal, Brushes.Black, (Ancho - 70), Altura)

        Altura = Altura + 20

        ' Accumulates the unrounded item amounts; it is rounded once after the loop.
        Dim subtotal_final As Decimal = 0

        ' Walks every grid row, and the IsNewRow check below leaves out the grid's empty
        ' placeholder row.
        For Each row As DataGridViewRow In dkardex.Rows
            Dim tiope_d_detalle As String
            Dim tipodeventa As Object = row.Cells("tipodeventa").Value


            ' The sale type becomes a short tag after the amount: AFECTAS gives [A], EXENTAS gives
            ' [E] and NO SUJETAS gives [N].
            If tipodeventa = "AFECTAS" Then
                tiope_d_detalle = " [A]"
            ElseIf tipodeventa = "EXENTAS" Then
                tiope_d_detalle = " [E]"
            ElseIf tipodeventa = "NO SUJETAS" Then
                tiope_d_detalle = " [N]"
            End If

            If row.IsNewRow = False Then
                Dim cantidad As String = row.Cells("cantidad").Value.ToString
                Dim detalle As String = row.Cells("descripcion").Value.ToString  'descripcion
                Dim monto As Decimal = Convert.ToDecimal(row.Cells("monto").Value)
                ' The running subtotal is a Decimal that collects the Decimal amounts from each
                ' line.
                subtotal_final += monto

                ' UNIDADES, PRECIO, MONTO

                e.Graphics.DrawString(cantidad, FuenteNormal, Brushes.Black, Margen, Altura)

                ' The description column starts at x = 60 and is 160 wide (290 - 130). The height
                ' of 1000 lets it wrap freely, and its measured height sets the row step, since
                ' quantity and amount stay on one line.
                Dim rect_detalles As New RectangleF(Margen + 50, Altura, Ancho - 130, 1000)
                Dim size_detalles As SizeF = e.Graphics.MeasureString(detalle, FuenteNormal, rect_detalles.Width) ' palabras
                e.Graphics.DrawString(detalle, FuenteNormal, Brushes.Black, rect_detalles) 'pasamos el rectanguo


                ' For example, an amount of 12.5 on an AFECTAS line prints as "12.50 [A]".
                Dim total_detallado As String = monto.ToString("F2") & tiope_d_detalle


                e.Graphics.DrawString(total_detallado, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(total_detallado, FuenteNormal).Width - 10, Altura)

                Altura += CInt(size_detalles.Height) + 5
            End If

        Next


        Dim total_d As String
        Dim FuenteTotal As New Font(FuenteNormal, FontStyle.Bold)

        ' Rounds half away from zero, so 10.005 becomes 10.01 instead of the banker's 10.00.
        subtotal_final = Math.Round(subtotal_final, 2, MidpointRounding.AwayFromZero)

        Dim totalizando As Decimal = subtotal_final

        e.Graphics.DrawString("_ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _ _", FuenteTotal, Brushes.Black, 10, Altura)
        Altura = Altura + 20

        ' The tourism amount is taken as stored and added to the total; the code does not compute
        ' the 5% named in the label.
        If IsNumeric(tri_turismo) AndAlso Convert.ToDecimal(tri_turismo) > 0 Then
            Dim turismo_decimal As Decimal = Convert.ToDecimal(tri_turismo)
            Dim turismo_d As String = turismo_decimal.ToString("F2")
            totalizando += turismo_decimal

            e.Graphics.DrawString("Impuesto Turismo (5%):", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(turismo_d, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(turismo_d, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        ' N2 adds culture-specific group separators, unlike the F2 used for other amounts; 1234.5
        ' shows as "1,234.50" under en-US.
        total_d = totalizando.ToString("N2")

        e.Graphics.DrawString("Total a Pagar :", FuenteTotal, Brushes.Black, 10, Altura)
        e.Graphics.DrawString(total_d, FuenteTotal, Brushes.Black, Ancho - e.Graphics.MeasureString(total_d, FuenteTotal).Width - 10, Altura)

        Altura += 20

        e.Graphics.DrawString("FORMA DE PAGO : ", FuenteNormal, Brushes.Black, 10, Altura)
        Altura += 20

        ' Each payment method gets a line only when its stored value is numeric and positive. The
        ' order is cash, card, transfer, cheque, others.
        If IsNumeric(fp_efectivo) AndAlso Convert.ToDecimal(fp_efectivo) > 0 Then
            Dim value_dec_efect As Decimal = Convert.ToDecimal(fp_efectivo)
            Dim pago_efectivo As String = value_dec_efect.ToString("F2")


            e.Graphics.DrawString("Efectivo :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(pago_efectivo, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(pago_efectivo, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        If IsNumeric(fp_tarjeta) AndAlso Convert.ToDecimal(fp_tarjeta) > 0 Then
            Dim value_dec_carta As Decimal = Convert.ToDecimal(fp_tarjeta)
            Dim pago_tarjeta As String = value_dec_carta.ToString("F2")

            e.Graphics.DrawString("Tarjeta :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(pago_tarjeta, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(pago_tarjeta, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        If IsNumeric(fp_transferencia) AndAlso Convert.ToDecimal(fp_transferencia) > 0 Then
            Dim value_dec_trans As Decimal = Convert.ToDecimal(fp_transferencia)
            Dim pago_transferencia As String = value_dec_trans.ToString("F2")

            e.Graphics.DrawString("Transferencia :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(pago_transferencia, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(pago_transferencia, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        If IsNumeric(fp_cheque) AndAlso Convert.ToDecimal(fp_cheque) > 0 Then
            Dim value_dec_cheq As Decimal = Convert.ToDecimal(fp_cheque)
            Dim pago_cheque As String = value_dec_cheq.ToString("F2")

            e.Graphics.DrawString("Cheque :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(pago_cheque, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(pago_cheque, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        If IsNumeric(fp_otros) AndAlso Convert.ToDecimal(fp_otros) > 0 Then
            Dim pago_otros As String = Convert.ToDecimal(fp_otros).ToString("F2")

            e.Graphics.DrawString("Otros :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(pago_otros, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(pago_otros, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If

        ' Change is the sum of payments minus the total to pay. For example, 20.00 in cash against
        ' 17.35 gives 2.65. It is printed only when positive.
        Dim cambio As Decimal = (ValorPago(fp_efectivo) + ValorPago(fp_tarjeta) + ValorPago(fp_transferencia) + ValorPago(fp_cheque) + ValorPago(fp_otros)) - totalizando
        ' The same sum as in the change calculation, without subtracting the total; it decides the
        ' payment condition below.
        Dim pagadoDec As Decimal = (ValorPago(fp_efectivo) + ValorPago(fp_tarjeta) + ValorPago(fp_transferencia) + ValorPago(fp_cheque) + ValorPago(fp_otros))
        If IsNumeric(cambio) AndAlso cambio > 0 Then
            Dim cambio_d2 As String = cambio.ToString("F2")

            e.Graphics.DrawString("Cambio :", FuenteNormal, Brushes.Black, 10, Altura)
            e.Graphics.DrawString(cambio_d2, FuenteNormal, Brushes.Black, Ancho - e.Graphics.MeasureString(cambio_d2, FuenteNormal).Width - 10, Altura)
            Altura += 20
        End If


        Dim condicion_De_pago As String

        ' Payments below the total to pay mean CREDITO. Paying exactly the total counts as CONTADO.
        If pagadoDec < totalizando Then
            condicion_De_pago = "CREDITO"
        Else
            condicion_De_pago = "CONTADO"
        End If

        ' Printed in the bold 10pt font, like the section headings.
        e.Graphics.DrawString("Condición de Pago : " & condicion_De_pago, Fuente, Brushes.Black, Margen, Altura)
        Altura = Altura + 25


        ' An empty or DBNull seller prints nothing and leaves Altura unchanged.
        If vendedor <> "" Then
            e.Graphics.DrawString("Vendedor : " & vendedor, Fuente, Brushes.Black, Margen, Altura)
            Altura = Altura + 25
        End If

        ' The QR encodes the text of the qr column with the encoder's default settings, and the
        ' bitmap is scaled into a 100 by 100 box at the left margin.
        Dim qr_image As New QRCodeEncoder
        Dim qr_bitmap As Bitmap
        qr_bitmap = qr_image.Encode(qr)
        e.Graphics.DrawImage(qr_bitmap, Margen, Altura, 100, 100)


        ' Adds 10 below the 100-high QR image; nothing else is drawn after it.
        Altura = Altura + 110

        qr_bitmap.Dispose()
        FuenteTotal.Dispose()
        FuenteTitulo.Dispose()
        Arial_7.Dispose()
        FuenteNormal.Dispose()
        Fuente.Dispose()
    End Sub

    ''' <summary>
    ''' Text that is not numeric, including the empty string from a DBNull cell, counts as 0 instead
    ''' of raising an error; "15.5" gives 15.5 and "" gives 0.
    ''' </summary>
    Private Function ValorPago(ByVal valor As String) As Decimal
        If IsNumeric(valor) Then
            Return Convert.ToDecimal(valor)
        End If
        Return 0
    End Function


    ''' <summary>
    ''' Load binds the grids, prints and closes the form, so the form only holds the grid data that
    ''' the print handler reads.
    ''' </summary>
    Private Sub imprimiendotkrapido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ddocumentosemitidos.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & idoperacion & "'")
        dkardex.DataSource = data.consultar("Select * from kardex where idoperacion = '" & idoperacion & "'")
        ' Must come after both DataSource assignments, because PrintPage reads the grids while
        ' Print runs.
        ImprimirTicket()
        ' Closing here means the form ends as soon as printing returns, without being left open on
        ' screen.
        Me.Close()

    End Sub
End Class
