''' <summary>
''' A dialog form for entering a custom line item and passing it to whichever form opened it. Typing
''' a quantity or unit price calls calcular, which recomputes the taxed amount box. The add button
''' reads all the boxes and picks a target from f_productos.llamadodesde. It then appends a row to
''' that form's grid and calls its sumar. For the "index" target with no operation id, it also
''' inserts a cotizaciones_detalle row through the shared conexion object. The public costo field
''' should be set before adding, because it feeds the cost columns.
''' </summary>
Public Class f_itempersonalizado
    Dim data As New conexion
    ''' <summary>
    ''' Left at 0, the "index" branch records a cost and montocosto of 0.
    ''' </summary>
    Public costo As Single = 0.0
    Sub calcular()
        Dim descripcion As String
        Dim cantidad As Single
        Dim precio As Single
        Dim gravado As Single
        Dim totalgravado As Single

        descripcion = tdescripcion.Text

        ' Non-numeric text in either box skips the calculation.
        If tpreciounitario.TextLength > 0 And tcantidad.TextLength > 0 AndAlso Single.TryParse(tcantidad.Text, cantidad) AndAlso Single.TryParse(tpreciounitario.Text, precio) Then

            cantidad = CType(tcantidad.Text, Single)
            precio = CType(tpreciounitario.Text, Single)
            gravado = cantidad * precio
            ' The product passes through an "N2" string and back to Single, so the stored value is
            ' rounded to two decimals. For example, 2 × 1.5 gives 3, which becomes "3.00" and then
            ' 3.
            totalgravado = gravado.ToString("N2")
            tmontogravado.Text = totalgravado.ToString("N2")
        End If

    End Sub
    Private Sub bagregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bagregar.Click


        If tcantidad.TextLength > 0 And tpreciounitario.TextLength > 0 AndAlso IsNumeric(tcantidad.Text) AndAlso IsNumeric(tpreciounitario.Text) Then

            Dim descripcion As String
            descripcion = tdescripcion.Text

            Dim cantidad As Single
            cantidad = CType(tcantidad.Text, Single)

            Dim precio As Single
            precio = CType(tpreciounitario.Text, Single)

            Dim monto As Single
            monto = CType(tmontogravado.Text, Single)

            Dim totalventa As Single
            ' The same string round trip as in calcular rounds the line total to two decimals.
            totalventa = monto.ToString("N2")

            Dim codigo As String
            codigo = tcodigo.Text

            ' Each target grid uses its own column order, so the values added must match that
            ' form's layout.
            Select Case f_productos.llamadodesde
                Case "facturacion"
                    emisordte.ddatos.Rows.Add(codigo, cantidad, descripcion, precio, totalventa, ttipoventa.Text, "NO")
                    emisordte.sumar()
                Case "productos"
                    f_productos_registro.ddatos.Rows.Add(codigo, cantidad, descripcion)
                Case "traslados"
                    f_trasladosyajustes.ddatos.Rows.Add(codigo, cantidad, descripcion, precio, totalventa)
                    f_trasladosyajustes.sumar()
                Case "index"
                    Dim montocosto As Single

                    montocosto = cantidad * costo
                    ' When the quotation form already shows an operation id, the item only goes to
                    ' its grid. Otherwise it is also saved to cotizaciones_detalle and the menu's
                    ' quotation label is refreshed.
                    If f_cotizaciones.tidoperacion.TextLength <> 0 Then
                        f_cotizaciones.ddatos.Rows.Add(cantidad, codigo, descripcion, precio, totalventa, "NO", costo, montocosto)
                        f_cotizaciones.sumar()
                    Else
                        ' Quotes in the code and description are doubled so they stay inside the
                        ' single-quoted SQL literals; numbers are concatenated with the current
                        ' culture's formatting.
                        data.ejecutarcomandoOledb("Insert into cotizaciones_detalle (cantidad, codigo, descripcion, precio, monto, montocosto, costo) values ( '" & cantidad & "', '" & codigo.Replace("'", "''") & "', '" & descripcion.Replace("'", "''") & "', '" & precio & "', '" & totalventa & "', '" & montocosto & "', '" & costo & "')")
                        f_cotizaciones.ddatos.Rows.Add(cantidad, codigo, descripcion, precio, totalventa, "NO", costo, montocosto)
                        f_cotizaciones.sumar()
                        f_menu.actualizarlabelcotizacion()
                    End If
                ' Any other caller value is handled like "facturacion", and focus returns to the
                ' barcode box for the next scan.
                Case Else
                    emisordte.ddatos.Rows.Add(codigo, cantidad, descripcion, precio, totalventa, ttipoventa.Text, "NO")
                    emisordte.sumar()
                    emisordte.tcodigodebarras.Clear()
                    emisordte.tcodigodebarras.Focus()
            End Select
           
            ' Clearing quantity and price fires their TextChanged handlers, and calcular then
            ' skips because both boxes are empty.
            tcantidad.Clear()
            tpreciounitario.Clear()
            tmontogravado.Clear()
            tdescripcion.Clear()
            tdescripcion.Focus()
            ' A code of "0" keeps the dialog open for more entries; any other code closes it and
            ' selects the product search text.
            If tcodigo.Text <> "0" Then
                Me.Close()
                f_productos.tbuscar.Focus()
                f_productos.tbuscar.SelectAll()
            End If
            
        Else
            MsgBox("Faltan datos que complementar", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub bcalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calcular()
    End Sub

    Private Sub tcantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcantidad.TextChanged
        calcular()
    End Sub

    Private Sub tpreciounitario_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpreciounitario.TextChanged
        calcular()
    End Sub

    Private Sub f_itemdte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ttipoventa.Text = "AFECTAS"
        ' KeyPreview lets the form's KeyDown see Escape even while a child control has focus.
        Me.KeyPreview = True
    End Sub

    Private Sub f_itemdte_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ttipoventa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ttipoventa.SelectedIndexChanged
        tdescripcion.Focus()
    End Sub
End Class
