''' <summary>
''' Payment entry form whose five amount boxes accept typed digits only and show them as a
''' cents-based money value, while reference and client boxes are plain text. Each change to an
''' amount box is reformatted at once by FormatearMonto, and monto reads the value back using the
''' same digit-to-cents rule. Entering a handled box records its original colors once in the two
''' dictionaries and paints it yellow and black, and leaving restores those colors. Load and the
''' clear buttons seed amounts with "0.00", and Button4 ends the dialog with OK.
''' </summary>
Public Class f_formadepagos
    ' Colores para foco
    ' Color caja amarillo-negro:
    Private ReadOnly focoBack As Color = Color.LightYellow
    Private ReadOnly focoFore As Color = Color.Black


    ' Diccionarios para restaurar colores originales
    Private colorBackOriginal As New Dictionary(Of TextBox, Color)
    Private colorForeOriginal As New Dictionary(Of TextBox, Color)

    ''' <summary>
    ''' Every digit is read as cents and all other characters are dropped, so typing "5" after
    ''' "0.00" gives "0.005", digits "0005", 0.05; backspace on "12.34" gives "123", 1.23. Empty or
    ''' blank text becomes "0.00".
    ''' </summary>
    Private Sub FormatearMonto(ByVal txt As TextBox)
        If txt.Text Is Nothing OrElse txt.Text.Trim() = "" Then
            txt.Text = "0.00"
            txt.SelectionStart = txt.Text.Length
            txt.SelectionLength = 0
            Return
        End If

        Dim soloDigitos As String = ""
        For Each c As Char In txt.Text
            If Char.IsDigit(c) Then
                soloDigitos &= c
            End If
        Next

        ' Text with no digits at all, such as pasted letters, falls back to zero so CDec is never
        ' given an empty string.
        If soloDigitos = "" Then soloDigitos = "0"

        Dim numero As Decimal = CDec(soloDigitos) / 100
        ' The comma and period in the format pattern are placeholders, so the group and decimal
        ' separators come from the current culture.
        txt.Text = numero.ToString("#,##0.00")

        txt.SelectionStart = txt.Text.Length
        txt.SelectionLength = 0
    End Sub

    Private Sub PonerCursorFinal(ByVal txt As TextBox)
        If txt Is Nothing Then Exit Sub

        ' BeginInvoke queues the caret move to run after the control finishes handling the current
        ' click or focus message, which would otherwise reposition the caret; any exception inside
        ' is swallowed.
        txt.BeginInvoke(CType(Sub()
                                  Try
                                      txt.SelectionStart = txt.Text.Length
                                      txt.SelectionLength = 0
                                  Catch
                                  End Try
                              End Sub, MethodInvoker))
    End Sub

    Private Sub Monto_TextChanged(sender As Object, e As EventArgs) _
        Handles ttarjeta.TextChanged, totraformadepago.TextChanged, ttransferencia.TextChanged, tcheque.TextChanged, tefectivo.TextChanged
        Dim txt As TextBox = CType(sender, TextBox)

        ' Detaching the handler stops the Text assignment inside FormatearMonto from raising
        ' TextChanged again and re-entering this method; it is reattached right after.
        RemoveHandler txt.TextChanged, AddressOf Monto_TextChanged
        FormatearMonto(txt)
        AddHandler txt.TextChanged, AddressOf Monto_TextChanged

        PonerCursorFinal(txt)
    End Sub

    Private Sub Monto_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles ttarjeta.KeyPress, totraformadepago.KeyPress, ttransferencia.KeyPress, tcheque.KeyPress, tefectivo.KeyPress
        ' Chr(8) is backspace. Decimal point, minus and letters are rejected, so amounts change
        ' only by adding or removing digits; pasted text bypasses this check but is still cleaned
        ' by FormatearMonto.
        If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Chr(8)) Then
            e.Handled = True
        End If
    End Sub

    ' === FOCUS PARA TEXTBOX DE MONTOS ===
    Private Sub Monto_EnterFoco(sender As Object, e As EventArgs) _
        Handles ttarjeta.Enter, totraformadepago.Enter, ttransferencia.Enter, tcheque.Enter, tefectivo.Enter
        Dim txt As TextBox = CType(sender, TextBox)

        ' Colors are recorded only on the first Enter, so a box entered again never stores the
        ' highlight colors as its originals.
        If Not colorBackOriginal.ContainsKey(txt) Then
            colorBackOriginal(txt) = txt.BackColor
            colorForeOriginal(txt) = txt.ForeColor
        End If

        txt.BackColor = focoBack
        txt.ForeColor = focoFore

        PonerCursorFinal(txt)
    End Sub

    Private Sub Monto_GotFocus(sender As Object, e As EventArgs) _
        Handles ttarjeta.GotFocus, totraformadepago.GotFocus, ttransferencia.GotFocus, tcheque.GotFocus, tefectivo.GotFocus
        PonerCursorFinal(CType(sender, TextBox))
    End Sub

    Private Sub Monto_Click(sender As Object, e As EventArgs) _
        Handles ttarjeta.Click, totraformadepago.Click, ttransferencia.Click, tcheque.Click, tefectivo.Click
        PonerCursorFinal(CType(sender, TextBox))
    End Sub

    Private Sub Monto_MouseUp(sender As Object, e As MouseEventArgs) _
        Handles ttarjeta.MouseUp, totraformadepago.MouseUp, ttransferencia.MouseUp, tcheque.MouseUp, tefectivo.MouseUp
        PonerCursorFinal(CType(sender, TextBox))
    End Sub
    ' === FOCUS PARA OTROS TEXTBOX (AMARILLO) ===
    Private Sub TextBox_EnterFoco(sender As Object, e As EventArgs) _
        Handles totra_ref.Enter, ttransferencia_ref.Enter, tcheque_ref.Enter, tcliente.Enter
        Dim tb As TextBox = CType(sender, TextBox)

        If Not colorBackOriginal.ContainsKey(tb) Then
            colorBackOriginal(tb) = tb.BackColor
            colorForeOriginal(tb) = tb.ForeColor
        End If

        tb.BackColor = focoBack
        tb.ForeColor = focoFore

        ' Reference boxes select all their text so typing replaces it, whereas amount boxes keep
        ' the caret at the end.
        tb.SelectAll()
    End Sub

    Private Sub TextBox_LeaveFoco(sender As Object, e As EventArgs) _
        Handles totra_ref.Leave, ttransferencia_ref.Leave, tcheque_ref.Leave, ttarjeta.Leave, totraformadepago.Leave, _
                ttransferencia.Leave, tcheque.Leave, tefectivo.Leave, tcliente.Leave
        Dim tb As TextBox = CType(sender, TextBox)

        ' A box that was never entered has no entry in the dictionaries and keeps whatever colors
        ' it has.
        If colorBackOriginal.ContainsKey(tb) Then
            tb.BackColor = colorBackOriginal(tb)
            tb.ForeColor = colorForeOriginal(tb)
        End If
    End Sub

    ''' <summary>
    ''' Amount of a payment box; FormatearMonto keeps only digits read as cents, so "1,234.50" is 1234.50.
    ''' </summary>
    Public Function monto(ByVal txt As TextBox) As Decimal
        Dim soloDigitos As String = ""
        For Each c As Char In txt.Text
            If Char.IsDigit(c) Then soloDigitos &= c
        Next
        ' An empty or digit-free box reads as zero, matching the "0" fallback used when
        ' formatting.
        If soloDigitos = "" Then Return 0
        Return CDec(soloDigitos) / 100
    End Function

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and hands OK to the
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub f_formadepagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each assignment passes through Monto_TextChanged, which turns "0.00" into digits "000"
        ' and back into "0.00".
        tefectivo.Text = "0.00"
        ttarjeta.Text = "0.00"
        tcheque.Text = "0.00"
        ttransferencia.Text = "0.00"
        totraformadepago.Text = "0.00"
    End Sub

    Private Sub tcliente_TextChanged(sender As Object, e As EventArgs) Handles tcliente.TextChanged

    End Sub

    Private Sub tcheque_ref_TextChanged(sender As Object, e As EventArgs) Handles tcheque_ref.TextChanged

    End Sub

    Private Sub ttransferencia_ref_TextChanged(sender As Object, e As EventArgs) Handles ttransferencia_ref.TextChanged

    End Sub

    Private Sub totra_ref_TextChanged(sender As Object, e As EventArgs) Handles totra_ref.TextChanged

    End Sub
    ' BOTON LIMPIAR MONTO EFECTIVO
    Private Sub bborrarefectivo_Click(sender As Object, e As EventArgs) Handles bborrarefectivo.Click
        tefectivo.Text = "0.00"
        ' Focus raises Enter, so the cleared box is highlighted, and the caret is then moved to
        ' the end.
        tefectivo.Focus()
        PonerCursorFinal(tefectivo)
    End Sub

    ' BOTON LIMPIAR MONTO TARJETA
    Private Sub bborrartarjeta_Click(sender As Object, e As EventArgs) Handles bborrartarjeta.Click
        ttarjeta.Text = "0.00"
        ttarjeta.Focus()
        PonerCursorFinal(ttarjeta)
    End Sub

    ' BOTON LIMPIAR MONTO CHEQUE
    Private Sub bborrarcheque_Click(sender As Object, e As EventArgs) Handles bborrarcheque.Click
        tcheque.Text = "0.00"
        ' Clearing the check amount also empties its reference box; the transfer and other-payment
        ' buttons below do the same for theirs.
        tcheque_ref.Clear()
        tcheque.Focus()
        PonerCursorFinal(tcheque)
    End Sub

    ' BOTON LIMPIAR MONTO TRANSFERENCIA
    Private Sub bborrartransferencia_Click(sender As Object, e As EventArgs) Handles bborrartransferencia.Click
        ttransferencia.Text = "0.00"
        ttransferencia_ref.Clear()
        ttransferencia.Focus()
        PonerCursorFinal(ttransferencia)
    End Sub

    ' BOTON LIMPIAR MONTO OTROS
    Private Sub bborrarotros_Click(sender As Object, e As EventArgs) Handles bborrarotros.Click
        totraformadepago.Text = "0.00"
        totra_ref.Clear()
        totraformadepago.Focus()
        PonerCursorFinal(totraformadepago)
    End Sub


End Class
