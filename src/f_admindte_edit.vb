''' <summary>
''' Edits the payment breakdown, client ID and status of one row in documentosemitidos, keyed by the
''' ID in tid. consultarid loads the row into the text boxes through the shared conexion instance
''' and f_menu's dconsulta grid. Each edit to a payment box recomputes the paid total and the
''' remaining receivable. bguardar checks the receivable and writes payments, client and status back
''' in one UPDATE. Changing the client ID or status first needs an administrator password through
''' beditarid, whose Tag switches it from unlock mode to a button that saves only the client ID.
''' </summary>
Public Class f_admindte_edit
    Dim data As New conexion

    ''' <summary>
    ''' Nothing becomes "". Backslashes are doubled before single quotes, so each added character is
    ''' not itself re-escaped; for example it's becomes it''s.
    ''' </summary>
    Private Function textosql(valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    Sub sumarpagos()
        Dim efectivo, totaladefactura, totaladefactura_sinef, cheque, tarjeta, transferencia, otraformadepago As Double
        Dim Sumatorio As Double
        ' Blank, empty or unparseable text counts as 0, so a half-typed value such as "-" does not
        ' stop the recalculation. TryParse follows the current culture.
        Dim convertirvalor As Func(Of String, Double) = Function(valor As String) As Double
                                                            If String.IsNullOrEmpty(valor) Then Return 0


                                                            Dim resultado As Double
                                                            If Double.TryParse(valor.Trim(), resultado) Then
                                                                Return resultado
                                                            Else
                                                                Return 0
                                                            End If
                                                        End Function
        totaladefactura = convertirvalor(ttotalapagar.Text)
        efectivo = convertirvalor(tefectivo.Text)
        cheque = convertirvalor(tcheque.Text)
        tarjeta = convertirvalor(ttarjeta.Text)
        transferencia = convertirvalor(ttransferencia.Text)
        otraformadepago = convertirvalor(totraformadepago.Text)
        Sumatorio = efectivo + cheque + tarjeta + transferencia + otraformadepago
        ' Receivable is the total minus all five payments; for example, total 100, cash 60 and
        ' card 25 give "15.00". Overpayment gives a negative value, which bguardar rejects.
        totaladefactura_sinef = totaladefactura - (efectivo + cheque + tarjeta + transferencia + otraformadepago)
        tcuentaporcobrar.Text = totaladefactura_sinef.ToString("N2")
        tpagos.Text = Sumatorio.ToString("N2")
    End Sub
    Public Sub consultarid()

        ' The query must return a row, because Rows(0) is read without a count check. Cells are
        ' read mostly by column position, so they depend on the table's column order.
        f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where id = '" & textosql(tid.Text) & "'")

        With f_menu.dconsulta.Rows(0)

            tdte.Text = .Cells(41).Value
            tidcliente.Text = .Cells(7).Value
            tcliente.Text = .Cells(6).Value
            ' DBNull, Nothing, blank and non-numeric values all show as "0.00". Numbers get two
            ' decimals in the current regional format; for example, 1234.5 becomes "1,234.50".
            Dim ConvertirTexto As Func(Of Object, String) = Function(v)
                                                                Dim s As String

                                                                If IsDBNull(v) OrElse v Is Nothing Then
                                                                    Return "0.00"
                                                                End If


                                                                s = v.ToString().Trim()


                                                                If s = "" Then
                                                                    Return "0.00"
                                                                End If


                                                                Dim numero As Double
                                                                If Double.TryParse(s, numero) Then
                                                                    Return FormatNumber(numero, 2)
                                                                End If

                                                                Return "0.00"
                                                            End Function
            ' The total is loaded before the payment boxes. Each payment assignment fires its
            ' TextChanged handler and reruns sumarpagos, so the last recalculation uses this row's
            ' total.
            ttotalapagar.Text = ConvertirTexto(.Cells(27).Value)
            tefectivo.Text = ConvertirTexto(.Cells(31).Value)
            tcheque.Text = ConvertirTexto(.Cells(32).Value)
            tcheque_ref.Text = Convert.ToString(.Cells(33).Value)
            ttarjeta.Text = ConvertirTexto(.Cells(34).Value)
            ttransferencia.Text = ConvertirTexto(.Cells(36).Value)
            ttransferencia_ref.Text = Convert.ToString(.Cells(37).Value)
            totraformadepago.Text = ConvertirTexto(.Cells(38).Value)
            totra_ref.Text = Convert.ToString(.Cells(39).Value)
            ' This cell is read by column name. A DBNull status gives an empty string.
            testado.Text = .Cells("estado").Value.ToString()
            tvuelto.Text = ConvertirTexto(.Cells(28).Value)

        End With


    End Sub


    Private Sub f_admindte_edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        beditarid.Image = My.Resources.edit_25
    End Sub

    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click

        Dim Valor25 As Single
        Valor25 = Val(tcuentaporcobrar.Text)
        ' And binds tighter than Or, so this reads as (client "0" And receivable > 0) Or
        ' receivable < 0. With client "5" and -3, it is blocked. With client "0" and 0, it passes.
        If tidcliente.Text = "0" And Valor25 > 0 Or Valor25 < 0 Then
            MsgBox("A este documento no se le puede generar CXC porque el ID del cliente es 0 o la cuenta por cobrar no puede ser negativa.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim efectivo, cheque, tarjeta, transferencia, otraformadepago As Double
        Dim Sumatorio As Double
        Dim convertirvalor As Func(Of String, Double) = Function(valor As String) As Double
                                                            If String.IsNullOrEmpty(valor) Then Return 0


                                                            Dim resultado As Double
                                                            If Double.TryParse(valor.Trim(), resultado) Then
                                                                Return resultado
                                                            Else
                                                                Return 0
                                                            End If
                                                        End Function

        efectivo = convertirvalor(tefectivo.Text)
        cheque = convertirvalor(tcheque.Text)
        tarjeta = convertirvalor(ttarjeta.Text)
        transferencia = convertirvalor(ttransferencia.Text)
        otraformadepago = convertirvalor(totraformadepago.Text)
        ' Change is not recomputed here. It is taken as shown in tvuelto and narrowed to Single.
        Dim vuelto As Single = CSng(convertirvalor(tvuelto.Text))

        Sumatorio = efectivo + cheque + tarjeta + transferencia + otraformadepago
        ' Amounts are written with the invariant culture and "0.00", so the decimal separator is
        ' always a point whatever the UI culture. Text values pass through textosql. The total and
        ' receivable are not written; only their inputs are.
        Dim sql As String =
            "UPDATE documentosemitidos SET " &
            "cliente_id = '" & textosql(tidcliente.Text) & "', " &
            "fp_efectivo = " & efectivo.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "fp_cheque = " & cheque.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "fp_cheque_ref = '" & textosql(tcheque_ref.Text) & "', " &
            "fp_tarjeta = " & tarjeta.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "fp_transferencia = " & transferencia.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "fp_transferencia_ref = '" & textosql(ttransferencia_ref.Text) & "', " &
            "fp_otros = " & otraformadepago.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "fp_otros_ref = '" & textosql(totra_ref.Text) & "', " &
            "vuelto = " & vuelto.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & ", " &
            "estado = '" & textosql(testado.Text) & "' " &
            "WHERE id = '" & textosql(tid.Text) & "'"


        data.ejecutarcomandoOledb(sql)
        MsgBox("Pagos guardados correctamente.", MsgBoxStyle.Information, "Guardado")
    End Sub


    Private Sub tefectivo_TextChanged(sender As Object, e As EventArgs) Handles tefectivo.TextChanged
        sumarpagos()
    End Sub

    Private Sub ttarjeta_TextChanged(sender As Object, e As EventArgs) Handles ttarjeta.TextChanged
        sumarpagos()
    End Sub

    Private Sub tcheque_TextChanged(sender As Object, e As EventArgs) Handles tcheque.TextChanged
        sumarpagos()
    End Sub

    Private Sub ttransferencia_TextChanged(sender As Object, e As EventArgs) Handles ttransferencia.TextChanged
        sumarpagos()

    End Sub

    Private Sub totraformadepago_TextChanged(sender As Object, e As EventArgs) Handles totraformadepago.TextChanged
        sumarpagos()

    End Sub

    Private Sub beditarjson_Click(sender As Object, e As EventArgs) Handles beditarjson.Click


        ' The default instance of the JSON editor is shown first, then given the ID and the row's
        ' json_enviado text. dconsulta is reloaded with the same query consultarid uses.
        f_admindte_editjson.Show()
        Dim idbuscar As String = tid.Text
        f_admindte_editjson.id = tid.Text
        f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where id = '" & textosql(idbuscar) & "'")
        f_admindte_editjson.txtJson.Text = f_menu.dconsulta.Rows(0).Cells("json_enviado").Value.ToString


    End Sub

    Private Sub beditarid_Click(sender As Object, e As EventArgs) Handles beditarid.Click
        ' tid.Text is implicitly converted to Integer. Non-numeric text throws here before either
        ' branch runs.
        Dim iddte As Integer = tid.Text

        ' Tag holds the mode. Before unlocking, a click asks for a password. After unlocking, each
        ' click saves only cliente_id. Status changes are saved only by bguardar.
        If beditarid.Tag = "GUARDAR" Then
            data.ejecutarcomandoOledb("update documentosemitidos set cliente_id = '" & textosql(tidcliente.Text) & "' where id = '" & iddte & "'")
            MsgBox("✔ Registro actualizado exitosamente." & vbCrLf & vbCrLf &
                          "Ahora se cargó al ID: " & tidcliente.Text,
                          MsgBoxStyle.Information,
                          "Proceso completado")

        Else
            Dim password As String

            password = InputBox("Ingrese contraseña de administrador:", "Validación")

            ' Cancelling the InputBox also returns "", so cancel and empty input both leave
            ' without a query.
            If password = "" Then Exit Sub

            ' Access is granted when any usuarios row has this contrasena and the ADMINISTRADOR
            ' role; the user name is not checked.
            Dim dt As DataTable = data.consultar(
                "SELECT * FROM usuarios WHERE contrasena = '" & textosql(password) & "' AND rol = 'ADMINISTRADOR'"
            )

            If dt.Rows.Count > 0 Then

                beditarid.Image = My.Resources.guardar_x23
                beditarid.Tag = "GUARDAR"

                tidcliente.Enabled = True
                testado.Enabled = True
                MsgBox("Acceso concedido. Ahora puede editar.", MsgBoxStyle.Information, "Correcto")

            Else

                MsgBox("Contraseña incorrecta", MsgBoxStyle.Critical, "Error")
            End If
            ' Focus moves to the client ID box whether or not the password was accepted.
            tidcliente.Focus()
            tidcliente.SelectAll()
        End If

    End Sub
    Private Sub testado_Click(sender As Object, e As EventArgs) Handles testado.Click
        If testado.Enabled = False Then
            MsgBox("No puede cambiar el estado", MsgBoxStyle.Exclamation, "Aviso")
            Return
        End If
        Dim resp As DialogResult

        resp = MessageBox.Show("¿Desea cambiar el estado?",
                       "Confirmación",
                       MessageBoxButtons.YesNo,
                       MessageBoxIcon.Question)

        If resp = DialogResult.No Then Exit Sub

        ' Only "ANULADO" switches to "PROCESADO". Any other text, including a status loaded from
        ' the row, becomes "ANULADO". The change reaches the database only through bguardar's
        ' UPDATE.
        If testado.Text = "ANULADO" Then

            testado.Text = "PROCESADO"
            testado.BackColor = Color.LightGreen


        Else

            testado.Text = "ANULADO"
            testado.BackColor = Color.Red

        End If
    End Sub
End Class
