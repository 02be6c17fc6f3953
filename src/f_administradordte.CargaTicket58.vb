' Loads the sales form and prints a narrow receipt for the operation whose id is in idoperacion.
' On load, the form hides purchase, adjustment and transfer buttons for the VENDEDOR role, sets
' the sale mode and fills the document-type list. Printing reads one emitted-document header row
' into ddocumentosemitidos and its priced lines into dkardex. It takes the business name, branch
' and issuer data from f_menu, and reads ddatos.CurrentRow, so that grid must have a current row
' before printing. The layout moves down the page with one vertical cursor that each drawn line
' advances.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens: it applies role-based button visibility, sets the working
    ''' mode and binds the document-type selector.
    ''' </summary>
    Private Sub f_administradordte_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Only the exact role text VENDEDOR hides the three buttons; every other role, including
        ' one in different letter case, keeps them visible.
        Select Case f_menu.trol.Text
            Case "VENDEDOR"
                bcompra.Visible = False
                bajustes.Visible = False
                btraslados.Visible = False
        End Select

        ' The form starts in sale mode each time it loads.
        metodo = "VENTA"


        ' Only catalogue rows whose uso column equals 'x' are listed; the same valores column
        ' serves as both the shown text and the selected value.
        ttipodedocumento.DataSource = data.consultar("Select * from `cat-002` where uso = 'x'")
        ttipodedocumento.ValueMember = "valores"
        ttipodedocumento.DisplayMember = "valores"

    End Sub

    ''' <summary>
    ''' Draws the whole receipt on one page; HasMorePages is never set, so a ticket longer than the
    ''' paper is not continued on another page.
    ''' </summary>
    Private Sub pd58_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles pd58.PrintPage
        ' Page width in hundredths of an inch, as PaperSize uses; every centred or right-aligned x
        ' position below is computed from it.
        Dim Curh As Integer = 190
        Dim margback As Integer = 0
        ' With margback at 0, wrapped text may use the full 190-unit width.
        Dim MaxWidth As Single = Curh - (margback * 2)
        ' Setting a custom tall paper with no margins is best effort; if the driver refuses, the
        ' empty Catch lets the ticket print on the default page settings.
        Try
            e.PageSettings.PaperSize =
                New System.Drawing.Printing.PaperSize("Custom", Curh, 6000)
            e.PageSettings.Margins = New Margins(0, 0, 0, 0)
        Catch ex As Exception
        End Try

        ' A missing id becomes an empty string, and quotes are escaped before the id is placed
        ' inside the two quoted SQL literals below.
        Dim idoperacionsql As String = MySqlHelper.EscapeString(If(idoperacion, ""))
        ddocumentosemitidos.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & idoperacionsql & "'")
        ' Zero-priced kardex lines are left out of the item list.
        dkardex.DataSource = data.consultar("Select * from kardex where idoperacion = '" & idoperacionsql & "' and preciounitario <> 0")
        Dim codgeneracion, qr, numcontrol, f1, sello, coddoc, correo, cliente, vendedor As String
        Dim fp_efectivo, fp_cheque, fp_tarjeta, fp_transferencia, fp_otros As Single
        ' With no emitted-document row the print job is cancelled, so no blank ticket comes out.
        If ddocumentosemitidos.Rows.Count = 0 Then
            e.Cancel = True
        Else
            ' Only the first matching header row is used; any further rows for the same operation
            ' are ignored.
            f1 = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fecha").Value)
            numcontrol = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("numerodecontrol").Value)
            codgeneracion = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("codigogeneracion").Value)
            sello = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("sello").Value)
            coddoc = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("tipodocumento").Value)
            cliente = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("cliente").Value)
            correo = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("correo").Value)
            Dim telefono As String = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("telefono").Value)
            Dim direccion As String = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("direccion").Value)
            Dim municipio As String = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("municipio").Value)
            Dim depto As String = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("depto").Value)
            ' Val reads the leading number with a period as the decimal separator and gives 0 for
            ' empty or non-numeric text, so "12.50" becomes 12.5 and "" becomes 0.
            Dim imptur As Single = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("tri_turismo").Value))
            fp_efectivo = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fp_efectivo").Value))
            fp_cheque = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fp_cheque").Value))
            fp_tarjeta = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fp_tarjeta").Value))
            fp_transferencia = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fp_transferencia").Value))
            fp_otros = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("fp_otros").Value))
            vendedor = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("vendedor").Value)
            qr = Convert.ToString(ddocumentosemitidos.Rows(0).Cells("qr").Value)
            Dim totalapagar As Single = Val(Convert.ToString(ddocumentosemitidos.Rows(0).Cells("totalapagar").Value))

            Dim fcabecera As New Font("Arial", 7, FontStyle.Bold)
            Dim ftitulo As New Font("Arial", 6)
            Dim fcuerpo As New Font("Arial", 6)
            Dim fnegro As New Font("Arial", 7, FontStyle.Bold Or FontStyle.Underline)

            ' Despite its name, this is the vertical position of the next line; it starts 10 units
            ' from the top.
            Dim pwidth As Single = 10


            Dim ncomercial As String = f_menu.tnombrecomercial.Text
            ' Centred by subtracting the measured text width from the page width: a name 90 units
            ' wide starts at (190 - 90) / 2 = 50.
            e.Graphics.DrawString(ncomercial, fcabecera, Brushes.Black, (Curh - e.Graphics.MeasureString(ncomercial, fcabecera).Width) / 2, pwidth)
            pwidth += 14
            ' Each label and value is one string with a line break, so the value prints on the
            ' line under its label, and the cursor moves 16 units for the two lines.
            e.Graphics.DrawString("Numero de Control : " & vbNewLine & numcontrol, fcuerpo, Brushes.Black, 0, pwidth)
            pwidth += 16
            e.Graphics.DrawString("Codigo Generacion : " & vbNewLine & codgeneracion, fcuerpo, Brushes.Black, 0, pwidth)
            pwidth += 16
            e.Graphics.DrawString("Sello : " & vbNewLine & sello, fcuerpo, Brushes.Black, 0, pwidth)
            pwidth += 16
            ' The leading line break pushes the document type one line lower, and it is centred by
            ' measuring only the type text, not the break.
            e.Graphics.DrawString(vbNewLine & coddoc, fnegro, Brushes.Black, (Curh - e.Graphics.MeasureString(coddoc, fnegro).Width) / 2, pwidth)
            pwidth += 26
            ' The time printed is the moment of printing, joined to the stored document date.
            Dim t As DateTime = DateTime.Now
            Dim ts As String = t.ToString("HH:mm:ss")
            Dim f As String = f1 & " HORA : " & ts
            e.Graphics.DrawString("FECHA : ", fcabecera, Brushes.Black, 0, pwidth)
            ' Right alignment: x is the page width minus the text width, so the text ends at the
            ' right edge.
            e.Graphics.DrawString(f, fcabecera, Brushes.Black, Curh - (e.Graphics.MeasureString(f, fcabecera).Width) - margback, pwidth)
            pwidth += 14

            ' The issuer and receiver blocks print only when column 5 of the current ddatos row is
            ' not "16"; with "16" the ticket goes straight from the date to the items.
            If ddatos.CurrentRow.Cells(5).Value <> "16" Then

                e.Graphics.DrawString("DATOS DEL EMISOR : ", fcabecera, Brushes.Black, 0, pwidth)
                pwidth += 14
                e.Graphics.DrawString("NOMBRE :", ftitulo, Brushes.Black, 0, pwidth)
                pwidth += 10
                Dim emisor_nombre As String = f_menu.tnombrecomercial.Text
                ' Long values wrap inside a MaxWidth-wide box up to 300 units tall, and the cursor
                ' then moves by the measured wrapped height plus 2, so the next line starts below
                ' however many lines the text took.
                e.Graphics.DrawString(emisor_nombre, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                pwidth += CInt(e.Graphics.MeasureString(emisor_nombre, ftitulo, MaxWidth).Height) + 2

                Dim emisor_sucursal As String = f_menu.suc_alias
                e.Graphics.DrawString("SUCURSAL :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(emisor_sucursal, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(emisor_sucursal, ftitulo).Width) - margback, pwidth)
                pwidth += 12

                Dim emisor_nit As String = f_menu.emisor_nit
                e.Graphics.DrawString("NIT :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(emisor_nit, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(emisor_nit, ftitulo).Width) - margback, pwidth)
                pwidth += 12

                e.Graphics.DrawString("GIRO:", ftitulo, Brushes.Black, 0, pwidth)
                pwidth += 10
                Dim emisor_giro As String = f_menu.emisor_actividad
                e.Graphics.DrawString(emisor_giro, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                pwidth += CInt(e.Graphics.MeasureString(emisor_giro, ftitulo, MaxWidth).Height) + 2


                e.Graphics.DrawString("DIRECCION:", ftitulo, Brushes.Black, 0, pwidth)
                pwidth += 10
                Dim emisor_direccion As String = f_menu.suc_direccion
                e.Graphics.DrawString(emisor_direccion, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                pwidth += CInt(e.Graphics.MeasureString(emisor_direccion, ftitulo, MaxWidth).Height) + 2
                ' A missing branch phone is treated as empty, and the phone line is then left out.
                Dim emisor_tel As String = If(f_menu.suc_telefono, "").Trim
                If emisor_tel.Length > 0 Then
                    e.Graphics.DrawString("TELEFONO :", ftitulo, Brushes.Black, 0, pwidth)
                    e.Graphics.DrawString(emisor_tel, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(emisor_tel, ftitulo).Width) - margback, pwidth)
                    pwidth += 12
                End If
                Dim emisor_correo As String = f_menu.emisor_correo.Trim
                If emisor_correo.Length > 0 Then
                    e.Graphics.DrawString("CORREO :", ftitulo, Brushes.Black, 0, pwidth)
                    pwidth += 10
                    e.Graphics.DrawString(emisor_correo, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                    pwidth += CInt(e.Graphics.MeasureString(emisor_correo, ftitulo, MaxWidth).Height) + 2
                End If

                e.Graphics.DrawString("DATOS DEL RECEPTOR : ", fcabecera, Brushes.Black, 0, pwidth)
                pwidth += 14
                e.Graphics.DrawString("NOMBRE :", ftitulo, Brushes.Black, 0, pwidth)
                pwidth += 10
                e.Graphics.DrawString(cliente, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                pwidth += CInt(e.Graphics.MeasureString(cliente, ftitulo, MaxWidth).Height) + 2

                ' Receiver e-mail, phone and address are each printed only when they are not blank
                ' after trimming.
                Dim cliente_correo As String = correo.Trim
                If cliente_correo.Length > 0 Then
                    e.Graphics.DrawString("CORREO :", ftitulo, Brushes.Black, 0, pwidth)
                    pwidth += 10
                    e.Graphics.DrawString(cliente_correo, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                    pwidth += CInt(e.Graphics.MeasureString(cliente_correo, ftitulo, MaxWidth).Height) + 2
                End If
                Dim cliente_tel As String = telefono.Trim
                If cliente_tel.Length > 0 Then
                    e.Graphics.DrawString("TELEFONO :", ftitulo, Brushes.Black, 0, pwidth)
                    pwidth += 10
                    e.Graphics.DrawString(cliente_tel, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                    pwidth += CInt(e.Graphics.MeasureString(cliente_tel, ftitulo, MaxWidth).Height) + 2
                End If
                Dim cliente_dir As String = direccion.Trim
                If cliente_dir.Length > 0 Then
                    e.Graphics.DrawString("DIRECCION :", ftitulo, Brushes.Black, 0, pwidth)
                    pwidth += 10
                    ' Municipality and department are added only when a street address exists, and
                    ' they appear even if they are empty, giving for example "Calle 1, , ".
                    Dim direstatico As String = cliente_dir & ", " & municipio & ", " & depto
                    e.Graphics.DrawString(direstatico, ftitulo, Brushes.Black, New RectangleF(0, pwidth, MaxWidth, 300))
                    pwidth += CInt(e.Graphics.MeasureString(direstatico, ftitulo, MaxWidth).Height) + 2
                End If

            End If

            ' Column headings: quantity at x 0, description at x 28 and amount at x 152, which is
            ' Curh minus 38.
            e.Graphics.DrawString("CANT", ftitulo, Brushes.Black, 0, pwidth)
            e.Graphics.DrawString("DESCRIPCION", ftitulo, Brushes.Black, 28, pwidth)
            e.Graphics.DrawString("MONTO", ftitulo, Brushes.Black, Curh - 38, pwidth)

            pwidth += 10
            Dim letra As String = ""
            ' One row per kardex line; the placeholder new row of the grid is skipped.
            For Each registro As DataGridViewRow In dkardex.Rows
                If registro.IsNewRow Then Continue For
                Dim noperacion As String = Convert.ToString(registro.Cells("tipodeventa").Value)
                ' The sale type adds a one-letter tag after the amount; any other type, or an
                ' empty one, adds nothing.
                Select Case noperacion
                    Case "AFECTAS"
                        letra = " [A]"
                    Case "EXENTAS"
                        letra = " [E]"
                    Case "NO SUJETAS"
                        letra = " [N]"
                    Case Else
                        letra = ""
                End Select
                Dim cant As String = Convert.ToString(registro.Cells("cantidad").Value)
                Dim desc As String = Convert.ToString(registro.Cells("descripcion").Value)
                Dim precio As Decimal = Val(Convert.ToString(registro.Cells("monto").Value))
                e.Graphics.DrawString(cant, ftitulo, Brushes.Black, 0, pwidth)
                ' The description wraps in a box 100 units wide (190 - 90), between the quantity
                ' and the amount columns.
                Dim rect_desc As New System.Drawing.RectangleF(28, pwidth, Curh - 90, 1000)
                Dim desc_tamaño As SizeF = e.Graphics.MeasureString(desc, ftitulo, rect_desc.Width)

                e.Graphics.DrawString(desc, ftitulo, Brushes.Black, rect_desc)

                ' Two decimals with no thousands separator plus the tag: 3.5 on an AFECTAS line
                ' prints "3.50 [A]".
                Dim montos As String = precio.ToString("F2") & letra
                e.Graphics.DrawString(montos, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(montos, ftitulo).Width) - margback, pwidth)
                ' Row height follows the wrapped description alone, since quantity and amount are
                ' drawn on one line; a description that wraps to two lines moves the cursor by
                ' both lines plus 1.
                pwidth += CInt(desc_tamaño.Height) + 1
            Next
            ' A bold copy of the body font, used for the separator and the total line.
            Dim fbarra As New Font(ftitulo, FontStyle.Bold)
            e.Graphics.DrawString("--------------------------------", fbarra, Brushes.Black, 0, pwidth)
            pwidth += 10

            'IMPUESTO TURISMO
            Dim timpturismo As Single = 0
            ' The Single value always passes IsNumeric, so only a stored tax above zero prints
            ' this line; the amount comes from the record as stored, and the 5% in the label is
            ' not computed here.
            If IsNumeric(imptur) AndAlso Convert.ToDecimal(imptur) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(imptur)
                timpturismo = Convert.ToSingle(car)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Impuesto Turismo (5%):", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            'TOTAL A PAGAR
            Dim tap As Decimal = Convert.ToDecimal(totalapagar)
            ' N2 adds the culture's group separator, so 1234.5 prints as 1,234.50, unlike the F2
            ' amounts elsewhere.
            Dim nf As String = tap.ToString("N2")
            e.Graphics.DrawString("Total a Pagar :", fbarra, Brushes.Black, 0, pwidth)
            e.Graphics.DrawString(nf, fbarra, Brushes.Black, Curh - (e.Graphics.MeasureString(nf, fbarra).Width) - margback, pwidth)
            pwidth += 10

            ' Each payment method below is printed only when its amount is above zero, in this
            ' order: cash, card, transfer, cheque, other.
            e.Graphics.DrawString("FORMA DE PAGO : ", ftitulo, Brushes.Black, 0, pwidth)
            pwidth += 10

            'EFECTIVO
            If IsNumeric(fp_efectivo) AndAlso Convert.ToDecimal(fp_efectivo) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(fp_efectivo)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Efectivo :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If

            'Tarjeta
            If IsNumeric(fp_tarjeta) AndAlso Convert.ToDecimal(fp_tarjeta) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(fp_tarjeta)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Tarjeta :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            'Transferencia
            If IsNumeric(fp_transferencia) AndAlso Convert.ToDecimal(fp_transferencia) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(fp_transferencia)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Transferencia :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            ' Cheque
            If IsNumeric(fp_cheque) AndAlso Convert.ToDecimal(fp_cheque) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(fp_cheque)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Cheque :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            ' Otros
            If IsNumeric(fp_otros) AndAlso Convert.ToDecimal(fp_otros) > 0 Then
                Dim car As Decimal = Convert.ToDecimal(fp_otros)
                Dim car_str As String = car.ToString("F2")
                e.Graphics.DrawString("Otros :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            ' Change is the payment amounts minus the total. For example, 20.00 in cash
            ' against 17.35 gives 2.65. It is printed only when the result is positive.
            Dim diferencia As Single = (fp_efectivo + fp_tarjeta + fp_transferencia + fp_cheque + fp_otros) - totalapagar
            ' Tourism tax is part of the total, not a payment: anything paid short of the total
            ' prints CREDITO, as the sale stored it.
            Dim allpagos As Decimal = Convert.ToDecimal(fp_efectivo + fp_tarjeta + fp_transferencia + fp_cheque + fp_otros)
            'CAMBIO
            If IsNumeric(diferencia) AndAlso Convert.ToDecimal(diferencia) > 0 Then
                ' The change uses N2 and is shown only for overpayment; for example, 10.00 cash
                ' against 17.35 gives -7.35, so no change line is printed.
                Dim car As Decimal = Convert.ToDecimal(diferencia)
                Dim car_str As String = car.ToString("N2")
                e.Graphics.DrawString("Cambio :", ftitulo, Brushes.Black, 0, pwidth)
                e.Graphics.DrawString(car_str, ftitulo, Brushes.Black, Curh - (e.Graphics.MeasureString(car_str, ftitulo).Width) - margback, pwidth)
                pwidth += 10
            End If
            Dim condicion As String
            ' Payments that match the total exactly count as CONTADO; only a sum below the total,
            ' such as 10.00 against 17.35, gives CREDITO.
            If allpagos < Convert.ToDecimal(totalapagar) Then
                condicion = "CREDITO"
            Else
                condicion = "CONTADO"
            End If
            e.Graphics.DrawString("Condición de Pago : " & condicion, fcabecera, Brushes.Black, 0, pwidth)
            pwidth += 12
            ' The seller line is omitted when the record has no seller name.
            If vendedor <> "" Then
                e.Graphics.DrawString("Vendedor : " & vendedor, fcabecera, Brushes.Black, 0, pwidth)
                pwidth += 12
            End If

            Dim enco As New MessagingToolkit.QRCode.Codec.QRCodeEncoder
            Dim qrwork As Bitmap
            ' The QR code is built from the stored qr text every time, even when the branch below
            ' does not draw it.
            qrwork = enco.Encode(qr)
            If ddatos.CurrentRow.Cells(5).Value <> "16" Then
                ' A fixed 60 by 60 square centred with integer division: (190 - 60) \ 2 = 65.
                e.Graphics.DrawImage(qrwork, (Curh - 60) \ 2, pwidth, 60, 60)
                pwidth += 66
            End If

            pwidth += 6
            ' The footer branch name comes from column 54 of the selected ddatos row, not from the
            ' document record.
            e.Graphics.DrawString("SUCURSAL : " & ddatos.CurrentRow.Cells(54).Value.ToString, ftitulo, Brushes.Black, 0, pwidth)
            ' Releases the QR bitmap and all five fonts made for this page; they are only created
            ' when a header row exists, so the cancelled path has nothing to release.
            qrwork.Dispose()
            fbarra.Dispose()
            fcabecera.Dispose()
            ftitulo.Dispose()
            fcuerpo.Dispose()
            fnegro.Dispose()
        End If

    End Sub

End Class
