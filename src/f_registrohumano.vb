''' <summary>
''' A Windows Forms form that registers, edits, searches and deletes records in the clientes table,
''' each tagged as CLIENTE, PROVEEDOR or VENDEDOR. On load it binds the country, department and
''' activity combo boxes to catalog tables. Municipalities then follow the chosen department, and
''' read-only code boxes mirror each combo's selected value. The cargando flag is shared state that
''' mutes the SelectedIndexChanged handlers while combos are rebound in code. Saving inserts when
''' tid holds "0" and updates otherwise. A row in the ddatos grid can be loaded back into the form,
''' sent to the emisordte form, or deleted after an administrator password check.
''' </summary>
Public Class f_registrohumano

    ''' <summary>
    ''' Every query in the form goes through this object: consultar for reads that return a
    ''' DataTable, and ejecutarcomandoOledb for INSERT, UPDATE and DELETE.
    ''' </summary>
    Dim data As New conexion

    ''' <summary>
    ''' True while combos are being bound or set in code. The SelectedIndexChanged handlers and
    ''' CargarMunicipios return at once while it is set, so a rebind does not recompute codes or
    ''' reload municipalities halfway through.
    ''' </summary>
    Private cargando As Boolean = False
    Private dtPaises As DataTable
    Private dtDepartamentos As DataTable
    ''' <summary>
    ''' The full activity list is kept so bbuscaractividad can restore it without a new query when
    ''' the filter box is emptied.
    ''' </summary>
    Private dtActividades As DataTable

    ''' <summary>
    ''' Prepares text for use inside single-quoted SQL literals: backslashes and single quotes are
    ''' doubled, then the result is trimmed, so O'Neil\ becomes O''Neil\\. Nothing and
    ''' whitespace-only input both give an empty string, which callers treat as "no value".
    ''' </summary>
    Private Function SqlTxt(ByVal texto As Object) As String
        If texto Is Nothing Then
            Return ""
        End If

        Return texto.ToString.Replace("\", "\\").Replace("'", "''").Trim()
    End Function

    ''' <summary>
    ''' Reads a grid cell as text. It returns an empty string for a missing row, a Nothing or DBNull
    ''' value, or any exception such as an out-of-range index, so callers need no guard per cell.
    ''' </summary>
    Private Function ValorCelda(ByVal fila As DataGridViewRow, ByVal indice As Integer) As String
        Try
            If fila Is Nothing Then Return ""
            If fila.Cells(indice).Value Is Nothing OrElse IsDBNull(fila.Cells(indice).Value) Then Return ""
            Return fila.Cells(indice).Value.ToString
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Binds the three fixed catalogs with cargando raised and gives each a default display text.
    ''' Setting Text selects the matching list item when one exists.
    ''' </summary>
    Private Sub CargarCatalogosIniciales()
        Try
            cargando = True

            dtPaises = data.consultar("SELECT codigo, pais FROM `cat-020` ORDER BY pais")
            tpais.DataSource = dtPaises
            tpais.DisplayMember = "pais"
            tpais.ValueMember = "codigo"
            tpais.Text = "El Salvador"

            dtDepartamentos = data.consultar("SELECT codigo, valores FROM `cat-012` ORDER BY valores")
            tdepartamento.DataSource = dtDepartamentos
            tdepartamento.DisplayMember = "valores"
            tdepartamento.ValueMember = "codigo"
            tdepartamento.Text = "No especificado"

            dtActividades = data.consultar("SELECT codigo, valores FROM `cat-019` ORDER BY valores")
            tactividad.DataSource = dtActividades
            tactividad.DisplayMember = "valores"
            tactividad.ValueMember = "codigo"
            tactividad.Text = "NO APLICA"

            ' Lowered before CargarMunicipios, because that method returns immediately while
            ' cargando is True.
            cargando = False

            CargarMunicipios()
            ActualizarCodigosCombos()
        Catch ex As Exception
            ' Reset here as well; otherwise a failed query would leave every combo handler
            ' disabled for the life of the form.
            cargando = False
            MsgBox("Error al cargar catálogos: " & ex.Message, MsgBoxStyle.Critical, "Aviso")
        End Try
    End Sub


    ''' <summary>
    ''' Filters cat-013 by the department's display text, not its code. It then rebinds tmunicipio
    ''' and selects the first municipality alphabetically, or "No especificado" when none match.
    ''' </summary>
    Private Sub CargarMunicipios()
        Try
            If cargando Then Return

            Dim deptoTexto As String = SqlTxt(tdepartamento.Text)

            ' With an empty department the list is cleared and the municipality code is forced to
            ' 00, with no query.
            If deptoTexto = "" Then
                tmunicipio.DataSource = Nothing
                tmunicipio.Text = "No especificado"
                tmunicipio_codigo.Text = "00"
                Return
            End If

            Dim dtMunicipios As DataTable = data.consultar("SELECT codigo, valores FROM `cat-013` WHERE deptotexto = '" & deptoTexto & "' ORDER BY valores")

            ' Raised around the rebind because assigning DataSource fires tmunicipio's
            ' SelectedIndexChanged; codes are refreshed once at the end instead.
            cargando = True

            tmunicipio.DataSource = dtMunicipios
            tmunicipio.DisplayMember = "valores"
            tmunicipio.ValueMember = "codigo"

            If dtMunicipios.Rows.Count > 0 Then
                tmunicipio.Text = dtMunicipios.Rows(0)("valores").ToString
            Else
                tmunicipio.Text = "No especificado"
            End If

            cargando = False

            ActualizarCodigosCombos()
        Catch ex As Exception
            ' Errors are swallowed, but the flag is reset so later selections still respond.
            cargando = False
        End Try
    End Sub


    ''' <summary>
    ''' Copies each combo's SelectedValue into its code box. Municipality and activity codes are
    ''' zero-padded: 5 becomes 05 and 4110 becomes 04110. With no selection they fall back to 00 and
    ''' 00000. Department and country codes are copied as they are and keep their old text when
    ''' nothing is selected. A failed conversion skips the remaining boxes silently.
    ''' </summary>
    Private Sub ActualizarCodigosCombos()
        Try
            If tdepartamento.SelectedValue IsNot Nothing Then
                tdepto_codigo.Text = tdepartamento.SelectedValue.ToString
            End If

            If tmunicipio.SelectedValue IsNot Nothing Then
                tmunicipio_codigo.Text = Convert.ToInt32(tmunicipio.SelectedValue).ToString("D2")
            Else
                tmunicipio_codigo.Text = "00"
            End If

            If tactividad.SelectedValue IsNot Nothing Then
                tactividad_codigo.Text = Convert.ToInt32(tactividad.SelectedValue).ToString("D5")
            Else
                tactividad_codigo.Text = "00000"
            End If

            If tpais.SelectedValue IsNot Nothing Then
                tpaiscodigo.Text = tpais.SelectedValue.ToString
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new record. tid "0" is the marker bguardar uses to choose INSERT over
    ''' UPDATE, and the combos return to the same defaults used at load.
    ''' </summary>
    Sub nuevo()

        tfiltroactividad.Clear()

        tid.Text = "0"
        tnombrecliente.Clear()
        tdui.Clear()
        tnit.Clear()
        tdireccion.Clear()
        tcorreo.Clear()
        ttelefono.Clear()
        tnrc.Clear()


        Try
            tdepartamento.Text = "No especificado"
            tmunicipio.Text = "No especificado"
            tactividad.Text = "NO APLICA"
            tpais.Text = "El Salvador"
        Catch
        End Try

        ActualizarCodigosCombos()

        tnombrecliente.Focus()

    End Sub

    ''' <summary>
    ''' Catalogs must be bound before nuevo sets the default texts and codes. CLIENTE is the
    ''' starting type, highlighted the same way SeleccionarTipo does it.
    ''' </summary>
    Private Sub f_vendedores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CargarCatalogosIniciales()

        ttipo.Text = "CLIENTE"
        tcliente.BackColor = Color.Cornsilk
        tproveedor.BackColor = Color.White
        tvendedor.BackColor = Color.White

        nuevo()

    End Sub

    ''' <summary>
    ''' The name is the only required field. Codes are refreshed first so the saved code columns
    ''' match the visible combo selections.
    ''' </summary>
    Private Sub bguardar_Click(sender As Object, e As EventArgs) Handles bguardar.Click
        If tnombrecliente.Text.Trim = "" Then
            MsgBox("Debe ingresar el nombre.", MsgBoxStyle.Exclamation, "Aviso")
            tnombrecliente.Focus()
            Exit Sub
        End If

        ActualizarCodigosCombos()

        ' "0" means a new record, as set by nuevo; any other value is the id loaded from the grid.
        If tid.Text = "0" Then
            Dim sql As String = ""
            sql &= "INSERT INTO clientes "
            ' The column list and the value lines below must stay in the same order, 16 of each.
            ' Every value, including the codes, is sent as a quoted string.
            sql &= "(nombre, dui, nit, depto, depto_codigo, ciudad, ciudad_codigo, direccion, telefono, correo, nrc, codigo_actividad, actividad, tipo, pais, pais_codigo) VALUES ("
            sql &= "'" & SqlTxt(tnombrecliente.Text) & "', "
            sql &= "'" & SqlTxt(tdui.Text) & "', "
            sql &= "'" & SqlTxt(tnit.Text) & "', "
            sql &= "'" & SqlTxt(tdepartamento.Text) & "', "
            sql &= "'" & SqlTxt(tdepto_codigo.Text) & "', "
            sql &= "'" & SqlTxt(tmunicipio.Text) & "', "
            sql &= "'" & SqlTxt(tmunicipio_codigo.Text) & "', "
            sql &= "'" & SqlTxt(tdireccion.Text) & "', "
            sql &= "'" & SqlTxt(ttelefono.Text) & "', "
            sql &= "'" & SqlTxt(tcorreo.Text) & "', "
            sql &= "'" & SqlTxt(tnrc.Text) & "', "
            sql &= "'" & SqlTxt(tactividad_codigo.Text) & "', "
            sql &= "'" & SqlTxt(tactividad.Text) & "', "
            sql &= "'" & SqlTxt(ttipo.Text) & "', "
            sql &= "'" & SqlTxt(tpais.Text) & "', "
            sql &= "'" & SqlTxt(tpaiscodigo.Text) & "')"

            data.ejecutarcomandoOledb(sql)

            MsgBox("Cliente registrado exitosamente", MsgBoxStyle.Information)
            ' Clearing after the insert returns tid to 0, so a second click creates another row
            ' instead of updating this one.
            nuevo()
        Else
            ' Updates run only after Yes. The form is not cleared, so later saves keep updating
            ' the same id.
            Dim resultado As DialogResult = MessageBox.Show("¿Estás seguro de que deseas actualizar los datos del cliente?", "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resultado = DialogResult.Yes Then

                Dim sql As String = ""
                sql &= "UPDATE clientes SET "
                sql &= "nombre = '" & SqlTxt(tnombrecliente.Text) & "', "
                sql &= "dui = '" & SqlTxt(tdui.Text) & "', "
                sql &= "nit = '" & SqlTxt(tnit.Text) & "', "
                sql &= "depto = '" & SqlTxt(tdepartamento.Text) & "', "
                sql &= "depto_codigo = '" & SqlTxt(tdepto_codigo.Text) & "', "
                sql &= "ciudad = '" & SqlTxt(tmunicipio.Text) & "', "
                sql &= "ciudad_codigo = '" & SqlTxt(tmunicipio_codigo.Text) & "', "
                sql &= "direccion = '" & SqlTxt(tdireccion.Text) & "', "
                sql &= "telefono = '" & SqlTxt(ttelefono.Text) & "', "
                sql &= "correo = '" & SqlTxt(tcorreo.Text) & "', "
                sql &= "nrc = '" & SqlTxt(tnrc.Text) & "', "
                sql &= "codigo_actividad = '" & SqlTxt(tactividad_codigo.Text) & "', "
                sql &= "actividad = '" & SqlTxt(tactividad.Text) & "', "
                sql &= "tipo = '" & SqlTxt(ttipo.Text) & "', "
                ' Assigning the column to itself leaves the stored observaciones unchanged.
                sql &= "observaciones = observaciones, "

                sql &= "pais = '" & SqlTxt(tpais.Text) & "', "
                sql &= "pais_codigo = '" & SqlTxt(tpaiscodigo.Text) & "' "

                sql &= "WHERE id = '" & SqlTxt(tid.Text) & "'"

                data.ejecutarcomandoOledb(sql)
                MsgBox("Actualizado exitosamente", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the tipo that is saved with records and used to filter searches. All three buttons are
    ''' reset to white first, so at most one is highlighted; an unrecognised value leaves all three
    ''' white.
    ''' </summary>
    Private Sub SeleccionarTipo(ByVal tipo As String)
        ttipo.Text = tipo

        tcliente.BackColor = Color.White
        tproveedor.BackColor = Color.White
        tvendedor.BackColor = Color.White

        Select Case tipo
            Case "CLIENTE"
                tcliente.BackColor = Color.Cornsilk

            Case "PROVEEDOR"
                tproveedor.BackColor = Color.Cornsilk

            Case "VENDEDOR"
                tvendedor.BackColor = Color.Cornsilk

        End Select
    End Sub

    Private Sub tcliente_Click(sender As Object, e As EventArgs) Handles tcliente.Click
        SeleccionarTipo("CLIENTE")
    End Sub

    Private Sub tproveedor_Click(sender As Object, e As EventArgs) Handles tproveedor.Click
        SeleccionarTipo("PROVEEDOR")
    End Sub

    Private Sub tvendedor_Click(sender As Object, e As EventArgs) Handles tvendedor.Click
        SeleccionarTipo("VENDEDOR")
    End Sub

    Private Sub tactividad_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tactividad.SelectedIndexChanged
        If cargando Then Return
        ActualizarCodigosCombos()
    End Sub

    ''' <summary>
    ''' A department change reloads municipalities, and that reload in turn refreshes all code
    ''' boxes.
    ''' </summary>
    Private Sub tdepartamento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tdepartamento.SelectedIndexChanged
        If cargando Then Return
        CargarMunicipios()
    End Sub


    Private Sub tmunicipio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tmunicipio.SelectedIndexChanged
        If cargando Then Return
        ActualizarCodigosCombos()
    End Sub

    Private Sub tpais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tpais.SelectedIndexChanged
        If cargando Then Return
        ActualizarCodigosCombos()
    End Sub

    Private Sub bnuevo_Click(sender As Object, e As EventArgs) Handles bnuevo.Click
        nuevo()
    End Sub

    Private Sub tactividad_codigo_Click(sender As Object, e As EventArgs) Handles tactividad_codigo.Click

    End Sub

    ''' <summary>
    ''' An empty filter restores the cached full list. Otherwise cat-019 is queried for descriptions
    ''' containing the filter text. Display and value members are set again after each rebind, and
    ''' codes are refreshed because the selection moves into the new list.
    ''' </summary>
    Private Sub bbuscaractividad_Click(sender As Object, e As EventArgs) Handles bbuscaractividad.Click
        Try
            Dim filtro As String = SqlTxt(tfiltroactividad.Text)

            If filtro = "" Then
                tactividad.DataSource = dtActividades
            Else
                tactividad.DataSource = data.consultar("SELECT codigo, valores FROM `cat-019` WHERE valores LIKE '%" & filtro & "%' ORDER BY valores")
            End If

            tactividad.DisplayMember = "valores"
            tactividad.ValueMember = "codigo"
            ActualizarCodigosCombos()
        Catch ex As Exception
            MsgBox("Error al buscar actividad: " & ex.Message, MsgBoxStyle.Exclamation, "Aviso")
        End Try
    End Sub

    ''' <summary>
    ''' Searches only records of the currently selected type. When search text is given, it must
    ''' appear as a substring in any of nine columns. For example, PROVEEDOR with text 22 finds
    ''' suppliers with 22 in their phone, DUI, NIT, address and so on. Results are sorted by name
    ''' and capped at 300 rows.
    ''' </summary>
    Private Sub tbuscarregistros_Click(sender As Object, e As EventArgs) Handles tbuscarregistros.Click
        Try
            Dim buscar As String = SqlTxt(tbuscar.Text)
            Dim tipo As String = SqlTxt(ttipo.Text)
            Dim sql As String = ""

            sql &= "SELECT * FROM clientes "
            sql &= "WHERE tipo = '" & tipo & "' "

            If buscar <> "" Then
                sql &= "AND ("
                sql &= "nombre LIKE '%" & buscar & "%' "
                sql &= "OR dui LIKE '%" & buscar & "%' "
                sql &= "OR nit LIKE '%" & buscar & "%' "
                sql &= "OR depto LIKE '%" & buscar & "%' "
                sql &= "OR nrc LIKE '%" & buscar & "%' "
                sql &= "OR ciudad LIKE '%" & buscar & "%' "
                sql &= "OR direccion LIKE '%" & buscar & "%' "
                sql &= "OR telefono LIKE '%" & buscar & "%' "
                sql &= "OR correo LIKE '%" & buscar & "%') "
            End If

            sql &= "ORDER BY nombre LIMIT 300"

            ddatos.DataSource = data.consultar(sql)

        Catch ex As Exception
            MsgBox("Error al buscar registros: " & ex.Message, MsgBoxStyle.Exclamation, "Aviso")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the form from a grid row by column position, so the grid's column order must match
    ''' these indexes (0 is the id, 13 the activity). Loading a non-zero id makes the next save an
    ''' UPDATE. Department and municipality code boxes are written after their combos, so stored
    ''' codes replace any recomputed when the combo handlers fire.
    ''' </summary>
    Private Sub CargarClienteDesdeFila(ByVal fila As DataGridViewRow)
        If fila Is Nothing Then Exit Sub

        tid.Text = ValorCelda(fila, 0)
        tnombrecliente.Text = ValorCelda(fila, 1)
        tdui.Text = ValorCelda(fila, 2)
        tnit.Text = ValorCelda(fila, 3)

        tdepartamento.Text = ValorCelda(fila, 4)
        tdepto_codigo.Text = ValorCelda(fila, 5)
        tmunicipio.Text = ValorCelda(fila, 6)
        tmunicipio_codigo.Text = ValorCelda(fila, 7)

        tdireccion.Text = ValorCelda(fila, 8)
        ttelefono.Text = ValorCelda(fila, 9)
        tcorreo.Text = ValorCelda(fila, 10)
        tnrc.Text = ValorCelda(fila, 11)

        tactividad_codigo.Text = ValorCelda(fila, 12)
        tactividad.Text = ValorCelda(fila, 13)

        ' Read only when the grid has more than 17 cells; the value is taken by column name from
        ' the underlying DataRowView rather than by position.
        If fila.Cells.Count > 17 Then
            tpais.Text = CType(fila.DataBoundItem, DataRowView)("pais").ToString
        End If

        If fila.Cells.Count > 18 Then
            tpaiscodigo.Text = CType(fila.DataBoundItem, DataRowView)("pais_codigo").ToString
        End If

    End Sub

    ''' <summary>
    ''' Shows emisordte first, then copies the row into its fields using the same positions as
    ''' CargarClienteDesdeFila. CInt throws if cell 0 is empty or not numeric. Finally this form
    ''' closes and focus moves to the emisordte barcode box.
    ''' </summary>
    Private Sub EnviarClienteAEmisorDte(ByVal fila As DataGridViewRow)
        If fila Is Nothing Then Exit Sub

        emisordte.Show()
        emisordte.idcliente = CInt(ValorCelda(fila, 0))
        emisordte.tnombrecliente.Text = ValorCelda(fila, 1)
        emisordte.tdui.Text = ValorCelda(fila, 2)
        emisordte.tnit.Text = ValorCelda(fila, 3)

        emisordte.tdepartamento.Text = ValorCelda(fila, 4)
        emisordte.tdepto_codigo.Text = ValorCelda(fila, 5)
        emisordte.tmunicipio.Text = ValorCelda(fila, 6)
        emisordte.tmunicipio_codigo.Text = ValorCelda(fila, 7)

        emisordte.tdireccion.Text = ValorCelda(fila, 8)
        emisordte.ttelefono.Text = ValorCelda(fila, 9)
        emisordte.tcorreo.Text = ValorCelda(fila, 10)
        emisordte.tnrc.Text = ValorCelda(fila, 11)

        emisordte.tactividad_codigo.Text = ValorCelda(fila, 12)
        emisordte.tactividad.Text = ValorCelda(fila, 13)

        If fila.Cells.Count > 17 Then
            emisordte.tpais.Text = CType(fila.DataBoundItem, DataRowView)("pais").ToString
        End If

        If fila.Cells.Count > 18 Then
            emisordte.tcodigopais.Text = CType(fila.DataBoundItem, DataRowView)("pais_codigo").ToString
        End If

        Me.Close()
        emisordte.tcodigodebarras.Focus()
    End Sub

    ''' <summary>
    ''' Deletion requires, in order: a non-empty password matching a user whose rol is
    ''' ADMINISTRADOR, a Yes confirmation, and no documentosemitidos row referencing this client id.
    ''' </summary>
    Private Sub EliminarClienteSeleccionado(ByVal fila As DataGridViewRow)
        If fila Is Nothing Then Exit Sub

        Dim contra As String = InputBox("Ingrese la contraseña de administrador:", "Autorización requerida")
        ' InputBox returns an empty string on Cancel, so cancelling and entering nothing both end
        ' here.
        If contra.Trim = "" Then
            MsgBox("Operación cancelada.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim dtAdmin As DataTable = data.consultar("SELECT id FROM usuarios WHERE contrasena = '" & SqlTxt(contra) & "' AND rol = 'ADMINISTRADOR' LIMIT 1")

        If dtAdmin.Rows.Count = 0 Then
            MsgBox("Contraseña incorrecta o el usuario no es administrador.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("¿Desea eliminar este registro?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirmar") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Dim idcliente As String = ValorCelda(fila, 0)

        Dim dtFacturas As DataTable = data.consultar("SELECT idoperacion FROM documentosemitidos WHERE cliente_id = '" & SqlTxt(idcliente) & "' LIMIT 1")

        If dtFacturas.Rows.Count > 0 Then
            MsgBox("No puedes eliminarlo, este cliente está ligado a un documento.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        data.ejecutarcomandoOledb("DELETE FROM clientes WHERE id = '" & SqlTxt(idcliente) & "'")
        ' The row is removed from the grid directly, so the list updates without running the
        ' search again.
        ddatos.Rows.Remove(fila)
        MsgBox("Registro eliminado correctamente.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Columns 16, 17 and 18 act as load, send and delete buttons; header clicks, with RowIndex -1,
    ''' are ignored. The action uses CurrentRow, not e.RowIndex.
    ''' </summary>
    Private Sub ddatos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ddatos.CellContentClick
        If e.RowIndex < 0 Then Exit Sub

        If ddatos.CurrentRow Is Nothing Then Exit Sub

        Select Case e.ColumnIndex
            Case 16
                CargarClienteDesdeFila(ddatos.CurrentRow)

            Case 17
                EnviarClienteAEmisorDte(ddatos.CurrentRow)

            Case 18
                EliminarClienteSeleccionado(ddatos.CurrentRow)

        End Select
    End Sub

End Class
