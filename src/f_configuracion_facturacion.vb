''' <summary>
''' Keeps the billing and sales options in the configuraciones table, one row per numeric id, and
''' shows them on this form. On load it inserts defaults for ids 1 to 11 where missing, fills the
''' shared f_menu.dconsulta grid with the table sorted by id, and maps rows by position to the
''' checkboxes and the tip box. On save it turns each checkbox into "si" or "no" and the tip into a
''' number with a period decimal, writes each value by id, passes two values to f_menu and offers a
''' restart. Load treats any stored text other than exactly "si" as unchecked.
''' </summary>
Public Class f_configuracion_facturacion
    ''' <summary>
    ''' The single connection helper that every query and command on this form goes through.
    ''' </summary>
    Dim data As New conexion

    Private Sub guardar_configuracion_id(ByVal xid As Integer, ByVal xdescripcion As String, ByVal xvalor As String)
        ' This takes two round trips, a lookup and then an UPDATE or INSERT. The description is
        ' written only when the row is first inserted, so an existing description is never changed
        ' here.
        Dim xexiste As DataTable = data.consultar("SELECT id FROM configuraciones WHERE id = " & xid)
        If xexiste.Rows.Count > 0 Then
            data.ejecutarcomandoOledb("UPDATE configuraciones SET valor = '" & xvalor & "' WHERE id = " & xid)
        Else
            data.ejecutarcomandoOledb("INSERT INTO configuraciones (id, descripcion, valor) VALUES (" & xid & ", '" & xdescripcion & "', '" & xvalor & "')")
        End If
    End Sub

    ''' <summary>
    ''' This only inserts and never overwrites. Load can therefore call it every time without
    ''' resetting choices the user has already saved.
    ''' </summary>
    Private Sub asegurar_configuracion_id(ByVal xid As Integer, ByVal xdescripcion As String, ByVal xvalor As String)
        Dim xexiste As DataTable = data.consultar("SELECT id FROM configuraciones WHERE id = " & xid)
        If xexiste.Rows.Count = 0 Then
            data.ejecutarcomandoOledb("INSERT INTO configuraciones (id, descripcion, valor) VALUES (" & xid & ", '" & xdescripcion & "', '" & xvalor & "')")
        End If
    End Sub

    Private Sub f_configuracion_facturacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Insertar por ID
            asegurar_configuracion_id(1, "despuesdeponer", "no")
            asegurar_configuracion_id(2, "cotizacionconimagenes", "si")
            asegurar_configuracion_id(3, "ticketrapido", "si")
            asegurar_configuracion_id(4, "actualizarautomaticamente", "si")
            asegurar_configuracion_id(5, "imprimircodigodte", "no")
            asegurar_configuracion_id(6, "costopromedio", "si")
            asegurar_configuracion_id(7, "modorestaurante", "si")
            asegurar_configuracion_id(8, "atributodeproducto", "no")
            asegurar_configuracion_id(9, "POS58", "no")
            asegurar_configuracion_id(10, "valorpropina", "0")
            asegurar_configuracion_id(11, "preguntarsiimprimirtkdte", "si")

            ' Filling the grid on f_menu also changes what that form shows. Cells(2) assumes the
            ' columns come back in the order id, descripcion, valor.
            f_menu.dconsulta.DataSource = data.consultar("SELECT * FROM configuraciones ORDER BY id ASC")

            ' Row positions stand for ids only because sorting by id and seeding ids 1 to 11 make
            ' row 9 id 10 and row 10 id 11. Any extra row that sorts before these would shift
            ' every mapping below.
            tpropina.Text = f_menu.dconsulta.Rows(9).Cells(2).Value.ToString

            Dim despuesdeponer As String = f_menu.dconsulta.Rows(0).Cells(2).Value.ToString
            Dim cotizacionimagen As String = f_menu.dconsulta.Rows(1).Cells(2).Value.ToString
            Dim ticketrapido As String = f_menu.dconsulta.Rows(2).Cells(2).Value.ToString
            Dim actualizarauto As String = f_menu.dconsulta.Rows(3).Cells(2).Value.ToString
            Dim imprimirdtecode As String = f_menu.dconsulta.Rows(4).Cells(2).Value.ToString
            Dim costopromedio As String = f_menu.dconsulta.Rows(5).Cells(2).Value.ToString
            Dim modorestaurante As String = f_menu.dconsulta.Rows(6).Cells(2).Value.ToString
            Dim atributoproduto As String = f_menu.dconsulta.Rows(7).Cells(2).Value.ToString
            Dim preguntarimprimirtkdte As String = f_menu.dconsulta.Rows(10).Cells(2).Value.ToString

            activar_atributosdeproductos.Checked = (atributoproduto = "si")
            tmodorestaurante.Checked = (modorestaurante = "si")
            tcostopromedio.Checked = (costopromedio = "si")
            tprintcode.Checked = (imprimirdtecode = "si")
            tdespuesdeponercodigo.Checked = (despuesdeponer = "si")
            timprimircotizacionesconimagenes.Checked = (cotizacionimagen = "si")
            tticketrapido.Checked = (ticketrapido = "si")
            tactualizarexistencias.Checked = (actualizarauto = "si")
            bimprimirticketalemitirdte.Checked = (preguntarimprimirtkdte = "si")

        Catch ex As Exception
            ' Any failure, such as a row index out of range, stops the mapping partway. Controls
            ' not yet set keep their designer state.
            MsgBox("Error al cargar configuraciones: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub bguardarcambios_Click(sender As Object, e As EventArgs) Handles bguardarcambios.Click
        Try
            Dim despuesdeponer As String
            Dim cotizacionimagen As String
            Dim ticketrapido As String
            Dim actualizarauto As String
            Dim imprimirdtecode As String
            Dim costopromedio As String
            Dim modorestaurante As String
            Dim atributoproduto As String
            Dim preguntarimprimirtkdte As String
            Dim xvalorpropina As String = "0"

            ' A blank tip box stores "0" because of the default above.
            If Trim(tpropina.Text) <> "" Then
                Dim xpropina As Double
                ' Val reads the leading number with a period as the decimal mark and stops at the
                ' first character it cannot use. For example, "12,5" gives 12 and "abc" gives 0.
                xpropina = Val(tpropina.Text)
                ' ToString follows the current culture. Where the decimal mark is a comma, 7.5
                ' becomes "7,5", and the Replace turns it back into "7.5" so the stored text
                ' matches what Val parses.
                xvalorpropina = xpropina.ToString.Replace(",", ".")
            End If

            ' The same "si"/"no" spelling must be kept, because load compares against exactly
            ' "si".
            If tdespuesdeponercodigo.Checked = True Then despuesdeponer = "si" Else despuesdeponer = "no"
            If timprimircotizacionesconimagenes.Checked = True Then cotizacionimagen = "si" Else cotizacionimagen = "no"
            If tticketrapido.Checked = True Then ticketrapido = "si" Else ticketrapido = "no"
            If tactualizarexistencias.Checked = True Then actualizarauto = "si" Else actualizarauto = "no"
            If tprintcode.Checked = True Then imprimirdtecode = "si" Else imprimirdtecode = "no"
            If tcostopromedio.Checked = True Then costopromedio = "si" Else costopromedio = "no"
            If tmodorestaurante.Checked = True Then modorestaurante = "si" Else modorestaurante = "no"
            If activar_atributosdeproductos.Checked = True Then atributoproduto = "si" Else atributoproduto = "no"
            If bimprimirticketalemitirdte.Checked = True Then preguntarimprimirtkdte = "si" Else preguntarimprimirtkdte = "no"

            ' Each id here matches the row position that load reads, which is id minus one.
            ' Changing an id means changing the matching Rows index in load.
            guardar_configuracion_id(1, "despuesdeponer", despuesdeponer)
            guardar_configuracion_id(2, "cotizacionconimagenes", cotizacionimagen)
            guardar_configuracion_id(3, "ticketrapido", ticketrapido)
            guardar_configuracion_id(4, "actualizarautomaticamente", actualizarauto)
            guardar_configuracion_id(5, "imprimircodigodte", imprimirdtecode)
            guardar_configuracion_id(6, "costopromedio", costopromedio)
            guardar_configuracion_id(7, "modorestaurante", modorestaurante)
            guardar_configuracion_id(8, "atributodeproducto", atributoproduto)
            ' No control on this form sets this option, so saving keeps the stored value and writes "no" only when missing.
            asegurar_configuracion_id(9, "POS58", "no")
            guardar_configuracion_id(10, "valorpropina", xvalorpropina)
            guardar_configuracion_id(11, "preguntarsiimprimirtkdte", preguntarimprimirtkdte)

            ' Only these two settings are pushed into f_menu for the current session. The others
            ' reach the running program only after a restart, as the message says.
            f_menu.tipodecotizacion = cotizacionimagen
            f_menu.imprimircodigoendte = imprimirdtecode

            Dim resultado As DialogResult = MessageBox.Show(
            "✔ Cambios guardados correctamente." & vbCrLf & vbCrLf &
            "⚠ Es necesario reiniciar el sistema para aplicar los cambios." & vbCrLf & vbCrLf &
            "¿Desea reiniciar ahora?",
            "Configuración actualizada",
             MessageBoxButtons.YesNo,
            MessageBoxIcon.Information
            )

            If resultado = DialogResult.Yes Then
                ' Application.Restart starts a new instance of the program. Me.Close still runs
                ' whether the user answers Yes or No.
                Application.Restart()
            End If
            Me.Close()

        Catch ex As Exception
            MsgBox("Error al guardar: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the id-based helpers, this one matches rows by descripcion and inserts without an id.
    ''' </summary>
    Private Sub guardar_configuracion(ByVal descripcion As String, ByVal valor As String)
        Dim existe As DataTable = data.consultar("SELECT * FROM configuraciones WHERE descripcion = '" & descripcion & "'")

        If existe.Rows.Count > 0 Then
            data.ejecutarcomandoOledb("UPDATE configuraciones SET valor = '" & valor & "' WHERE descripcion = '" & descripcion & "'")
        Else
            data.ejecutarcomandoOledb("INSERT INTO configuraciones (descripcion, valor) VALUES ('" & descripcion & "', '" & valor & "')")
        End If
    End Sub

    Private Sub activar_atributosdeproductos_CheckedChanged(sender As Object, e As EventArgs) Handles activar_atributosdeproductos.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opening the branch manager closes this form without saving, so any unsaved checkbox changes
    ''' are lost.
    ''' </summary>
    Private Sub badministradordesucursales_Click(sender As Object, e As EventArgs) Handles badministradordesucursales.Click
        f_administradordesucursales.Show()
        Me.Close()
    End Sub
End Class
