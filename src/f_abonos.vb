Imports System.Drawing.Printing

''' <summary>
''' Form that records a payment (abono) or a debit against one client's account. It saves the row
''' with the next sequence number and can print a ticket. Its grid lists that client's earlier rows,
''' which can be reprinted or deleted.
''' </summary>
Public Class f_abonos
    Public tipo As String
    ''' <summary>
    ''' Helper that runs every query and command on this form; consultar returns a DataTable and
    ''' ejecutarcomandoOledb executes statements, both optionally with name/value parameter pairs.
    ''' </summary>
    Private data As New conexion
    ''' <summary>
    ''' Set by the caller; shown as the form title and stored as the tipo of each row inserted by
    ''' babonar_Click, which also filters the grid after saving.
    ''' </summary>
    Public modo As String
    Public llamadodesde As String
    ''' <summary>
    ''' Number printed on the ticket: the newly reserved sequence value after saving, or column 6 of
    ''' a grid row when reprinting.
    ''' </summary>
    Public correlartivo As String
    ''' <summary>
    ''' These three fields are read only by PrintDoc_PrintPage, so they must be filled before
    ''' PrintDoc.Print is called; babonar_Click and ddatos_CellContentClick both do so.
    ''' </summary>
    Public zsaldoanterior As Single
    Public zabono As Single
    Public zsaldoactual As Single
    Public zcorrelativo As Single
    ''' <summary>
    ''' Declared WithEvents so that PrintDoc.Print raises PrintPage, which is handled below to draw
    ''' the ticket.
    ''' </summary>
    Private WithEvents PrintDoc As New PrintDocument
    ''' <summary>
    ''' Left-pads text with spaces so its right edge lands near width pixels, counting one space as
    ''' about 8 pixels: width 170 and a string measuring 66 gives (170-66)\8 = 13 spaces; text wider
    ''' than width gives a negative count, for which StrDup raises an exception.
    ''' </summary>
    Private Function AlignRight(ByVal text As String, ByVal font As Font, ByVal width As Int32) As String
        Dim stringSize As SizeF = TextRenderer.MeasureText(text, font)
        Dim spacesNeeded As Int32 = (width - stringSize.Width) \ 8
        Return StrDup(spacesNeeded, " ") & text
    End Function

    ''' <summary>
    ''' Draws the whole ticket on one page from the fixed top-left corner, moving down lineSpacing
    ''' per line; HasMorePages is never set, so printing ends after this page.
    ''' </summary>
    Private Sub PrintDoc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDoc.PrintPage
        Dim fuente As New Font("Courier New", 10, FontStyle.Bold)  ' Fuente para facturas
        Dim colorLetra As New SolidBrush(Color.Black)              ' Color de la letra

        Dim LeftMargin As Integer = 10
        Dim TopMargin As Integer = 10
        Dim lineSpacing As Integer = 20
        Dim rightAlignPosition As Integer = 170 ' para alinear a la derecha

        ' Encabezado del abono
        e.Graphics.DrawString("COMPROBANTE DE ABONO", fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("NUMERO : " & correlartivo, fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("Fecha: " & DateTime.Now.ToShortDateString(), fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("Cliente: " & tnombre.Text, fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("----------------------------", fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        ' Saldos y abono
        ' Imprimir valores alineados
        Dim xEtiqueta As Integer = LeftMargin
        ' Values start at x = 110 and are pre-padded by AlignRight against 170, so shorter amounts
        ' get more spaces and their right edges line up in the monospaced font.
        Dim xValor As Integer = rightAlignPosition - 60 ' Ajuste interno para etiqueta y valor

        e.Graphics.DrawString("Saldo Anterior", fuente, colorLetra, xEtiqueta, TopMargin)
        ' Example: 250 becomes "$250.00"; the label is drawn at x = 10 and the padded amount at x
        ' = 110 on the same line.
        e.Graphics.DrawString(AlignRight("$" & zsaldoanterior.ToString("0.00"), fuente, rightAlignPosition), fuente, colorLetra, xValor, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("Abono", fuente, colorLetra, xEtiqueta, TopMargin)
        e.Graphics.DrawString(AlignRight("$" & zabono.ToString("0.00"), fuente, rightAlignPosition), fuente, colorLetra, xValor, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("Saldo", fuente, colorLetra, xEtiqueta, TopMargin)
        e.Graphics.DrawString(AlignRight("$" & zsaldoactual.ToString("0.00"), fuente, rightAlignPosition), fuente, colorLetra, xValor, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("----------------------------", fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        ' Mensaje de cierre y datos extra
        e.Graphics.DrawString("Gracias por su pago.", fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        ' Branch and user come from the Text of controls on the f_menu form at the time the page
        ' is printed.
        e.Graphics.DrawString("Sucursal : " & f_menu.tsucursal.Text, fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        e.Graphics.DrawString("Usuario : " & f_menu.tusuario.Text, fuente, colorLetra, LeftMargin, TopMargin)
        TopMargin += lineSpacing

        ' The font and brush are created for each page, so they are released here once drawing is
        ' done.
        colorLetra.Dispose()
        fuente.Dispose()

    End Sub
    ''' <summary>
    ''' Totals the five payment-method boxes into tabono; an empty box counts as 0, and
    ''' Single.TryParse also leaves 0 when the text is not a number, e.g. "10.5", "", "abc", "20",
    ''' "" gives 30.5.
    ''' </summary>
    Public Sub sumar()

        Dim efectivo As Single
        Dim tarjeta As Single
        Dim cheque As Single
        Dim transferencia As Single
        Dim otros As Single

        If String.IsNullOrEmpty(tefectivo.Text) Then
            efectivo = 0
        Else
            Single.TryParse(tefectivo.Text, efectivo)
        End If


        If String.IsNullOrEmpty(ttarjeta.Text) Then
            tarjeta = 0
        Else
            Single.TryParse(ttarjeta.Text, tarjeta)
        End If

        If String.IsNullOrEmpty(tcheque.Text) Then
            cheque = 0
        Else
            Single.TryParse(tcheque.Text, cheque)
        End If

        If String.IsNullOrEmpty(ttransferencia.Text) Then
            transferencia = 0
        Else
            Single.TryParse(ttransferencia.Text, transferencia)
        End If

        If String.IsNullOrEmpty(totraformadepago.Text) Then
            otros = 0
        Else
            Single.TryParse(totraformadepago.Text, otros)
        End If

        ' The Single sum is converted to text implicitly when assigned to Text.
        tabono.Text = efectivo + tarjeta + cheque + transferencia + otros
    End Sub
    Private Sub f_abonos_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Lists rows for the client in the current row of f_cuentasporcobraryporpagar's grid, with
        ' tipo taken from that form's modo, ordered by the stored day count.
        ddatos.DataSource = data.consultar("Select * from abonos where tipo = '" & f_cuentasporcobraryporpagar.modo & "' and idcliente = '" & f_cuentasporcobraryporpagar.ddatos.CurrentRow.Cells(0).Value & "' order by fecha_count")

        ' DataSource is cleared first because Items cannot be edited while the combo is
        ' data-bound.
        tcaja.DataSource = Nothing

        Dim dt As DataTable = data.consultar("SELECT * FROM caja where estado = 'ACTIVA'")
        tcaja.Items.Clear()
        For Each row As DataRow In dt.Rows
            ' Each item is "id-nombre", the format babonar_Click splits to recover the numeric id.
            tcaja.Items.Add(row("id").ToString() & "-" & row("nombre").ToString())
        Next
        If tcaja.Items.Count > 0 Then tcaja.SelectedIndex = 0
        tcaja.DropDownStyle = ComboBoxStyle.DropDownList
        tcaja.Text = "Selecciona la caja"

        ttitulo.Text = modo

        tdocumentoreferencia.Enabled = True

    End Sub

    ''' <summary>
    ''' Handles both buttons; the sender's Name decides the sign of the amount, and both paths
    ''' validate, ask for the cash-box password, save, optionally print, then close the form.
    ''' </summary>
    Private Sub babonar_Click(sender As Object, e As EventArgs) Handles babonar.Click, bdebitar.Click

        ' Validaciones de campos vacíos
        If tdocumentoreferencia.Text.Trim = "" Then
            MsgBox("Debe ingresar el documento de referencia.", MsgBoxStyle.Exclamation, "Validación")
            tdocumentoreferencia.Focus()
            Exit Sub
        End If

        If tabono.Text.Trim = "" Then
            MsgBox("Debe ingresar el abono.", MsgBoxStyle.Exclamation, "Validación")
            tabono.Focus()
            Exit Sub
        End If

        If tcaja.Text.Trim = "" Then
            MsgBox("Debe seleccionar una caja.", MsgBoxStyle.Exclamation, "Validación")
            tcaja.Focus()
            Exit Sub
        End If

        If Not IsNumeric(tabono.Text) Then
            MsgBox("El abono debe ser numérico.", MsgBoxStyle.Exclamation, "Validación")
            tabono.Focus()
            Exit Sub
        End If

        ' ✅ Validar formato y extraer ID
        Dim partes() As String = tcaja.Text.Split("-"c)
        Dim idCaja As Integer

        If partes.Length = 0 OrElse Not Integer.TryParse(partes(0).Trim, idCaja) Then
            MsgBox("Formato de caja inválido. Debe ser como: 10-ventas", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' 🔐 Solicitar contraseña de la caja
        Dim contrasenaIngresada As String = InputBox("🔒 Ingrese la contraseña de la caja:" & vbNewLine &
                                                "🧾 Caja: " & tcaja.Text, "Validación de Caja")

        ' InputBox returns an empty string on Cancel, so cancelling exits without a message.
        If contrasenaIngresada Is Nothing OrElse contrasenaIngresada.Trim = "" Then Exit Sub

        Dim corte As DataTable = data.consultar(
    "SELECT id, contrasena FROM caja WHERE id='" & idCaja &
    "' AND estado='ACTIVA' LIMIT 1"
)



        ' The stored password must match the trimmed input exactly, with case-sensitive ordinal
        ' comparison, and the box must still be ACTIVA.
        If corte Is Nothing OrElse corte.Rows.Count = 0 OrElse
            Not String.Equals(Convert.ToString(corte.Rows(0)("contrasena")), contrasenaIngresada.Trim, StringComparison.Ordinal) Then
            MsgBox("❌ Contraseña incorrecta o la caja no está activa.", MsgBoxStyle.Exclamation, "Acceso denegado")
            Exit Sub
        End If

        ' 🔢 Cálculos de monto y saldos
        Dim fecha1 As Date = CDate("1/1/2024")
        Dim fecha2 As Date = tfecha.Value.Date
        ' Days from the fixed reference date in fecha1 to the chosen date, stored as fecha_count
        ' and used to order the grid; a date ten days after fecha1 gives 10.
        Dim dias As Integer = DateDiff(DateInterval.Day, fecha1, fecha2)

        ' Val reads the leading number with a dot as decimal separator, so "12.50" gives 12.5.
        Dim zsaldoanterior As Single = Val(tsaldoanterior.Text)
        Dim zabono As Single = Val(tabono.Text)

        Dim operacion As String = CType(sender, Button).Name
        ' A debit negates the amount so that the same subtraction raises the balance: with 100
        ' owed, an abono of 30 leaves 70, while a debit of 30 gives -30 and a balance of 130.
        Select Case operacion
            Case "babonar"
                zabono = zabono
            Case "bdebitar"
                zabono *= -1
        End Select

        Dim zsaldoactual As Single = zsaldoanterior - zabono

        ' 🔁 Correlativo
        f_menu.dconsulta.DataSource = data.consultar("Select * from correlativos where descripcion = 'abonos' ")
        ' The next number is column 2 of the 'abonos' correlativos row plus one (41 becomes 42);
        ' it is written back before the insert, so the following save gets 43.
        correlartivo = f_menu.dconsulta.Rows(0).Cells(2).Value + 1
        Dim texto As String = "N. " & correlartivo & " REF." & tdocumentoreferencia.Text

        ' 🔄 Actualizar correlativo
        data.ejecutarcomandoOledb("Update correlativos set numero = '" & correlartivo & "' where descripcion = 'abonos'")

        ' 📝 Insertar abono
        data.ejecutarcomandoOledb(
    "Insert into abonos (tipo, idcliente, nombre, fecha, fecha_count, doc_referencia, saldo_anterior, abono, saldo, caja, sucursal, fp_efectivo, fp_tarjeta, fp_cheque, fp_cheque_ref, fp_transferencia, fp_transferencia_ref, fp_otros, fp_otros_ref) values (@tipo, @idcliente, @nombre, @fecha, @fecha_count, @doc_referencia, @saldo_anterior, @abono, @saldo, @caja, @sucursal, @fp_efectivo, @fp_tarjeta, @fp_cheque, @fp_cheque_ref, @fp_transferencia, @fp_transferencia_ref, @fp_otros, @fp_otros_ref)",
    "@tipo", modo, "@idcliente", tidcliente.Text, "@nombre", tnombre.Text, "@fecha", CStr(tfecha.Value.Date), "@fecha_count", dias, "@doc_referencia", texto, "@saldo_anterior", zsaldoanterior, "@abono", zabono, "@saldo", zsaldoactual, "@caja", tcaja.Text, "@sucursal", f_menu.tsucursal.Text,
    "@fp_efectivo", tefectivo.Text, "@fp_tarjeta", ttarjeta.Text, "@fp_cheque", tcheque.Text, "@fp_cheque_ref", tcheque_ref.Text, "@fp_transferencia", ttransferencia.Text, "@fp_transferencia_ref", ttransferencia_ref.Text, "@fp_otros", totraformadepago.Text, "@fp_otros_ref", totra_ref.Text
)

        ' 🔃 Refrescar grilla
        ddatos.DataSource = data.consultar("Select * from abonos where tipo = @tipo and idcliente = @idcliente order by fecha_count", "@tipo", modo, "@idcliente", tidcliente.Text)


        ' 🔄 Actualizar variables globales
        Me.zsaldoanterior = tsaldoanterior.Text
        Me.zsaldoactual = zsaldoactual
        Me.zabono = zabono

        ' 🖨️ Confirmación de impresión
        Dim respuesta = MessageBox.Show("¿Desea mandar a imprimir el ticket?", "Impresión", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Print sends the ticket straight to the printer set on PrintDoc and raises PrintPage.
        If respuesta = DialogResult.Yes Then
            Dim dialogoImpresion As New PrintDialog()
            dialogoImpresion.Document = PrintDoc
            PrintDoc.Print()
        End If


        ' The menu's client id must be set before actualizarcuentas runs; a failure only shows a
        ' message and does not undo the saved row.
        Try
            f_menu.idcliente = CInt(tidcliente.Text)
            f_menu.actualizarcuentas()
        Catch ex As Exception
            MsgBox("Error al recalcular saldos: " & ex.Message, MsgBoxStyle.Critical, "SQL")
        End Try

        MsgBox("Guardado exitosamente ✅", MsgBoxStyle.Information)
        tdocumentoreferencia.Clear()
        tabono.Clear()
        tfecha.Value = Date.Now.Date

        ' The recalculation runs again after the fields are reset; a failure here is likewise only
        ' reported before the form closes.
        Try
            f_menu.idcliente = CInt(tidcliente.Text)
            f_menu.actualizarcuentas()
        Catch ex As Exception
            MsgBox("Error al recalcular saldos: " & ex.Message, MsgBoxStyle.Critical, "SQL")
        End Try
        Close()


    End Sub


    ''' <summary>
    ''' Every payment-method box recomputes the total on each change, so any direct edit to tabono
    ''' is overwritten by the next change in one of these boxes.
    ''' </summary>
    Private Sub tefectivo_TextChanged(sender As Object, e As EventArgs) Handles tefectivo.TextChanged
        sumar()
    End Sub

    Private Sub ttarjeta_TextChanged(sender As Object, e As EventArgs) Handles ttarjeta.TextChanged
        sumar()
    End Sub

    Private Sub tcheque_TextChanged(sender As Object, e As EventArgs) Handles tcheque.TextChanged
        sumar()
    End Sub

    Private Sub ttransferencia_TextChanged(sender As Object, e As EventArgs) Handles ttransferencia.TextChanged
        sumar()
    End Sub

    Private Sub totraformadepago_TextChanged(sender As Object, e As EventArgs) Handles totraformadepago.TextChanged
        sumar()
    End Sub

    Private Sub ddatos_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        ' Column 10 reprints: the row is fetched again by the id in cell 0, and cells 9, 7, 8 and
        ' 6 fill the print fields before the print dialog is shown.
        If e.ColumnIndex = 10 Then
            f_menu.dconsulta.DataSource = data.consultar("Select * from abonos where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
            If f_menu.dconsulta.Rows.Count > 0 Then
                zsaldoactual = f_menu.dconsulta.Rows(0).Cells(9).Value
                zsaldoanterior = f_menu.dconsulta.Rows(0).Cells(7).Value
                zabono = f_menu.dconsulta.Rows(0).Cells(8).Value
                correlartivo = f_menu.dconsulta.Rows(0).Cells(6).Value

                Dim dialogoImpresion As New PrintDialog()
                dialogoImpresion.Document = PrintDoc
                If dialogoImpresion.ShowDialog() = DialogResult.OK Then
                    PrintDoc.Print()
                End If
            Else
                MsgBox("No hemos encontrado registro", MsgBoxStyle.Critical)
            End If


        End If
        ' Column 11 deletes after confirmation, recalculates the client's accounts, then removes
        ' only the grid row instead of reloading the grid.
        If e.ColumnIndex = 11 Then
            If MsgBox("Desea eliminar este abono? ", MsgBoxStyle.Information + vbYesNo) = vbYes Then

                data.ejecutarcomandoOledb("delete from abonos where id = '" & ddatos.CurrentRow.Cells(0).Value & "'")
                f_menu.idcliente = CInt(tidcliente.Text)
                f_menu.actualizarcuentas()

                ddatos.Rows.Remove(ddatos.CurrentRow)

            End If
        End If
    End Sub

    Private Sub LabelX6_Click(sender As Object, e As EventArgs) Handles LabelX6.Click

    End Sub

    Private Sub bdebitar_Click(sender As Object, e As EventArgs) Handles bdebitar.Click

    End Sub
End Class
