''' <summary>
''' A Windows form that empties a chosen set of database tables after an administrator password
''' check. On load it fills a checked list with fixed table names, each labelled with its current
''' row count and checked by default. The accept button collects the checked names, verifies the
''' password against the usuarios table, asks for confirmation and then runs the cleanup. The
''' cleanup switches foreign key checks off, deletes each table and resets its AUTO_INCREMENT, sets
''' datosgenerales.ambiente to '01', and switches the checks back on. The list is then rebuilt so
''' the counts show the emptied tables, and every database call goes through the one data field.
''' </summary>
Public Class f_modo_operacion
    Private data As New conexion

    ''' <summary>
    ''' Pairs the label shown in the list, such as "clientes (42)", with the bare table name used in
    ''' SQL. ToString returns the label because the CheckedListBox displays items through it.
    ''' </summary>
    Private Class TablaItem
        Public Property NombreMostrar As String
        Public Property NombreReal As String

        Public Sub New(mostrar As String, real As String)
            NombreMostrar = mostrar
            NombreReal = real
        End Sub

        Public Overrides Function ToString() As String
            Return NombreMostrar
        End Function
    End Class

    ''' <summary>
    ''' DoEvents lets the status label repaint before the count queries block the UI thread. Any
    ''' exception is shown in a message box, and the form stays open.
    ''' </summary>
    Private Sub f_modo_operacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            tclave.PasswordChar = "*"c
            pproceso.Minimum = 0
            pproceso.Value = 0

            lestado.Text = "Cargando tablas..."
            Application.DoEvents()

            CargarTablas()

            lestado.Text = "Listo para procesar."
            pproceso.Value = 0
        Catch ex As Exception
            MessageBox.Show("Error al cargar el formulario: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one COUNT query per fixed name and steps the progress bar, whose Maximum equals the
    ''' name count, so 15 tables end with Value at 15. Clearing first lets this be called again
    ''' after processing without duplicating entries.
    ''' </summary>
    Private Sub CargarTablas()
        Dim tablas As New List(Of String)
        tablas.Add("abonos")
        tablas.Add("ajustesdeinventario")
        tablas.Add("clientes")
        tablas.Add("contingencia_sellos")
        tablas.Add("cotizaciones_detalle")
        tablas.Add("documentosemitidos")
        tablas.Add("documentosrelacionados")
        tablas.Add("gastos")
        tablas.Add("kardex")
        tablas.Add("ord_grupos")
        tablas.Add("ord_mesas")
        tablas.Add("ord_ordenes")
        tablas.Add("productos")
        tablas.Add("productos_familia")
        tablas.Add("productos_linea")

        clbTablas.Items.Clear()

        pproceso.Minimum = 0
        pproceso.Maximum = tablas.Count
        pproceso.Value = 0

        For i As Integer = 0 To tablas.Count - 1
            Dim nombreTabla As String = tablas(i)
            Dim cantidad As Integer = ObtenerCantidadRegistros(nombreTabla)

            ' Every item is re-added checked, so any earlier unchecking is lost on each reload.
            clbTablas.Items.Add(New TablaItem(nombreTabla & " (" & cantidad.ToString() & ")", nombreTabla), True)
            pproceso.Value = i + 1
            lestado.Text = "Cargando tabla: " & nombreTabla & "..."
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Returns 0 when the query throws or returns no rows, so a missing table still appears as
    ''' "name (0)" instead of stopping the load. Val reads the leading number from the text, and
    ''' CInt converts it.
    ''' </summary>
    Private Function ObtenerCantidadRegistros(nombreTabla As String) As Integer
        Try
            Dim dt As DataTable = data.consultar("SELECT COUNT(*) AS total FROM " & nombreTabla)

            If dt.Rows.Count > 0 Then
                Return CInt(Val(dt.Rows(0)("total").ToString()))
            End If

            Return 0
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' True when at least one usuarios row has this password and rol ADMINISTRADOR. Backslashes and
    ''' single quotes are doubled before the text goes into the literal, and a query error is
    ''' reported and counts as failure.
    ''' </summary>
    Private Function ValidarAdministrador(clave As String) As Boolean
        Try
            Dim dt As DataTable = data.consultar("SELECT * FROM usuarios WHERE contrasena = '" & clave.Replace("\", "\\").Replace("'", "''") & "' AND rol = 'ADMINISTRADOR'")
            If dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show("Error al validar administrador: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes NombreReal from each checked item so the count suffix never reaches SQL, and the names
    ''' keep list order.
    ''' </summary>
    Private Function ObtenerTablasSeleccionadas() As List(Of String)
        Dim lista As New List(Of String)

        For i As Integer = 0 To clbTablas.CheckedItems.Count - 1
            Dim item As TablaItem = CType(clbTablas.CheckedItems(i), TablaItem)
            lista.Add(item.NombreReal)
        Next

        Return lista
    End Function

    Private Sub EjecutarProceso(tablas As List(Of String))
        Try
            pproceso.Minimum = 0
            ' There is one step for disabling checks, one per table and one for the end. For
            ' example, 3 tables give Maximum 5: Value is 1 after disabling, then 2, 3 and 4 after
            ' each table, and 5 at the finish.
            pproceso.Maximum = tablas.Count + 2
            pproceso.Value = 0

            lestado.Text = "Desactivando restricciones..."
            Application.DoEvents()
            ' With checks off, rows referenced from other tables can be deleted in any order.
            data.ejecutarcomandoOledb("SET FOREIGN_KEY_CHECKS = 0")
            pproceso.Value = 1

            Dim cont As Integer = 1

            For Each tabla As String In tablas
                lestado.Text = "Limpiando tabla: " & tabla & "..."
                Application.DoEvents()

                ' A failing DELETE jumps to the Catch, and tables already processed stay emptied.
                data.ejecutarcomandoOledb("DELETE FROM " & tabla)

                Try
                    ' Reset errors are ignored so a table that rejects the statement does not stop
                    ' the run.
                    data.ejecutarcomandoOledb("ALTER TABLE " & tabla & " AUTO_INCREMENT = 1")
                Catch
                End Try

                cont += 1

                ' cont ends at tables.Count + 1, which is one below Maximum.
                If cont <= pproceso.Maximum Then
                    pproceso.Value = cont
                End If

                Application.DoEvents()
            Next

            lestado.Text = "Actualizando ambiente a 01..."
            Application.DoEvents()
            data.ejecutarcomandoOledb("UPDATE datosgenerales SET ambiente = '01'")

            If pproceso.Value < pproceso.Maximum Then
                pproceso.Value = pproceso.Maximum - 1
            End If

            lestado.Text = "Activando restricciones..."
            Application.DoEvents()
            data.ejecutarcomandoOledb("SET FOREIGN_KEY_CHECKS = 1")

            pproceso.Value = pproceso.Maximum
            lestado.Text = "Proceso finalizado correctamente."
            Application.DoEvents()

            MessageBox.Show("Proceso realizado correctamente." & Chr(13) & Chr(10) &
                            "Se limpiaron las tablas seleccionadas y se actualizó ambiente a 01.",
                            "Éxito",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

            ' Reloading shows the new counts and checks every item again.
            CargarTablas()

            pproceso.Value = 0
            lestado.Text = "Listo para procesar."

        Catch ex As Exception
            ' Re-enables foreign key checks and ignores any failure of that step, so the user sees
            ' the original error.
            Try
                data.ejecutarcomandoOledb("SET FOREIGN_KEY_CHECKS = 1")
            Catch
            End Try

            MessageBox.Show("Error en el proceso: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            lestado.Text = "Error en el proceso."
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order: at least one table chosen, a non-blank password, a valid administrator,
    ''' and user confirmation. Any failure returns before data changes, and the password is trimmed
    ''' before validation.
    ''' </summary>
    Private Sub baceptar_Click(sender As Object, e As EventArgs) Handles baceptar.Click
        Try
            Dim tablas As List(Of String) = ObtenerTablasSeleccionadas()

            If tablas.Count = 0 Then
                MessageBox.Show("Selecciona al menos una tabla.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If Trim(tclave.Text) = "" Then
                MessageBox.Show("Ingrese la contraseña de administrador.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tclave.Focus()
                Exit Sub
            End If

            If ValidarAdministrador(Trim(tclave.Text)) = False Then
                MessageBox.Show("Contraseña incorrecta o el usuario no tiene rol ADMINISTRADOR.",
                                "Acceso denegado",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Warning)
                tclave.Focus()
                Exit Sub
            End If

            Dim respuesta As DialogResult = MessageBox.Show(
                "Esto eliminará toda la información de las tablas seleccionadas." & Chr(13) & Chr(10) &
                "Además cambiará datosgenerales.ambiente a 01." & Chr(13) & Chr(10) & Chr(13) & Chr(10) &
                "¿Deseas continuar?",
                "Confirmar proceso",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Question
            )

            If respuesta = DialogResult.Yes Then
                EjecutarProceso(tablas)
                ' EjecutarProceso handles its own errors, so this close runs after a failed
                ' process as well as a successful one.
                If My.Forms.f_datosgenerales IsNot Nothing Then
                    My.Forms.f_datosgenerales.Close()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bcancelar_Click(sender As Object, e As EventArgs) Handles bcancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks every list item.
    ''' </summary>
    Private Sub bmarcartodo_Click(sender As Object, e As EventArgs) Handles bmarcartodo.Click
        For i As Integer = 0 To clbTablas.Items.Count - 1
            clbTablas.SetItemChecked(i, True)
        Next
    End Sub

    ''' <summary>
    ''' Unchecks every list item, which makes the accept button refuse to run until something is
    ''' checked again.
    ''' </summary>
    Private Sub bdesmarcartodo_Click(sender As Object, e As EventArgs) Handles bdesmarcartodo.Click
        For i As Integer = 0 To clbTablas.Items.Count - 1
            clbTablas.SetItemChecked(i, False)
        Next
    End Sub

End Class
